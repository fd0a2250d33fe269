' Registers two speaker models in the shared speakerModel table, one per private shared Sub. Each
' routine takes the next slot by bumping the shared counter numero_de_modelos_speaker, builds a
' Direct.Model in that slot with weight, power rating, maximum SPL and its own slot number, then
' feeds an embedded text resource to lee_txt_y_cargalo_a_modelo_caja_numero with the same slot
' number. Afterwards it writes a wireframe outline into the model's forma: a radiating point, a
' face count, and for each face a vertex count followed by 1-based vertex coordinates. Because the
' counter is shared, the order in which the routines run decides which slot each model gets.
Imports OpenTK.Graphics.OpenGL
Imports System.IO

Partial Public Class Models

    ''' <summary>
    ''' Registers "SH46 3" as a CLUSTER_3 model based on "SH46", with an 18-face outline 0.74 deep
    ''' in z whose front face sits at x ≈ 0, whose flared panels reach y = ±0.7182 and whose
    ''' rearmost points are at x ≈ -0.6727.
    ''' </summary>
    Private Shared Sub sh46_3()
        Dim m As Integer
        Dim w As Wireframe
        Dim modelo As Direct.Model
        ' The counter is bumped before it is read, so m is one past its previous value (a counter
        ' at 4 gives slot 5); every later step uses m rather than the counter.
        numero_de_modelos_speaker += 1
        m = numero_de_modelos_speaker
        ' speakerModel must already have room for index m, and the new model replaces any earlier
        ' entry in that slot.
        speakerModel(m) = New Direct.Model("SH46 3")
        With speakerModel(m)
            ' The weight is written in pounds and scaled by Constantes.factorLibrasKg; with the
            ' usual 0.4536 kg per pound, 118 becomes about 53.5.
            .setPesoKg(118 * Constantes.factorLibrasKg)
            .setPowerRating(1400)
            ' The model keeps its own slot number, the same m used to index speakerModel.
            .numeroDeListaEnDirect = m
            .setMaxSpl(148)
            ' Of the two routines, only this one sets a cluster type and a base model name; sh50
            ' leaves both at whatever the Direct.Model constructor gives them.
            .setTipoCluster(Direct.Model.CLUSTER_3)
            .nombreModeloBaseDeCluster = "SH46"
        End With
        ' The model text comes from an embedded resource string, and StringReader hands it to the
        ' loader as a TextReader.
        Dim sr As New StringReader(My.Resources.sh46_3)
        ' The loader gets the slot number rather than the model object, so speakerModel(m) is
        ' assigned before this call.
        lee_txt_y_cargalo_a_modelo_caja_numero(sr, m)
        sr.Close()

        modelo = speakerModel(m)
        ' w is read from forma only after the resource has been loaded, so the outline values
        ' below are written after anything the loader sets. forma needs face slots up to 18, and
        ' face 18 needs vertex index 7.
        w = speakerModel(m).forma
        ' The radiating point lies on the centre line (y = z = 0) at x = -0.38, between the front
        ' face at x ≈ 0 and the rearmost vertices at x ≈ -0.6727.
        w.vertice_radiante.y = 0
        w.vertice_radiante.x = -0.38
        w.vertice_radiante.z = 0
        ' The face count must match the highest face index filled below, and each
        ' numero_de_vertices must match the number of vertices that follow for that face; both
        ' faces and vertices are numbered from 1.
        w.numero_de_caras = 18
        ' Face 1 is the sloping upper panel from (x -0.577, y 0.075) up to (x ≈ 0, y 0.283) across
        ' the full z depth; the x value of about -6E-09 is effectively zero.
        w.cara(1).numero_de_vertices = 4
        w.cara(1).vertice(1).x = -0.577000005960465
        w.cara(1).vertice(1).y = 0.075
        w.cara(1).vertice(1).z = -0.37
        w.cara(1).vertice(2).x = -0.577000005960465
        w.cara(1).vertice(2).y = 0.075
        w.cara(1).vertice(2).z = 0.37
        w.cara(1).vertice(3).x = -5.9604644553346E-09
        w.cara(1).vertice(3).y = 0.283
        w.cara(1).vertice(3).z = 0.37
        w.cara(1).vertice(4).x = -5.9604644553346E-09
        w.cara(1).vertice(4).y = 0.283
        w.cara(1).vertice(4).z = -0.37
        ' Face 2 is the flat back strip at x = -0.577 between y = ±0.075. Its six vertices include
        ' two extra points at y ≈ ±0.0739 on the z = -0.37 edge, and those points reappear in
        ' faces 3 to 7 and in face 18.
        w.cara(2).numero_de_vertices = 6
        w.cara(2).vertice(1).x = -0.577000005960465
        w.cara(2).vertice(1).y = 0.075
        w.cara(2).vertice(1).z = 0.37
        w.cara(2).vertice(2).x = -0.577000005960465
        w.cara(2).vertice(2).y = 0.075
        w.cara(2).vertice(2).z = -0.37
        w.cara(2).vertice(3).x = -0.577000005960465
        w.cara(2).vertice(3).y = 0.0738859632387647
        w.cara(2).vertice(3).z = -0.37
        w.cara(2).vertice(4).x = -0.577000005960465
        w.cara(2).vertice(4).y = -0.0738859632387648
        w.cara(2).vertice(4).z = -0.37
        w.cara(2).vertice(5).x = -0.577000005960465
        w.cara(2).vertice(5).y = -0.075
        w.cara(2).vertice(5).z = -0.37
        w.cara(2).vertice(6).x = -0.577000005960465
        w.cara(2).vertice(6).y = -0.075
        w.cara(2).vertice(6).z = 0.37
        ' Faces 3 and 5 mirror each other across y = 0: they are narrow panels from (-0.5763,
        ' ±0.0730) out to (-0.6727, ±0.1879) that span z from -0.37 to 0.37.
        w.cara(3).numero_de_vertices = 5
        w.cara(3).vertice(1).x = -0.67270204996543
        w.cara(3).vertice(1).y = 0.187939218000291
        w.cara(3).vertice(1).z = -0.37
        w.cara(3).vertice(2).x = -0.577000005960465
        w.cara(3).vertice(2).y = 0.0738859632387647
        w.cara(3).vertice(2).z = -0.37
        w.cara(3).vertice(3).x = -0.576283908512449
        w.cara(3).vertice(3).y = 0.0730325515324441
        w.cara(3).vertice(3).z = -0.37
        w.cara(3).vertice(4).x = -0.576283908512449
        w.cara(3).vertice(4).y = 0.0730325515324441
        w.cara(3).vertice(4).z = 0.37
        w.cara(3).vertice(5).x = -0.67270204996543
        w.cara(3).vertice(5).y = 0.187939218000291
        w.cara(3).vertice(5).z = 0.37
        ' Faces 4, 6, 7 and 18 all lie in the plane z = -0.37. Face 4 is the upper wing, with its
        ' outer tip at (-0.3644, 0.7182). Face 10 is the matching wing at z = 0.37 and lacks the
        ' extra (-0.577, 0.0739) point.
        w.cara(4).numero_de_vertices = 5
        w.cara(4).vertice(1).x = -0.576283908512449
        w.cara(4).vertice(1).y = 0.0730325515324441
        w.cara(4).vertice(1).z = -0.37
        w.cara(4).vertice(2).x = -0.577000005960465
        w.cara(4).vertice(2).y = 0.0738859632387647
        w.cara(4).vertice(2).z = -0.37
        w.cara(4).vertice(3).x = -0.67270204996543
        w.cara(4).vertice(3).y = 0.187939218000291
        w.cara(4).vertice(3).z = -0.37
        w.cara(4).vertice(4).x = -0.364394229100581
        w.cara(4).vertice(4).y = 0.718164912958171
        w.cara(4).vertice(4).z = -0.37
        w.cara(4).vertice(5).x = -0.000576442017999501
        w.cara(4).vertice(5).y = 0.28458375815283
        w.cara(4).vertice(5).z = -0.37
        w.cara(5).numero_de_vertices = 5
        w.cara(5).vertice(1).x = -0.577000005960465
        w.cara(5).vertice(1).y = -0.0738859632387648
        w.cara(5).vertice(1).z = -0.37
        w.cara(5).vertice(2).x = -0.67270204996543
        w.cara(5).vertice(2).y = -0.187939218000291
        w.cara(5).vertice(2).z = -0.37
        w.cara(5).vertice(3).x = -0.67270204996543
        w.cara(5).vertice(3).y = -0.187939218000291
        w.cara(5).vertice(3).z = 0.37
        w.cara(5).vertice(4).x = -0.576283908512449
        w.cara(5).vertice(4).y = -0.0730325515324442
        w.cara(5).vertice(4).z = 0.37
        w.cara(5).vertice(5).x = -0.576283908512449
        w.cara(5).vertice(5).y = -0.0730325515324442
        w.cara(5).vertice(5).z = -0.37
        ' Faces 6 and 7 together cover the lower wing at z = -0.37. Face 6 runs out to the tip at
        ' (-0.3644, -0.7182), and face 7 fills the small quad between (-0.5763, -0.0730),
        ' (-0.2573, -0.1902) and the back edge near x = -0.577.
        w.cara(6).numero_de_vertices = 6
        w.cara(6).vertice(1).x = -0.67270204996543
        w.cara(6).vertice(1).y = -0.187939218000291
        w.cara(6).vertice(1).z = -0.37
        w.cara(6).vertice(2).x = -0.577000005960465
        w.cara(6).vertice(2).y = -0.0738859632387648
        w.cara(6).vertice(2).z = -0.37
        w.cara(6).vertice(3).x = -0.577000005960465
        w.cara(6).vertice(3).y = -0.075
        w.cara(6).vertice(3).z = -0.37
        w.cara(6).vertice(4).x = -0.257328756471705
        w.cara(6).vertice(4).y = -0.190236776245515
        w.cara(6).vertice(4).z = -0.37
        w.cara(6).vertice(5).x = -0.000576442017999501
        w.cara(6).vertice(5).y = -0.28458375815283
        w.cara(6).vertice(5).z = -0.37
        w.cara(6).vertice(6).x = -0.364394229100581
        w.cara(6).vertice(6).y = -0.718164912958171
        w.cara(6).vertice(6).z = -0.37
        w.cara(7).numero_de_vertices = 4
        w.cara(7).vertice(1).x = -0.576283908512449
        w.cara(7).vertice(1).y = -0.0730325515324442
        w.cara(7).vertice(1).z = -0.37
        w.cara(7).vertice(2).x = -0.257328756471705
        w.cara(7).vertice(2).y = -0.190236776245515
        w.cara(7).vertice(2).z = -0.37
        w.cara(7).vertice(3).x = -0.577000005960465
        w.cara(7).vertice(3).y = -0.075
        w.cara(7).vertice(3).z = -0.37
        w.cara(7).vertice(4).x = -0.577000005960465
        w.cara(7).vertice(4).y = -0.0738859632387648
        w.cara(7).vertice(4).z = -0.37
        ' Face 8 is the lower mirror of face 1. Its extra vertex (-0.2573, -0.1902) lies on the
        ' straight edge from (-0.577, -0.075) to (≈0, -0.283): the edge drops 0.208 over 0.577,
        ' about 0.3605 per unit of x, and -0.283 + 0.3605 × 0.2573 ≈ -0.1902.
        w.cara(8).numero_de_vertices = 5
        w.cara(8).vertice(1).x = -0.257328756471705
        w.cara(8).vertice(1).y = -0.190236776245515
        w.cara(8).vertice(1).z = -0.37
        w.cara(8).vertice(2).x = -5.9604644553346E-09
        w.cara(8).vertice(2).y = -0.283
        w.cara(8).vertice(2).z = -0.37
        w.cara(8).vertice(3).x = -5.9604644553346E-09
        w.cara(8).vertice(3).y = -0.283
        w.cara(8).vertice(3).z = 0.37
        w.cara(8).vertice(4).x = -0.577000005960465
        w.cara(8).vertice(4).y = -0.075
        w.cara(8).vertice(4).z = 0.37
        w.cara(8).vertice(5).x = -0.577000005960465
        w.cara(8).vertice(5).y = -0.075
        w.cara(8).vertice(5).z = -0.37
        ' Faces 9 and 11 form the outer top of the upper wing. Face 9 runs from (-0.6727, 0.1879)
        ' to the tip at (-0.3644, 0.7182), and face 11 runs from the tip down to (≈-0.0006,
        ' 0.2846); both span the full depth. Faces 17 and 16 are their mirrors below y = 0.
        w.cara(9).numero_de_vertices = 4
        w.cara(9).vertice(1).x = -0.67270204996543
        w.cara(9).vertice(1).y = 0.187939218000291
        w.cara(9).vertice(1).z = 0.37
        w.cara(9).vertice(2).x = -0.364394229100581
        w.cara(9).vertice(2).y = 0.718164912958171
        w.cara(9).vertice(2).z = 0.37
        w.cara(9).vertice(3).x = -0.364394229100581
        w.cara(9).vertice(3).y = 0.718164912958171
        w.cara(9).vertice(3).z = -0.37
        w.cara(9).vertice(4).x = -0.67270204996543
        w.cara(9).vertice(4).y = 0.187939218000291
        w.cara(9).vertice(4).z = -0.37
        w.cara(10).numero_de_vertices = 4
        w.cara(10).vertice(1).x = -0.364394229100581
        w.cara(10).vertice(1).y = 0.718164912958171
        w.cara(10).vertice(1).z = 0.37
        w.cara(10).vertice(2).x = -0.67270204996543
        w.cara(10).vertice(2).y = 0.187939218000291
        w.cara(10).vertice(2).z = 0.37
        w.cara(10).vertice(3).x = -0.576283908512449
        w.cara(10).vertice(3).y = 0.0730325515324441
        w.cara(10).vertice(3).z = 0.37
        w.cara(10).vertice(4).x = -0.000576442017999501
        w.cara(10).vertice(4).y = 0.28458375815283
        w.cara(10).vertice(4).z = 0.37
        w.cara(11).numero_de_vertices = 4
        w.cara(11).vertice(1).x = -0.364394229100581
        w.cara(11).vertice(1).y = 0.718164912958171
        w.cara(11).vertice(1).z = -0.37
        w.cara(11).vertice(2).x = -0.364394229100581
        w.cara(11).vertice(2).y = 0.718164912958171
        w.cara(11).vertice(2).z = 0.37
        w.cara(11).vertice(3).x = -0.000576442017999501
        w.cara(11).vertice(3).y = 0.28458375815283
        w.cara(11).vertice(3).z = 0.37
        w.cara(11).vertice(4).x = -0.000576442017999501
        w.cara(11).vertice(4).y = 0.28458375815283
        w.cara(11).vertice(4).z = -0.37
        ' Face 12 is the front rectangle at x ≈ 0, 0.566 tall (y ±0.283) by 0.74 deep (z ±0.37),
        ' with its corners listed in order around its edge.
        w.cara(12).numero_de_vertices = 4
        w.cara(12).vertice(1).x = -5.9604644553346E-09
        w.cara(12).vertice(1).y = 0.283
        w.cara(12).vertice(1).z = 0.37
        w.cara(12).vertice(2).x = -5.9604644553346E-09
        w.cara(12).vertice(2).y = -0.283
        w.cara(12).vertice(2).z = 0.37
        w.cara(12).vertice(3).x = -5.9604644553346E-09
        w.cara(12).vertice(3).y = -0.283
        w.cara(12).vertice(3).z = -0.37
        w.cara(12).vertice(4).x = -5.9604644553346E-09
        w.cara(12).vertice(4).y = 0.283
        w.cara(12).vertice(4).z = -0.37
        ' Face 13 is the trapezoid side at z = 0.37. It joins the front edge (y ±0.283 at x ≈ 0)
        ' to the back strip (y ±0.075 at x = -0.577).
        w.cara(13).numero_de_vertices = 4
        w.cara(13).vertice(1).x = -5.9604644553346E-09
        w.cara(13).vertice(1).y = -0.283
        w.cara(13).vertice(1).z = 0.37
        w.cara(13).vertice(2).x = -5.9604644553346E-09
        w.cara(13).vertice(2).y = 0.283
        w.cara(13).vertice(2).z = 0.37
        w.cara(13).vertice(3).x = -0.577000005960465
        w.cara(13).vertice(3).y = 0.075
        w.cara(13).vertice(3).z = 0.37
        w.cara(13).vertice(4).x = -0.577000005960465
        w.cara(13).vertice(4).y = -0.075
        w.cara(13).vertice(4).z = 0.37
        ' The lower wing at z = 0.37 is split between the triangle of face 14 and the quad of face
        ' 15. The two share the edge from (-0.3644, -0.7182) to (-0.0011, -0.2844).
        w.cara(14).numero_de_vertices = 3
        w.cara(14).vertice(1).x = -0.364394229100581
        w.cara(14).vertice(1).y = -0.718164912958171
        w.cara(14).vertice(1).z = 0.37
        w.cara(14).vertice(2).x = -0.00114978042457973
        w.cara(14).vertice(2).y = -0.28437307748813
        w.cara(14).vertice(2).z = 0.37
        w.cara(14).vertice(3).x = -0.000576442017999501
        w.cara(14).vertice(3).y = -0.28458375815283
        w.cara(14).vertice(3).z = 0.37
        w.cara(15).numero_de_vertices = 4
        w.cara(15).vertice(1).x = -0.00114978042457973
        w.cara(15).vertice(1).y = -0.28437307748813
        w.cara(15).vertice(1).z = 0.37
        w.cara(15).vertice(2).x = -0.364394229100581
        w.cara(15).vertice(2).y = -0.718164912958171
        w.cara(15).vertice(2).z = 0.37
        w.cara(15).vertice(3).x = -0.67270204996543
        w.cara(15).vertice(3).y = -0.187939218000291
        w.cara(15).vertice(3).z = 0.37
        w.cara(15).vertice(4).x = -0.576283908512449
        w.cara(15).vertice(4).y = -0.0730325515324442
        w.cara(15).vertice(4).z = 0.37
        w.cara(16).numero_de_vertices = 4
        w.cara(16).vertice(1).x = -0.364394229100581
        w.cara(16).vertice(1).y = -0.718164912958171
        w.cara(16).vertice(1).z = -0.37
        w.cara(16).vertice(2).x = -0.364394229100581
        w.cara(16).vertice(2).y = -0.718164912958171
        w.cara(16).vertice(2).z = 0.37
        w.cara(16).vertice(3).x = -0.000576442017999501
        w.cara(16).vertice(3).y = -0.28458375815283
        w.cara(16).vertice(3).z = 0.37
        w.cara(16).vertice(4).x = -0.000576442017999501
        w.cara(16).vertice(4).y = -0.28458375815283
        w.cara(16).vertice(4).z = -0.37
        w.cara(17).numero_de_vertices = 4
        w.cara(17).vertice(1).x = -0.364394229100581
        w.cara(17).vertice(1).y = -0.718164912958171
        w.cara(17).vertice(1).z = 0.37
        w.cara(17).vertice(2).x = -0.364394229100581
        w.cara(17).vertice(2).y = -0.718164912958171
        w.cara(17).vertice(2).z = -0.37
        w.cara(17).vertice(3).x = -0.67270204996543
        w.cara(17).vertice(3).y = -0.187939218000291
        w.cara(17).vertice(3).z = -0.37
        w.cara(17).vertice(4).x = -0.67270204996543
        w.cara(17).vertice(4).y = -0.187939218000291
        w.cara(17).vertice(4).z = 0.37
        ' Face 18 covers the side at z = -0.37 that matches face 13. It uses the nearby points
        ' (-0.5763, ±0.0730) and (-0.577, ±0.0739) in place of (-0.577, ±0.075), adds (-0.2573,
        ' -0.1902), and has seven vertices, the most of any face here.
        w.cara(18).numero_de_vertices = 7
        w.cara(18).vertice(1).x = -0.576283908512449
        w.cara(18).vertice(1).y = 0.0730325515324441
        w.cara(18).vertice(1).z = -0.37
        w.cara(18).vertice(2).x = -5.9604644553346E-09
        w.cara(18).vertice(2).y = 0.283
        w.cara(18).vertice(2).z = -0.37
        w.cara(18).vertice(3).x = -5.9604644553346E-09
        w.cara(18).vertice(3).y = -0.283
        w.cara(18).vertice(3).z = -0.37
        w.cara(18).vertice(4).x = -0.257328756471705
        w.cara(18).vertice(4).y = -0.190236776245515
        w.cara(18).vertice(4).z = -0.37
        w.cara(18).vertice(5).x = -0.576283908512449
        w.cara(18).vertice(5).y = -0.0730325515324442
        w.cara(18).vertice(5).z = -0.37
        w.cara(18).vertice(6).x = -0.577000005960465
        w.cara(18).vertice(6).y = -0.0738859632387648
        w.cara(18).vertice(6).z = -0.37
        w.cara(18).vertice(7).x = -0.577000005960465
        w.cara(18).vertice(7).y = 0.0738859632387647
        w.cara(18).vertice(7).z = -0.37

    End Sub

    ''' <summary>
    ''' Registers "SH50" with a 14-face outline. The outline has a thin 0.7 × 0.7 rim at the front,
    ''' an inner funnel that tapers to a 0.1 × 0.1 square at x ≈ -0.4734, and an outer shell that
    ''' narrows to a 0.15 × 0.7 back face at x ≈ -0.65.
    ''' </summary>
    Private Shared Sub sh50()
        Dim m As Integer
        Dim w As Wireframe
        Dim modelo As Direct.Model
        ' Slots are taken the same way as in sh46_3, so if both routines run, the one that runs
        ' later gets the higher index.
        numero_de_modelos_speaker += 1
        m = numero_de_modelos_speaker
        speakerModel(m) = New Direct.Model("SH50")
        With speakerModel(m)
            ' 142 pounds scaled by the same factor gives about 64.4 with 0.4536 kg per pound.
            .setPesoKg(142 * Constantes.factorLibrasKg)
            .setPowerRating(1000)
            .numeroDeListaEnDirect = m
            .setMaxSpl(128)
        End With
        ' This is the same load step as in sh46_3, here reading the sh50 resource into slot m.
        Dim sr As New StringReader(My.Resources.sh50)
        lee_txt_y_cargalo_a_modelo_caja_numero(sr, m)
        sr.Close()

        modelo = speakerModel(m)
        ' As in sh46_3, the outline is written after the load; here forma needs face slots up to
        ' 14.
        w = speakerModel(m).forma
        ' The radiating point lies on the centre line at x ≈ -0.8084, farther back than any face
        ' vertex (the rearmost is at x ≈ -0.65). The x values in this routine sit about 3.2E-09
        ' off round figures, for example -0.649999996757507 for -0.65.
        w.vertice_radiante.y = 0
        w.vertice_radiante.x = -0.808399996757507
        w.vertice_radiante.z = 0
        ' Every face below has exactly four vertices, so each face needs vertex slots up to 4.
        w.numero_de_caras = 14
        ' Face 1 is the back rectangle at x ≈ -0.65, 0.15 tall (y ±0.075) by 0.7 deep (z ±0.35),
        ' with its corners listed in order around its edge.
        w.cara(1).numero_de_vertices = 4
        w.cara(1).vertice(1).x = -0.649999996757507
        w.cara(1).vertice(1).y = -0.075
        w.cara(1).vertice(1).z = 0.35
        w.cara(1).vertice(2).x = -0.649999996757507
        w.cara(1).vertice(2).y = 0.075
        w.cara(1).vertice(2).z = 0.35
        w.cara(1).vertice(3).x = -0.649999996757507
        w.cara(1).vertice(3).y = 0.075
        w.cara(1).vertice(3).z = -0.35
        w.cara(1).vertice(4).x = -0.649999996757507
        w.cara(1).vertice(4).y = -0.075
        w.cara(1).vertice(4).z = -0.35
        ' Faces 2 to 5 form the rim between x ≈ -0.05 and x ≈ 0. They are four strips 0.05 wide,
        ' one on each of the sides z = 0.35, y = -0.35, y = 0.35 and z = -0.35. No face in the
        ' list lies wholly at x ≈ 0, so the front square is left open.
        w.cara(2).numero_de_vertices = 4
        w.cara(2).vertice(1).x = -0.0499999967575073
        w.cara(2).vertice(1).y = -0.35
        w.cara(2).vertice(1).z = 0.35
        w.cara(2).vertice(2).x = 3.24249266325793E-09
        w.cara(2).vertice(2).y = -0.35
        w.cara(2).vertice(2).z = 0.35
        w.cara(2).vertice(3).x = 3.24249266325793E-09
        w.cara(2).vertice(3).y = 0.35
        w.cara(2).vertice(3).z = 0.35
        w.cara(2).vertice(4).x = -0.0499999967575073
        w.cara(2).vertice(4).y = 0.35
        w.cara(2).vertice(4).z = 0.35
        w.cara(3).numero_de_vertices = 4
        w.cara(3).vertice(1).x = 3.24249266325793E-09
        w.cara(3).vertice(1).y = -0.35
        w.cara(3).vertice(1).z = 0.35
        w.cara(3).vertice(2).x = -0.0499999967575073
        w.cara(3).vertice(2).y = -0.35
        w.cara(3).vertice(2).z = 0.35
        w.cara(3).vertice(3).x = -0.0499999967575073
        w.cara(3).vertice(3).y = -0.35
        w.cara(3).vertice(3).z = -0.35
        w.cara(3).vertice(4).x = 3.24249266325793E-09
        w.cara(3).vertice(4).y = -0.35
        w.cara(3).vertice(4).z = -0.35
        w.cara(4).numero_de_vertices = 4
        w.cara(4).vertice(1).x = -0.0499999967575073
        w.cara(4).vertice(1).y = 0.35
        w.cara(4).vertice(1).z = 0.35
        w.cara(4).vertice(2).x = 3.24249266325793E-09
        w.cara(4).vertice(2).y = 0.35
        w.cara(4).vertice(2).z = 0.35
        w.cara(4).vertice(3).x = 3.24249266325793E-09
        w.cara(4).vertice(3).y = 0.35
        w.cara(4).vertice(3).z = -0.35
        w.cara(4).vertice(4).x = -0.0499999967575073
        w.cara(4).vertice(4).y = 0.35
        w.cara(4).vertice(4).z = -0.35
        w.cara(5).numero_de_vertices = 4
        w.cara(5).vertice(1).x = 3.24249266325793E-09
        w.cara(5).vertice(1).y = -0.35
        w.cara(5).vertice(1).z = -0.35
        w.cara(5).vertice(2).x = -0.0499999967575073
        w.cara(5).vertice(2).y = -0.35
        w.cara(5).vertice(2).z = -0.35
        w.cara(5).vertice(3).x = -0.0499999967575073
        w.cara(5).vertice(3).y = 0.35
        w.cara(5).vertice(3).z = -0.35
        w.cara(5).vertice(4).x = 3.24249266325793E-09
        w.cara(5).vertice(4).y = 0.35
        w.cara(5).vertice(4).z = -0.35
        ' Face 6 is the 0.1 × 0.1 square at x ≈ -0.4734 (y and z ±0.05), where the funnel walls of
        ' faces 8 to 11 end.
        w.cara(6).numero_de_vertices = 4
        w.cara(6).vertice(1).x = -0.473399996757507
        w.cara(6).vertice(1).y = 0.05
        w.cara(6).vertice(1).z = -0.05
        w.cara(6).vertice(2).x = -0.473399996757507
        w.cara(6).vertice(2).y = 0.05
        w.cara(6).vertice(2).z = 0.05
        w.cara(6).vertice(3).x = -0.473399996757507
        w.cara(6).vertice(3).y = -0.05
        w.cara(6).vertice(3).z = 0.05
        w.cara(6).vertice(4).x = -0.473399996757507
        w.cara(6).vertice(4).y = -0.05
        w.cara(6).vertice(4).z = -0.05
        ' Face 7 is the outer side at z = -0.35. It joins the edge of the front square (y ±0.35 at
        ' x ≈ -0.05) to the edge of the back face (y ±0.075 at x ≈ -0.65). Face 12 has the same
        ' shape at z = 0.35.
        w.cara(7).numero_de_vertices = 4
        w.cara(7).vertice(1).x = -0.0499999967575073
        w.cara(7).vertice(1).y = 0.35
        w.cara(7).vertice(1).z = -0.35
        w.cara(7).vertice(2).x = -0.0499999967575073
        w.cara(7).vertice(2).y = -0.35
        w.cara(7).vertice(2).z = -0.35
        w.cara(7).vertice(3).x = -0.649999996757507
        w.cara(7).vertice(3).y = -0.075
        w.cara(7).vertice(3).z = -0.35
        w.cara(7).vertice(4).x = -0.649999996757507
        w.cara(7).vertice(4).y = 0.075
        w.cara(7).vertice(4).z = -0.35
        ' Faces 8 to 11 are the funnel walls. Each joins one 0.7 edge at x ≈ -0.05 to the matching
        ' 0.1 edge of face 6, narrowing by 0.6 over an x distance of 0.4234; for example, face 8
        ' goes from z = 0.35 down to z = 0.05.
        w.cara(8).numero_de_vertices = 4
        w.cara(8).vertice(1).x = -0.473399996757507
        w.cara(8).vertice(1).y = -0.05
        w.cara(8).vertice(1).z = 0.05
        w.cara(8).vertice(2).x = -0.0499999967575073
        w.cara(8).vertice(2).y = -0.35
        w.cara(8).vertice(2).z = 0.35
        w.cara(8).vertice(3).x = -0.0499999967575073
        w.cara(8).vertice(3).y = 0.35
        w.cara(8).vertice(3).z = 0.35
        w.cara(8).vertice(4).x = -0.473399996757507
        w.cara(8).vertice(4).y = 0.05
        w.cara(8).vertice(4).z = 0.05
        w.cara(9).numero_de_vertices = 4
        w.cara(9).vertice(1).x = -0.0499999967575073
        w.cara(9).vertice(1).y = 0.35
        w.cara(9).vertice(1).z = -0.35
        w.cara(9).vertice(2).x = -0.473399996757507
        w.cara(9).vertice(2).y = 0.05
        w.cara(9).vertice(2).z = -0.05
        w.cara(9).vertice(3).x = -0.473399996757507
        w.cara(9).vertice(3).y = 0.05
        w.cara(9).vertice(3).z = 0.05
        w.cara(9).vertice(4).x = -0.0499999967575073
        w.cara(9).vertice(4).y = 0.35
        w.cara(9).vertice(4).z = 0.35
        w.cara(10).numero_de_vertices = 4
        w.cara(10).vertice(1).x = -0.0499999967575073
        w.cara(10).vertice(1).y = -0.35
        w.cara(10).vertice(1).z = -0.35
        w.cara(10).vertice(2).x = -0.473399996757507
        w.cara(10).vertice(2).y = -0.05
        w.cara(10).vertice(2).z = -0.05
        w.cara(10).vertice(3).x = -0.473399996757507
        w.cara(10).vertice(3).y = 0.05
        w.cara(10).vertice(3).z = -0.05
        w.cara(10).vertice(4).x = -0.0499999967575073
        w.cara(10).vertice(4).y = 0.35
        w.cara(10).vertice(4).z = -0.35
        w.cara(11).numero_de_vertices = 4
        w.cara(11).vertice(1).x = -0.473399996757507
        w.cara(11).vertice(1).y = -0.05
        w.cara(11).vertice(1).z = -0.05
        w.cara(11).vertice(2).x = -0.0499999967575073
        w.cara(11).vertice(2).y = -0.35
        w.cara(11).vertice(2).z = -0.35
        w.cara(11).vertice(3).x = -0.0499999967575073
        w.cara(11).vertice(3).y = -0.35
        w.cara(11).vertice(3).z = 0.35
        w.cara(11).vertice(4).x = -0.473399996757507
        w.cara(11).vertice(4).y = -0.05
        w.cara(11).vertice(4).z = 0.05
        w.cara(12).numero_de_vertices = 4
        w.cara(12).vertice(1).x = -0.649999996757507
        w.cara(12).vertice(1).y = -0.075
        w.cara(12).vertice(1).z = 0.35
        w.cara(12).vertice(2).x = -0.0499999967575073
        w.cara(12).vertice(2).y = -0.35
        w.cara(12).vertice(2).z = 0.35
        w.cara(12).vertice(3).x = -0.0499999967575073
        w.cara(12).vertice(3).y = 0.35
        w.cara(12).vertice(3).z = 0.35
        w.cara(12).vertice(4).x = -0.649999996757507
        w.cara(12).vertice(4).y = 0.075
        w.cara(12).vertice(4).z = 0.35
        ' Face 13 slopes from y = -0.35 at x ≈ -0.05 to y = -0.075 at x ≈ -0.65 across the full z
        ' range of ±0.35, a drop of 0.275 over 0.6 in x.
        w.cara(13).numero_de_vertices = 4
        w.cara(13).vertice(1).x = -0.0499999967575073
        w.cara(13).vertice(1).y = -0.35
        w.cara(13).vertice(1).z = 0.35
        w.cara(13).vertice(2).x = -0.649999996757507
        w.cara(13).vertice(2).y = -0.075
        w.cara(13).vertice(2).z = 0.35
        w.cara(13).vertice(3).x = -0.649999996757507
        w.cara(13).vertice(3).y = -0.075
        w.cara(13).vertice(3).z = -0.35
        w.cara(13).vertice(4).x = -0.0499999967575073
        w.cara(13).vertice(4).y = -0.35
        w.cara(13).vertice(4).z = -0.35
        ' Face 14 is the mirror of face 13 on the y > 0 side. With it, the outer shell is made of
        ' faces 1, 7, 12, 13 and 14.
        w.cara(14).numero_de_vertices = 4
        w.cara(14).vertice(1).x = -0.649999996757507
        w.cara(14).vertice(1).y = 0.075
        w.cara(14).vertice(1).z = -0.35
        w.cara(14).vertice(2).x = -0.649999996757507
        w.cara(14).vertice(2).y = 0.075
        w.cara(14).vertice(2).z = 0.35
        w.cara(14).vertice(3).x = -0.0499999967575073
        w.cara(14).vertice(3).y = 0.35
        w.cara(14).vertice(3).z = 0.35
        w.cara(14).vertice(4).x = -0.0499999967575073
        w.cara(14).vertice(4).y = 0.35
        w.cara(14).vertice(4).z = -0.35
    End Sub

End Class
