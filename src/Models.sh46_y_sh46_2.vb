' Registers two speaker models in the shared speakerModel table: a single cabinet and a two-unit
' cluster built from it. Each sub increments the shared counter numero_de_modelos_speaker and
' creates a Model in that slot. It then sets the weight, power rating, maximum SPL and list index.
' Next it passes a StringReader over a text resource, along with the slot number, to
' lee_txt_y_cargalo_a_modelo_caja_numero. Finally it fills the model's Wireframe forma face by
' face with fixed vertex coordinates, using 1-based face and vertex indices. The two subs share
' only that counter and the table, so each call appends one entry.
Partial Public Class Models

#Region "Models.vb"

    ''' <summary>
    ''' Adds the single-cabinet entry. In the x–y plane its outline is a trapezoid. The front edge
    ''' lies on x≈0 and spans y from -0.283 to 0.283, which is 0.566 wide. The back edge lies at
    ''' x=-0.577 and spans y ±0.075, which is 0.15 wide. The shape is extruded between z=-0.37 and
    ''' z=0.37.
    ''' </summary>
    Private Shared Sub sh46()
        ' The counter is incremented before it is read, so the new model takes the next slot
        ' instead of overwriting the previous entry; calling this sub twice would register SH46
        ' twice.
        numero_de_modelos_speaker += 1

        Dim i As Integer = numero_de_modelos_speaker
        speakerModel(i) = New Model("SH46")
        ' The weight is 118 scaled by Constantes.factorLibrasKg, not a literal; sh46_2 uses the
        ' same product, so both entries get the same weight.
        speakerModel(i).setPesoKg(Constantes.factorLibrasKg * 118)
        speakerModel(i).setPowerRating(1400)
        ' Keeps the list index equal to the array slot i the model was stored in.
        speakerModel(i).numeroDeListaEnDirect = i
        ' SH46 gets 147 here, while the cluster entry in sh46_2 gets 145.
        speakerModel(i).setMaxSpl(147)

        ' The model already exists in speakerModel(i) before the loader runs, and the loader
        ' receives only the reader and the slot number i.
        Dim lector As System.IO.StringReader = New System.IO.StringReader(My.Resources.sh46)
        lee_txt_y_cargalo_a_modelo_caja_numero(lector, i)
        lector.Close()

        Dim mod_ As Model = speakerModel(i)
        ' All geometry below is written after the loader call, so for any field both touch, these
        ' assignments are the last ones made.
        Dim form As Wireframe = speakerModel(i).forma

        ' Places the radiating point on the centre axis (y=0, z=0) at x=-0.78, which is 0.203
        ' behind the back face at x=-0.577.
        form.vertice_radiante.y = 0
        form.vertice_radiante.x = -0.780000005960464
        form.vertice_radiante.z = 0

        ' There are six quadrilateral faces. Faces 3 and 5 are the front (x≈0) and back (x=-0.577)
        ' planes. Faces 1 and 4 are the slanted sides. Faces 2 and 6 are the top (z=0.37) and
        ' bottom (z=-0.37) caps.
        form.numero_de_caras = 6

        ' Slanted side on the negative-y side, running from back corner (-0.577, -0.075) to front
        ' corner (≈0, -0.283) over the full height; in plan its length is sqrt(0.577² + 0.208²) ≈
        ' 0.613.
        form.cara(1).numero_de_vertices = 4
        form.cara(1).vertice(1).x = -0.577000005960465
        form.cara(1).vertice(1).y = -0.075
        form.cara(1).vertice(1).z = 0.37
        form.cara(1).vertice(2).x = -5.9604644553346E-09
        form.cara(1).vertice(2).y = -0.283
        form.cara(1).vertice(2).z = 0.37
        form.cara(1).vertice(3).x = -5.9604644553346E-09
        form.cara(1).vertice(3).y = -0.283
        form.cara(1).vertice(3).z = -0.37
        form.cara(1).vertice(4).x = -0.577000005960465
        form.cara(1).vertice(4).y = -0.075
        form.cara(1).vertice(4).z = -0.37


        ' Top cap at z=0.37, tracing the trapezoid outline; the x value -5.96E-09 is effectively
        ' the front plane x=0.
        form.cara(2).numero_de_vertices = 4
        form.cara(2).vertice(1).x = -5.9604644553346E-09
        form.cara(2).vertice(1).y = -0.283
        form.cara(2).vertice(1).z = 0.37
        form.cara(2).vertice(2).x = -0.577000005960465
        form.cara(2).vertice(2).y = -0.075
        form.cara(2).vertice(2).z = 0.37
        form.cara(2).vertice(3).x = -0.577000005960465
        form.cara(2).vertice(3).y = 0.075
        form.cara(2).vertice(3).z = 0.37
        form.cara(2).vertice(4).x = -5.9604644553346E-09
        form.cara(2).vertice(4).y = 0.283
        form.cara(2).vertice(4).z = 0.37


        ' Front face on x≈0, a rectangle 0.566 wide in y and 0.74 tall in z.
        form.cara(3).numero_de_vertices = 4
        form.cara(3).vertice(1).x = -5.9604644553346E-09
        form.cara(3).vertice(1).y = 0.283
        form.cara(3).vertice(1).z = 0.37
        form.cara(3).vertice(2).x = -5.9604644553346E-09
        form.cara(3).vertice(2).y = 0.283
        form.cara(3).vertice(2).z = -0.37
        form.cara(3).vertice(3).x = -5.9604644553346E-09
        form.cara(3).vertice(3).y = -0.283
        form.cara(3).vertice(3).z = -0.37
        form.cara(3).vertice(4).x = -5.9604644553346E-09
        form.cara(3).vertice(4).y = -0.283
        form.cara(3).vertice(4).z = 0.37

        ' Slanted side on the positive-y side, the mirror image of face 1 across y=0.
        form.cara(4).numero_de_vertices = 4
        form.cara(4).vertice(1).x = -5.9604644553346E-09
        form.cara(4).vertice(1).y = 0.283
        form.cara(4).vertice(1).z = -0.37
        form.cara(4).vertice(2).x = -5.9604644553346E-09
        form.cara(4).vertice(2).y = 0.283
        form.cara(4).vertice(2).z = 0.37
        form.cara(4).vertice(3).x = -0.577000005960465
        form.cara(4).vertice(3).y = 0.075
        form.cara(4).vertice(3).z = 0.37
        form.cara(4).vertice(4).x = -0.577000005960465
        form.cara(4).vertice(4).y = 0.075
        form.cara(4).vertice(4).z = -0.37


        ' Back face on x=-0.577, 0.15 wide in y and the full 0.74 in z.
        form.cara(5).numero_de_vertices = 4
        form.cara(5).vertice(1).x = -0.577000005960465
        form.cara(5).vertice(1).y = -0.075
        form.cara(5).vertice(1).z = -0.37
        form.cara(5).vertice(2).x = -0.577000005960465
        form.cara(5).vertice(2).y = 0.075
        form.cara(5).vertice(2).z = -0.37
        form.cara(5).vertice(3).x = -0.577000005960465
        form.cara(5).vertice(3).y = 0.075
        form.cara(5).vertice(3).z = 0.37
        form.cara(5).vertice(4).x = -0.577000005960465
        form.cara(5).vertice(4).y = -0.075
        form.cara(5).vertice(4).z = 0.37

        ' Bottom cap at z=-0.37, with the same outline as face 2.
        form.cara(6).numero_de_vertices = 4
        form.cara(6).vertice(1).x = -0.577000005960465
        form.cara(6).vertice(1).y = 0.075
        form.cara(6).vertice(1).z = -0.37
        form.cara(6).vertice(2).x = -0.577000005960465
        form.cara(6).vertice(2).y = -0.075
        form.cara(6).vertice(2).z = -0.37
        form.cara(6).vertice(3).x = -5.9604644553346E-09
        form.cara(6).vertice(3).y = -0.283
        form.cara(6).vertice(3).z = -0.37
        form.cara(6).vertice(4).x = -5.9604644553346E-09
        form.cara(6).vertice(4).y = 0.283
        form.cara(6).vertice(4).z = -0.37

    End Sub

    ''' <summary>
    ''' Adds the two-unit cluster. Its plan outline is two SH46 trapezoids mirrored about y=0, with
    ''' their front edges meeting near the origin and fanning out to outer front corners at y
    ''' ±0.5327. As a check, the distance from (0, -0.000875) to (-0.1936, -0.5327) is sqrt(0.0375 +
    ''' 0.2829) ≈ 0.566, the SH46 front width. From there to (-0.6646, -0.1399) is ≈ 0.613, the SH46
    ''' side length.
    ''' </summary>
    Private Shared Sub sh46_2()
        numero_de_modelos_speaker += 1

        Dim i As Integer = numero_de_modelos_speaker
        speakerModel(i) = New Model("SH46 2")
        speakerModel(i).setPesoKg(Constantes.factorLibrasKg * 118)
        speakerModel(i).setPowerRating(1400)
        speakerModel(i).numeroDeListaEnDirect = i
        speakerModel(i).setMaxSpl(145)
        ' The cluster type and the base model name "SH46" tie this entry to the single cabinet;
        ' weight and power rating repeat SH46's values, while max SPL differs.
        speakerModel(i).setTipoCluster(Model.CLUSTER_2)
        speakerModel(i).nombreModeloBaseDeCluster = "SH46"

        ' Reads its own resource, sh46_2, through the same loader and the same slot-passing as
        ' sh46.
        Dim lector As System.IO.StringReader = New System.IO.StringReader(My.Resources.sh46_2)
        lee_txt_y_cargalo_a_modelo_caja_numero(lector, i)
        lector.Close()

        Dim mod_ As Model = speakerModel(i)
        Dim form As Wireframe = speakerModel(i).forma

        ' Unlike sh46, this sub sets no radiating vertex. Thirteen faces follow with 3 to 10
        ' vertices each, and each face's numero_de_vertices matches the number of vertice entries
        ' filled for it.
        form.numero_de_caras = 13

        ' Outer slanted side of the lower unit (negative y), full height from z=-0.37 to 0.37.
        form.cara(1).numero_de_vertices = 4
        form.cara(1).vertice(1).x = -0.664645871603934
        form.cara(1).vertice(1).y = -0.139939376421928
        form.cara(1).vertice(1).z = -0.37
        form.cara(1).vertice(2).x = -0.193583419222204
        form.cara(1).vertice(2).y = -0.532741064244308
        form.cara(1).vertice(2).z = -0.37
        form.cara(1).vertice(3).x = -0.193583419222204
        form.cara(1).vertice(3).y = -0.532741064244308
        form.cara(1).vertice(3).z = 0.37
        form.cara(1).vertice(4).x = -0.664645871603934
        form.cara(1).vertice(4).y = -0.139939376421928
        form.cara(1).vertice(4).z = 0.37
        ' Bottom cap of the lower unit at z=-0.37, closed along the seam near y=0 by the points
        ' (-0.6133, 0.001) and (≈0, -0.000875).
        form.cara(2).numero_de_vertices = 4
        form.cara(2).vertice(1).x = -0.193583419222204
        form.cara(2).vertice(1).y = -0.532741064244308
        form.cara(2).vertice(1).z = -0.37
        form.cara(2).vertice(2).x = -0.664645871603934
        form.cara(2).vertice(2).y = -0.139939376421928
        form.cara(2).vertice(2).z = -0.37
        form.cara(2).vertice(3).x = -0.613342850105084
        form.cara(2).vertice(3).y = 0.00101451669595801
        form.cara(2).vertice(3).z = -0.37
        form.cara(2).vertice(4).x = -1.80998755983097E-08
        form.cara(2).vertice(4).y = -0.000875040879483813
        form.cara(2).vertice(4).z = -0.37
        ' Back wall of the lower unit, traced with six points from (-0.6646, -0.1399) towards the
        ' seam near x=-0.614. In plan, from (-0.6646, -0.1399) to (-0.6133, 0.001) is sqrt(0.0513²
        ' + 0.1409²) ≈ 0.15, the SH46 back width.
        form.cara(3).numero_de_vertices = 6
        form.cara(3).vertice(1).x = -0.664645871603934
        form.cara(3).vertice(1).y = -0.139939376421928
        form.cara(3).vertice(1).z = -0.37
        form.cara(3).vertice(2).x = -0.664645871603934
        form.cara(3).vertice(2).y = -0.139939376421928
        form.cara(3).vertice(2).z = 0.37
        form.cara(3).vertice(3).x = -0.614030592818477
        form.cara(3).vertice(3).y = -0.000875040879483813
        form.cara(3).vertice(3).z = 0.37
        form.cara(3).vertice(4).x = -0.613712103984579
        form.cara(3).vertice(4).y = -5.97480398489836E-17
        form.cara(3).vertice(4).z = 0.37
        form.cara(3).vertice(5).x = -0.613342850105084
        form.cara(3).vertice(5).y = 0.00101451669595801
        form.cara(3).vertice(5).z = 0.37
        form.cara(3).vertice(6).x = -0.613342850105084
        form.cara(3).vertice(6).y = 0.00101451669595801
        form.cara(3).vertice(6).z = -0.37
        ' Five-point piece at z=0.37 along the seam, where the two back edges meet near (-0.6137,
        ' 0).
        form.cara(4).numero_de_vertices = 5
        form.cara(4).vertice(1).x = -0.613712103984579
        form.cara(4).vertice(1).y = -5.97480398489836E-17
        form.cara(4).vertice(1).z = 0.37
        form.cara(4).vertice(2).x = -0.613393615150681
        form.cara(4).vertice(2).y = -0.000875040879483813
        form.cara(4).vertice(2).z = 0.37
        form.cara(4).vertice(3).x = -0.568069557888744
        form.cara(4).vertice(3).y = -0.000875040879483813
        form.cara(4).vertice(3).z = 0.37
        form.cara(4).vertice(4).x = -1.80998755983097E-08
        form.cara(4).vertice(4).y = -0.000875040879483813
        form.cara(4).vertice(4).z = 0.37
        form.cara(4).vertice(5).x = -0.613342850105084
        form.cara(4).vertice(5).y = 0.00101451669595801
        form.cara(4).vertice(5).z = 0.37
        ' Back wall of the upper unit, mirroring face 3; near the seam its y values are the small
        ' offsets -0.001 and -0.000875 rather than exactly 0.
        form.cara(5).numero_de_vertices = 6
        form.cara(5).vertice(1).x = -0.613712103984579
        form.cara(5).vertice(1).y = -5.97480398489836E-17
        form.cara(5).vertice(1).z = 0.37
        form.cara(5).vertice(2).x = -0.664645871603934
        form.cara(5).vertice(2).y = 0.139939376421928
        form.cara(5).vertice(2).z = 0.37
        form.cara(5).vertice(3).x = -0.664645871603934
        form.cara(5).vertice(3).y = 0.139939376421928
        form.cara(5).vertice(3).z = -0.37
        form.cara(5).vertice(4).x = -0.613342850105084
        form.cara(5).vertice(4).y = -0.00101451669595812
        form.cara(5).vertice(4).z = -0.37
        form.cara(5).vertice(5).x = -0.613342850105084
        form.cara(5).vertice(5).y = -0.00101451669595812
        form.cara(5).vertice(5).z = 0.37
        form.cara(5).vertice(6).x = -0.613393615150681
        form.cara(5).vertice(6).y = -0.000875040879483813
        form.cara(5).vertice(6).z = 0.37
        ' Front face of the upper unit, running from the seam at (≈0, 0.000875) out to (-0.1936,
        ' 0.5327) over the full height.
        form.cara(6).numero_de_vertices = 4
        form.cara(6).vertice(1).x = -0.193583419222204
        form.cara(6).vertice(1).y = 0.532741064244308
        form.cara(6).vertice(1).z = -0.37
        form.cara(6).vertice(2).x = -0.193583419222204
        form.cara(6).vertice(2).y = 0.532741064244308
        form.cara(6).vertice(2).z = 0.37
        form.cara(6).vertice(3).x = -1.80998755983097E-08
        form.cara(6).vertice(3).y = 0.000875040879483979
        form.cara(6).vertice(3).z = 0.37
        form.cara(6).vertice(4).x = -1.80998755983097E-08
        form.cara(6).vertice(4).y = 0.000875040879483979
        form.cara(6).vertice(4).z = -0.37
        ' Outer slanted side of the upper unit, the mirror image of face 1.
        form.cara(7).numero_de_vertices = 4
        form.cara(7).vertice(1).x = -0.193583419222204
        form.cara(7).vertice(1).y = 0.532741064244308
        form.cara(7).vertice(1).z = 0.37
        form.cara(7).vertice(2).x = -0.193583419222204
        form.cara(7).vertice(2).y = 0.532741064244308
        form.cara(7).vertice(2).z = -0.37
        form.cara(7).vertice(3).x = -0.664645871603934
        form.cara(7).vertice(3).y = 0.139939376421928
        form.cara(7).vertice(3).z = -0.37
        form.cara(7).vertice(4).x = -0.664645871603934
        form.cara(7).vertice(4).y = 0.139939376421928
        form.cara(7).vertice(4).z = 0.37
        ' Bottom cap of the upper unit at z=-0.37, mirroring face 2 across the seam.
        form.cara(8).numero_de_vertices = 4
        form.cara(8).vertice(1).x = -0.664645871603934
        form.cara(8).vertice(1).y = 0.139939376421928
        form.cara(8).vertice(1).z = -0.37
        form.cara(8).vertice(2).x = -0.193583419222204
        form.cara(8).vertice(2).y = 0.532741064244308
        form.cara(8).vertice(2).z = -0.37
        form.cara(8).vertice(3).x = -1.80998755983097E-08
        form.cara(8).vertice(3).y = 0.000875040879483979
        form.cara(8).vertice(3).z = -0.37
        form.cara(8).vertice(4).x = -0.613342850105084
        form.cara(8).vertice(4).y = -0.00101451669595812
        form.cara(8).vertice(4).z = -0.37
        ' Front face of the lower unit, mirroring face 6.
        form.cara(9).numero_de_vertices = 4
        form.cara(9).vertice(1).x = -1.80998755983097E-08
        form.cara(9).vertice(1).y = -0.000875040879483813
        form.cara(9).vertice(1).z = 0.37
        form.cara(9).vertice(2).x = -0.193583419222204
        form.cara(9).vertice(2).y = -0.532741064244308
        form.cara(9).vertice(2).z = 0.37
        form.cara(9).vertice(3).x = -0.193583419222204
        form.cara(9).vertice(3).y = -0.532741064244308
        form.cara(9).vertice(3).z = -0.37
        form.cara(9).vertice(4).x = -1.80998755983097E-08
        form.cara(9).vertice(4).y = -0.000875040879483813
        form.cara(9).vertice(4).z = -0.37
        ' Ten-point top outline at z=0.37 for the upper unit, visiting the seam points near y=0
        ' before the outer corners (-0.1936, 0.5327) and (-0.6646, 0.1399).
        form.cara(10).numero_de_vertices = 10
        form.cara(10).vertice(1).x = -0.613342850105084
        form.cara(10).vertice(1).y = 0.00101451669595801
        form.cara(10).vertice(1).z = 0.37
        form.cara(10).vertice(2).x = -1.80998755983097E-08
        form.cara(10).vertice(2).y = -0.000875040879483813
        form.cara(10).vertice(2).z = 0.37
        form.cara(10).vertice(3).x = -0.568069557888744
        form.cara(10).vertice(3).y = -0.000875040879483813
        form.cara(10).vertice(3).z = 0.37
        form.cara(10).vertice(4).x = -0.613393615150681
        form.cara(10).vertice(4).y = -0.000875040879483813
        form.cara(10).vertice(4).z = 0.37
        form.cara(10).vertice(5).x = -0.613342850105084
        form.cara(10).vertice(5).y = -0.00101451669595812
        form.cara(10).vertice(5).z = 0.37
        form.cara(10).vertice(6).x = -0.568069557888744
        form.cara(10).vertice(6).y = -0.000875040879483813
        form.cara(10).vertice(6).z = 0.37
        form.cara(10).vertice(7).x = -1.80998755983097E-08
        form.cara(10).vertice(7).y = 0.000875040879483979
        form.cara(10).vertice(7).z = 0.37
        form.cara(10).vertice(8).x = -0.193583419222204
        form.cara(10).vertice(8).y = 0.532741064244308
        form.cara(10).vertice(8).z = 0.37
        form.cara(10).vertice(9).x = -0.664645871603934
        form.cara(10).vertice(9).y = 0.139939376421928
        form.cara(10).vertice(9).z = 0.37
        form.cara(10).vertice(10).x = -0.613712103984579
        form.cara(10).vertice(10).y = -5.97480398489836E-17
        form.cara(10).vertice(10).z = 0.37
        ' Seven-point top outline at z=0.37 for the lower unit, starting at the front seam point.
        form.cara(11).numero_de_vertices = 7
        form.cara(11).vertice(1).x = -1.80998755983097E-08
        form.cara(11).vertice(1).y = -0.000875040879483813
        form.cara(11).vertice(1).z = 0.37
        form.cara(11).vertice(2).x = -0.568069557888744
        form.cara(11).vertice(2).y = -0.000875040879483813
        form.cara(11).vertice(2).z = 0.37
        form.cara(11).vertice(3).x = -0.613342850105084
        form.cara(11).vertice(3).y = -0.00101451669595812
        form.cara(11).vertice(3).z = 0.37
        form.cara(11).vertice(4).x = -0.613393615150681
        form.cara(11).vertice(4).y = -0.000875040879483813
        form.cara(11).vertice(4).z = 0.37
        form.cara(11).vertice(5).x = -0.614030592818477
        form.cara(11).vertice(5).y = -0.000875040879483813
        form.cara(11).vertice(5).z = 0.37
        form.cara(11).vertice(6).x = -0.664645871603934
        form.cara(11).vertice(6).y = -0.139939376421928
        form.cara(11).vertice(6).z = 0.37
        form.cara(11).vertice(7).x = -0.193583419222204
        form.cara(11).vertice(7).y = -0.532741064244308
        form.cara(11).vertice(7).z = 0.37
        ' Uses the same seven points as face 11, started one point later so that the front seam
        ' point comes last.
        form.cara(12).numero_de_vertices = 7
        form.cara(12).vertice(1).x = -0.568069557888744
        form.cara(12).vertice(1).y = -0.000875040879483813
        form.cara(12).vertice(1).z = 0.37
        form.cara(12).vertice(2).x = -0.613342850105084
        form.cara(12).vertice(2).y = -0.00101451669595812
        form.cara(12).vertice(2).z = 0.37
        form.cara(12).vertice(3).x = -0.613393615150681
        form.cara(12).vertice(3).y = -0.000875040879483813
        form.cara(12).vertice(3).z = 0.37
        form.cara(12).vertice(4).x = -0.614030592818477
        form.cara(12).vertice(4).y = -0.000875040879483813
        form.cara(12).vertice(4).z = 0.37
        form.cara(12).vertice(5).x = -0.664645871603934
        form.cara(12).vertice(5).y = -0.139939376421928
        form.cara(12).vertice(5).z = 0.37
        form.cara(12).vertice(6).x = -0.193583419222204
        form.cara(12).vertice(6).y = -0.532741064244308
        form.cara(12).vertice(6).z = 0.37
        form.cara(12).vertice(7).x = -1.80998755983097E-08
        form.cara(12).vertice(7).y = -0.000875040879483813
        form.cara(12).vertice(7).z = 0.37
        ' Small triangle at z=0.37 spanning the three seam points near (-0.614, 0) where the back
        ' walls meet.
        form.cara(13).numero_de_vertices = 3
        form.cara(13).vertice(1).x = -0.614030592818477
        form.cara(13).vertice(1).y = -0.000875040879483813
        form.cara(13).vertice(1).z = 0.37
        form.cara(13).vertice(2).x = -0.613393615150681
        form.cara(13).vertice(2).y = -0.000875040879483813
        form.cara(13).vertice(2).z = 0.37
        form.cara(13).vertice(3).x = -0.613712103984579
        form.cara(13).vertice(3).y = -5.97480398489836E-17
        form.cara(13).vertice(3).z = 0.37


    End Sub

#End Region

End Class
