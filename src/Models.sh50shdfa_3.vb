' Adds one more speaker model to the shared speakerModel array and fills its wireframe shape with
' fixed coordinates. The routine first reserves the next slot by raising
' numero_de_modelos_speaker. It then builds a Model with its name and scalar properties and has
' lee_txt_y_cargalo_a_modelo_caja_numero read the embedded text resource into that same slot. Only
' after that load does it write the radiating point and 49 faces into the model's forma, so for
' every field set here the literal values win over anything the loader stored. The counter and the
' array are shared state that each call changes, and each call takes a new slot.
Imports System.Math

Imports OpenTK
Imports OpenTK.Input
Imports OpenTK.Graphics

Partial Public Class Models

    ''' <summary>
    ''' Takes no arguments and returns nothing; its whole effect is the new entry at
    ''' speakerModel(numero_de_modelos_speaker). Nothing here checks whether this model was already
    ''' registered, so two calls create two slots with identical content.
    ''' </summary>
    Private Shared Sub sh50shdfa_3()

        ' The counter is raised before it is used, so it always equals the index of the last
        ' filled slot; if it was 0 before the call, this model lands at index 1. speakerModel must
        ' already have room for that index.
        numero_de_modelos_speaker += 1 'el contador del array de modelos de speaker se implementa en Direct_Novo

        Dim model As Model 'modelo de caja o mic
        Dim w As Wireframe 'grupo de caras, identificadas por sus vértices, que dibujan una caja

        ' Captures the slot once, so every line below addresses the same entry even if the shared
        ' counter changes later.
        Dim j As Integer = numero_de_modelos_speaker

        ' Puts a new Model, named by this literal, into slot j; all setters, the loader and the
        ' geometry below act on this object.
        speakerModel(j) = New Model("SH50 DFA 3")
        speakerModel(j).setPesoKg(Constantes.factorLibrasKg * 0)
        speakerModel(j).setPowerRating(0)
        ' Stores j inside the model, so the model carries the same index it occupies in
        ' speakerModel.
        speakerModel(j).numeroDeListaEnDirect = j
        'data basada en freequency response plot de Summa, perteneciente al listado de Digital
        speakerModel(j).setMaxSpl(153)
        speakerModel(j).setTipoCluster(Model.CLUSTER_SHDFA3)

        Dim sr As System.IO.StringReader
        ' Wraps the text of My.Resources.sh50shdfa_3 in a StringReader, so the loader receives a
        ' TextReader over in-memory text rather than a file.
        sr = New System.IO.StringReader(My.Resources.sh50shdfa_3)
        ' The loader runs before the geometry block below, so any radiating point, face count or
        ' face vertex it sets that is also written here gets overwritten. Faces above 49, and
        ' vertex slots beyond each face's count, keep whatever the constructor or loader left in
        ' them.
        Models.lee_txt_y_cargalo_a_modelo_caja_numero(sr, j)
        ' The reader is closed only after the loader has returned, so the loader must have
        ' finished reading by then.
        sr.Close()

        model = speakerModel(j)
        ' forma must already hold an object here, because this method never creates one; the
        ' writes below reach the model only if w and forma are the same object.
        w = speakerModel(j).forma

        ' Places the radiating point on the x axis at x = -0.335 with y and z at zero. It is
        ' written after the load, so the resource data does not decide it.
        w.vertice_radiante.y = 0
        w.vertice_radiante.x = -0.335 'dpm
        w.vertice_radiante.z = 0

        ' The count must equal the highest face index written below. Faces are numbered from 1, so
        ' cara(0) is not written here. Changing this number without adding or removing faces makes
        ' it disagree with the data.
        w.numero_de_caras = 49

        ' Each face sets numero_de_vertices first and then vertices 1 up to that count. Of the 49
        ' faces, 43 have four points, faces 10 to 13 and 32 have three, and face 48 has five.
        ' Faces 1 to 13 all lie between z = -0.690 and -0.355. Face 1 joins (-0.7727, -0.1808) to
        ' (-0.6501, -0.0779) in x and y and is swept from z = -0.635 to -0.355.
        w.cara(1).numero_de_vertices = 4
        w.cara(1).vertice(1).x = -0.772699355142179
        w.cara(1).vertice(1).y = -0.180777259176367
        w.cara(1).vertice(1).z = -0.635249973773956
        w.cara(1).vertice(2).x = -0.650132244243142
        w.cara(1).vertice(2).y = -0.077931241626521
        w.cara(1).vertice(2).z = -0.635249973773956
        w.cara(1).vertice(3).x = -0.650132244243142
        w.cara(1).vertice(3).y = -0.077931241626521
        w.cara(1).vertice(3).z = -0.355199973773956
        w.cara(1).vertice(4).x = -0.772699355142179
        w.cara(1).vertice(4).y = -0.180777259176367
        w.cara(1).vertice(4).z = -0.355199973773956
        ' Face 2 starts with face 1's first two points in reverse order, so the two faces share
        ' the edge at z = -0.635. It then runs to (-0.6041, -0.8095) and (-0.0602, -0.3531) on the
        ' plane z = -0.690.
        w.cara(2).numero_de_vertices = 4
        w.cara(2).vertice(1).x = -0.650132244243142
        w.cara(2).vertice(1).y = -0.077931241626521
        w.cara(2).vertice(1).z = -0.635249973773956
        w.cara(2).vertice(2).x = -0.772699355142179
        w.cara(2).vertice(2).y = -0.180777259176367
        w.cara(2).vertice(2).z = -0.635249973773956
        w.cara(2).vertice(3).x = -0.604116887284839
        w.cara(2).vertice(3).y = -0.809510073280363
        w.cara(2).vertice(3).z = -0.690199973773956
        w.cara(2).vertice(4).x = -0.0602253326703653
        w.cara(2).vertice(4).y = -0.35313087040292
        w.cara(2).vertice(4).z = -0.690199973773956
        ' Face 3 lies in the plane x = -0.657: a rectangle 0.16 wide in y (from -0.08 to 0.08) and
        ' 0.28 deep in z (from -0.635 to -0.355).
        w.cara(3).numero_de_vertices = 4
        w.cara(3).vertice(1).x = -0.656999997502565
        w.cara(3).vertice(1).y = -0.08
        w.cara(3).vertice(1).z = -0.635249973773956
        w.cara(3).vertice(2).x = -0.656999997502565
        w.cara(3).vertice(2).y = 0.08
        w.cara(3).vertice(2).z = -0.635249973773956
        w.cara(3).vertice(3).x = -0.656999997502565
        w.cara(3).vertice(3).y = 0.08
        w.cara(3).vertice(3).z = -0.355199973773956
        w.cara(3).vertice(4).x = -0.656999997502565
        w.cara(3).vertice(4).y = -0.08
        w.cara(3).vertice(4).z = -0.355199973773956
        ' Face 4 widens from y = ±0.08 at x = -0.657 to y = ±0.355 at x = -0.067, so each side
        ' grows by 0.275 over 0.59 in x. Its narrow edge is shared with face 3 at z = -0.635.
        w.cara(4).numero_de_vertices = 4
        w.cara(4).vertice(1).x = -0.656999997502565
        w.cara(4).vertice(1).y = 0.08
        w.cara(4).vertice(1).z = -0.635249973773956
        w.cara(4).vertice(2).x = -0.656999997502565
        w.cara(4).vertice(2).y = -0.08
        w.cara(4).vertice(2).z = -0.635249973773956
        w.cara(4).vertice(3).x = -0.0669999975025653
        w.cara(4).vertice(3).y = -0.355
        w.cara(4).vertice(3).z = -0.690199973773956
        w.cara(4).vertice(4).x = -0.0669999975025653
        w.cara(4).vertice(4).y = 0.355
        w.cara(4).vertice(4).z = -0.690199973773956
        ' Face 5 is face 1 mirrored across y = 0, with the same x and z and y negated. Its points
        ' follow face 1's order 2-1-4-3, not 1-2-3-4, so copying a face by flipping signs does not
        ' reproduce this listing.
        w.cara(5).numero_de_vertices = 4
        w.cara(5).vertice(1).x = -0.650132244243142
        w.cara(5).vertice(1).y = 0.077931241626521
        w.cara(5).vertice(1).z = -0.635249973773956
        w.cara(5).vertice(2).x = -0.772699355142179
        w.cara(5).vertice(2).y = 0.180777259176367
        w.cara(5).vertice(2).z = -0.635249973773956
        w.cara(5).vertice(3).x = -0.772699355142179
        w.cara(5).vertice(3).y = 0.180777259176367
        w.cara(5).vertice(3).z = -0.355199973773956
        w.cara(5).vertice(4).x = -0.650132244243142
        w.cara(5).vertice(4).y = 0.077931241626521
        w.cara(5).vertice(4).z = -0.355199973773956
        ' Face 6 mirrors face 2 across y = 0. From here on, many faces with positive y have a
        ' partner with the same x and z and negated y.
        w.cara(6).numero_de_vertices = 4
        w.cara(6).vertice(1).x = -0.772699355142179
        w.cara(6).vertice(1).y = 0.180777259176367
        w.cara(6).vertice(1).z = -0.635249973773956
        w.cara(6).vertice(2).x = -0.650132244243142
        w.cara(6).vertice(2).y = 0.077931241626521
        w.cara(6).vertice(2).z = -0.635249973773956
        w.cara(6).vertice(3).x = -0.0602253326703653
        w.cara(6).vertice(3).y = 0.35313087040292
        w.cara(6).vertice(3).z = -0.690199973773956
        w.cara(6).vertice(4).x = -0.60411688728484
        w.cara(6).vertice(4).y = 0.809510073280363
        w.cara(6).vertice(4).z = -0.690199973773956
        ' Face 7 is a band between the edge from (-0.6041, 0.8095) to (-0.0602, 0.3531) and a
        ' parallel edge moved by (0.0257, 0.0306). That step has length sqrt(0.0257² + 0.0306²) =
        ' 0.04, the same 0.04 that separates x = -0.067 from x = -0.027 in face 8.
        w.cara(7).numero_de_vertices = 4
        w.cara(7).vertice(1).x = -0.578405382897378
        w.cara(7).vertice(1).y = 0.840151851005122
        w.cara(7).vertice(1).z = -0.355199973773956
        w.cara(7).vertice(2).x = -0.60411688728484
        w.cara(7).vertice(2).y = 0.809510073280363
        w.cara(7).vertice(2).z = -0.690199973773956
        w.cara(7).vertice(3).x = -0.0602253326703653
        w.cara(7).vertice(3).y = 0.35313087040292
        w.cara(7).vertice(3).z = -0.690199973773956
        w.cara(7).vertice(4).x = -0.0345138282829043
        w.cara(7).vertice(4).y = 0.383772648127679
        w.cara(7).vertice(4).z = -0.355199973773956
        ' Face 8 spans y from -0.355 to 0.355. It slopes from x = -0.067 at z = -0.690 to x =
        ' -0.027 at z = -0.355, a change of 0.04 in x over 0.335 in z.
        w.cara(8).numero_de_vertices = 4
        w.cara(8).vertice(1).x = -0.0269999975025653
        w.cara(8).vertice(1).y = 0.355
        w.cara(8).vertice(1).z = -0.355199973773956
        w.cara(8).vertice(2).x = -0.0669999975025653
        w.cara(8).vertice(2).y = 0.355
        w.cara(8).vertice(2).z = -0.690199973773956
        w.cara(8).vertice(3).x = -0.0669999975025653
        w.cara(8).vertice(3).y = -0.355
        w.cara(8).vertice(3).z = -0.690199973773956
        w.cara(8).vertice(4).x = -0.0269999975025653
        w.cara(8).vertice(4).y = -0.355
        w.cara(8).vertice(4).z = -0.355199973773956
        ' Face 9 is face 7 mirrored across y = 0, with its four points listed in reverse order.
        w.cara(9).numero_de_vertices = 4
        w.cara(9).vertice(1).x = -0.0345138282829043
        w.cara(9).vertice(1).y = -0.383772648127679
        w.cara(9).vertice(1).z = -0.355199973773956
        w.cara(9).vertice(2).x = -0.0602253326703653
        w.cara(9).vertice(2).y = -0.35313087040292
        w.cara(9).vertice(2).z = -0.690199973773956
        w.cara(9).vertice(3).x = -0.604116887284839
        w.cara(9).vertice(3).y = -0.809510073280363
        w.cara(9).vertice(3).z = -0.690199973773956
        w.cara(9).vertice(4).x = -0.578405382897378
        w.cara(9).vertice(4).y = -0.840151851005122
        w.cara(9).vertice(4).z = -0.355199973773956
        ' Faces 10 to 13 are triangles, so only vertices 1 to 3 are written and any fourth slot
        ' keeps its earlier value. Faces 10 and 11 share the diagonal from (-0.6041, -0.8095,
        ' -0.690) to (-0.7727, -0.1808, -0.355). Together they cover four corners, split along
        ' that diagonal: those two, (-0.5784, -0.8402, -0.355) and (-0.7727, -0.1808, -0.635).
        w.cara(10).numero_de_vertices = 3
        w.cara(10).vertice(1).x = -0.604116887284839
        w.cara(10).vertice(1).y = -0.809510073280363
        w.cara(10).vertice(1).z = -0.690199973773956
        w.cara(10).vertice(2).x = -0.772699355142179
        w.cara(10).vertice(2).y = -0.180777259176367
        w.cara(10).vertice(2).z = -0.355199973773956
        w.cara(10).vertice(3).x = -0.578405382897378
        w.cara(10).vertice(3).y = -0.840151851005122
        w.cara(10).vertice(3).z = -0.355199973773956
        w.cara(11).numero_de_vertices = 3
        w.cara(11).vertice(1).x = -0.772699355142179
        w.cara(11).vertice(1).y = -0.180777259176367
        w.cara(11).vertice(1).z = -0.355199973773956
        w.cara(11).vertice(2).x = -0.604116887284839
        w.cara(11).vertice(2).y = -0.809510073280363
        w.cara(11).vertice(2).z = -0.690199973773956
        w.cara(11).vertice(3).x = -0.772699355142179
        w.cara(11).vertice(3).y = -0.180777259176367
        w.cara(11).vertice(3).z = -0.635249973773956
        ' Faces 12 and 13 do the same on the positive-y side, sharing the diagonal from (-0.6041,
        ' 0.8095, -0.690) to (-0.7727, 0.1808, -0.355).
        w.cara(12).numero_de_vertices = 3
        w.cara(12).vertice(1).x = -0.772699355142179
        w.cara(12).vertice(1).y = 0.180777259176367
        w.cara(12).vertice(1).z = -0.355199973773956
        w.cara(12).vertice(2).x = -0.60411688728484
        w.cara(12).vertice(2).y = 0.809510073280363
        w.cara(12).vertice(2).z = -0.690199973773956
        w.cara(12).vertice(3).x = -0.578405382897378
        w.cara(12).vertice(3).y = 0.840151851005122
        w.cara(12).vertice(3).z = -0.355199973773956
        w.cara(13).numero_de_vertices = 3
        w.cara(13).vertice(1).x = -0.60411688728484
        w.cara(13).vertice(1).y = 0.809510073280363
        w.cara(13).vertice(1).z = -0.690199973773956
        w.cara(13).vertice(2).x = -0.772699355142179
        w.cara(13).vertice(2).y = 0.180777259176367
        w.cara(13).vertice(2).z = -0.355199973773956
        w.cara(13).vertice(3).x = -0.772699355142179
        w.cara(13).vertice(3).y = 0.180777259176367
        w.cara(13).vertice(3).z = -0.635249973773956
        ' Faces 14 to 49 stay within z = -0.35 to 0.35, while the nearest earlier face reaches z =
        ' -0.3552, so the two groups are about 0.0052 apart in z. Faces 14 to 17 are the four
        ' sides of a tapering shape: its small end sits at z = ±0.05 between (-0.6317, 0.3021) and
        ' (-0.5551, 0.2379), and its large end at z = ±0.35 between (-0.5894, 0.8193) and
        ' (-0.0531, 0.3694).
        w.cara(14).numero_de_vertices = 4
        w.cara(14).vertice(1).x = -0.631702216231247
        w.cara(14).vertice(1).y = 0.302139391213163
        w.cara(14).vertice(1).z = 0.05
        w.cara(14).vertice(2).x = -0.58935927522566
        w.cara(14).vertice(2).y = 0.8193188913357
        w.cara(14).vertice(2).z = 0.35
        w.cara(14).vertice(3).x = -0.58935927522566
        w.cara(14).vertice(3).y = 0.8193188913357
        w.cara(14).vertice(3).z = -0.35
        w.cara(14).vertice(4).x = -0.631702216231247
        w.cara(14).vertice(4).y = 0.302139391213163
        w.cara(14).vertice(4).z = -0.05
        ' The small-end edge is sqrt(0.0766² + 0.0643²) = 0.1 long and the large-end edge is
        ' sqrt(0.5363² + 0.4500²) = 0.7 long. These are the same 0.1 and 0.7 widths as the squares
        ' of faces 18 to 21, turned within the x-y plane.
        w.cara(15).numero_de_vertices = 4
        w.cara(15).vertice(1).x = -0.555097771919349
        w.cara(15).vertice(1).y = 0.237860630244509
        w.cara(15).vertice(1).z = 0.05
        w.cara(15).vertice(2).x = -0.0531281650423753
        w.cara(15).vertice(2).y = 0.369367564555122
        w.cara(15).vertice(2).z = 0.35
        w.cara(15).vertice(3).x = -0.58935927522566
        w.cara(15).vertice(3).y = 0.8193188913357
        w.cara(15).vertice(3).z = 0.35
        w.cara(15).vertice(4).x = -0.631702216231247
        w.cara(15).vertice(4).y = 0.302139391213163
        w.cara(15).vertice(4).z = 0.05
        ' Face 16 is the -z side of that shape, running from the small end at z = -0.05 to the
        ' large end at z = -0.35. Face 17 is the side along the edge from (-0.5551, 0.2379) to
        ' (-0.0531, 0.3694).
        w.cara(16).numero_de_vertices = 4
        w.cara(16).vertice(1).x = -0.0531281650423753
        w.cara(16).vertice(1).y = 0.369367564555122
        w.cara(16).vertice(1).z = -0.35
        w.cara(16).vertice(2).x = -0.555097771919349
        w.cara(16).vertice(2).y = 0.237860630244509
        w.cara(16).vertice(2).z = -0.05
        w.cara(16).vertice(3).x = -0.631702216231247
        w.cara(16).vertice(3).y = 0.302139391213163
        w.cara(16).vertice(3).z = -0.05
        w.cara(16).vertice(4).x = -0.58935927522566
        w.cara(16).vertice(4).y = 0.8193188913357
        w.cara(16).vertice(4).z = -0.35
        w.cara(17).numero_de_vertices = 4
        w.cara(17).vertice(1).x = -0.555097771919349
        w.cara(17).vertice(1).y = 0.237860630244509
        w.cara(17).vertice(1).z = -0.05
        w.cara(17).vertice(2).x = -0.0531281650423753
        w.cara(17).vertice(2).y = 0.369367564555122
        w.cara(17).vertice(2).z = -0.35
        w.cara(17).vertice(3).x = -0.0531281650423753
        w.cara(17).vertice(3).y = 0.369367564555122
        w.cara(17).vertice(3).z = 0.35
        w.cara(17).vertice(4).x = -0.555097771919349
        w.cara(17).vertice(4).y = 0.237860630244509
        w.cara(17).vertice(4).z = 0.05
        ' Faces 18 to 21 are the four sides of a shape tapering along x. A 0.1 by 0.1 square (y
        ' and z within ±0.05) at x = -0.4734 opens to a 0.7 by 0.7 square (y and z within ±0.35)
        ' at x = -0.05, over a length of 0.4234. Face 18 is the +z side, 19 the +y side, 20 the -z
        ' side and 21 the -y side.
        w.cara(18).numero_de_vertices = 4
        w.cara(18).vertice(1).x = -0.473399996757507
        w.cara(18).vertice(1).y = -0.05
        w.cara(18).vertice(1).z = 0.05
        w.cara(18).vertice(2).x = -0.0499999967575073
        w.cara(18).vertice(2).y = -0.35
        w.cara(18).vertice(2).z = 0.35
        w.cara(18).vertice(3).x = -0.0499999967575073
        w.cara(18).vertice(3).y = 0.35
        w.cara(18).vertice(3).z = 0.35
        w.cara(18).vertice(4).x = -0.473399996757507
        w.cara(18).vertice(4).y = 0.05
        w.cara(18).vertice(4).z = 0.05
        w.cara(19).numero_de_vertices = 4
        w.cara(19).vertice(1).x = -0.0499999967575073
        w.cara(19).vertice(1).y = 0.35
        w.cara(19).vertice(1).z = -0.35
        w.cara(19).vertice(2).x = -0.473399996757507
        w.cara(19).vertice(2).y = 0.05
        w.cara(19).vertice(2).z = -0.05
        w.cara(19).vertice(3).x = -0.473399996757507
        w.cara(19).vertice(3).y = 0.05
        w.cara(19).vertice(3).z = 0.05
        w.cara(19).vertice(4).x = -0.0499999967575073
        w.cara(19).vertice(4).y = 0.35
        w.cara(19).vertice(4).z = 0.35
        w.cara(20).numero_de_vertices = 4
        w.cara(20).vertice(1).x = -0.0499999967575073
        w.cara(20).vertice(1).y = -0.35
        w.cara(20).vertice(1).z = -0.35
        w.cara(20).vertice(2).x = -0.473399996757507
        w.cara(20).vertice(2).y = -0.05
        w.cara(20).vertice(2).z = -0.05
        w.cara(20).vertice(3).x = -0.473399996757507
        w.cara(20).vertice(3).y = 0.05
        w.cara(20).vertice(3).z = -0.05
        w.cara(20).vertice(4).x = -0.0499999967575073
        w.cara(20).vertice(4).y = 0.35
        w.cara(20).vertice(4).z = -0.35
        w.cara(21).numero_de_vertices = 4
        w.cara(21).vertice(1).x = -0.473399996757507
        w.cara(21).vertice(1).y = -0.05
        w.cara(21).vertice(1).z = -0.05
        w.cara(21).vertice(2).x = -0.0499999967575073
        w.cara(21).vertice(2).y = -0.35
        w.cara(21).vertice(2).z = -0.35
        w.cara(21).vertice(3).x = -0.0499999967575073
        w.cara(21).vertice(3).y = -0.35
        w.cara(21).vertice(3).z = 0.35
        w.cara(21).vertice(4).x = -0.473399996757507
        w.cara(21).vertice(4).y = -0.05
        w.cara(21).vertice(4).z = 0.05
        ' Faces 22 to 25 mirror faces 17, 15, 16 and 14 across y = 0, in that order, repeating the
        ' tapering shape on the negative-y side.
        w.cara(22).numero_de_vertices = 4
        w.cara(22).vertice(1).x = -0.555097771919349
        w.cara(22).vertice(1).y = -0.237860630244509
        w.cara(22).vertice(1).z = 0.05
        w.cara(22).vertice(2).x = -0.0531281650423753
        w.cara(22).vertice(2).y = -0.369367564555123
        w.cara(22).vertice(2).z = 0.35
        w.cara(22).vertice(3).x = -0.0531281650423753
        w.cara(22).vertice(3).y = -0.369367564555123
        w.cara(22).vertice(3).z = -0.35
        w.cara(22).vertice(4).x = -0.555097771919349
        w.cara(22).vertice(4).y = -0.237860630244509
        w.cara(22).vertice(4).z = -0.05
        w.cara(23).numero_de_vertices = 4
        w.cara(23).vertice(1).x = -0.631702216231247
        w.cara(23).vertice(1).y = -0.302139391213163
        w.cara(23).vertice(1).z = 0.05
        w.cara(23).vertice(2).x = -0.58935927522566
        w.cara(23).vertice(2).y = -0.8193188913357
        w.cara(23).vertice(2).z = 0.35
        w.cara(23).vertice(3).x = -0.0531281650423753
        w.cara(23).vertice(3).y = -0.369367564555123
        w.cara(23).vertice(3).z = 0.35
        w.cara(23).vertice(4).x = -0.555097771919349
        w.cara(23).vertice(4).y = -0.237860630244509
        w.cara(23).vertice(4).z = 0.05
        w.cara(24).numero_de_vertices = 4
        w.cara(24).vertice(1).x = -0.58935927522566
        w.cara(24).vertice(1).y = -0.8193188913357
        w.cara(24).vertice(1).z = -0.35
        w.cara(24).vertice(2).x = -0.631702216231247
        w.cara(24).vertice(2).y = -0.302139391213163
        w.cara(24).vertice(2).z = -0.05
        w.cara(24).vertice(3).x = -0.555097771919349
        w.cara(24).vertice(3).y = -0.237860630244509
        w.cara(24).vertice(3).z = -0.05
        w.cara(24).vertice(4).x = -0.0531281650423753
        w.cara(24).vertice(4).y = -0.369367564555123
        w.cara(24).vertice(4).z = -0.35
        w.cara(25).numero_de_vertices = 4
        w.cara(25).vertice(1).x = -0.631702216231247
        w.cara(25).vertice(1).y = -0.302139391213163
        w.cara(25).vertice(1).z = -0.05
        w.cara(25).vertice(2).x = -0.58935927522566
        w.cara(25).vertice(2).y = -0.8193188913357
        w.cara(25).vertice(2).z = -0.35
        w.cara(25).vertice(3).x = -0.58935927522566
        w.cara(25).vertice(3).y = -0.8193188913357
        w.cara(25).vertice(3).z = 0.35
        w.cara(25).vertice(4).x = -0.631702216231247
        w.cara(25).vertice(4).y = -0.302139391213163
        w.cara(25).vertice(4).z = 0.05
        ' Face 26 is a thin band along z from (-0.0531, -0.3694) to (-0.0210, -0.4077). That step
        ' (0.0321, -0.0383) has length sqrt(0.0321² + 0.0383²) = 0.05 and is at right angles to
        ' the large-end edge of faces 22 to 25. Faces 26, 27, 34 and 35 therefore wrap a slab 0.05
        ' thick along that edge.
        w.cara(26).numero_de_vertices = 4
        w.cara(26).vertice(1).x = -0.0531281650423753
        w.cara(26).vertice(1).y = -0.369367564555123
        w.cara(26).vertice(1).z = 0.35
        w.cara(26).vertice(2).x = -0.0209887845580483
        w.cara(26).vertice(2).y = -0.407669786711071
        w.cara(26).vertice(2).z = 0.35
        w.cara(26).vertice(3).x = -0.0209887845580483
        w.cara(26).vertice(3).y = -0.407669786711071
        w.cara(26).vertice(3).z = -0.35
        w.cara(26).vertice(4).x = -0.0531281650423753
        w.cara(26).vertice(4).y = -0.369367564555123
        w.cara(26).vertice(4).z = -0.35
        ' Face 27 is the z = 0.35 side of that slab. Face 34 is its z = -0.35 side, and face 35
        ' closes its far end at (-0.5894, -0.8193).
        w.cara(27).numero_de_vertices = 4
        w.cara(27).vertice(1).x = -0.0209887845580483
        w.cara(27).vertice(1).y = -0.407669786711071
        w.cara(27).vertice(1).z = 0.35
        w.cara(27).vertice(2).x = -0.0531281650423753
        w.cara(27).vertice(2).y = -0.369367564555123
        w.cara(27).vertice(2).z = 0.35
        w.cara(27).vertice(3).x = -0.58935927522566
        w.cara(27).vertice(3).y = -0.8193188913357
        w.cara(27).vertice(3).z = 0.35
        w.cara(27).vertice(4).x = -0.557219894741333
        w.cara(27).vertice(4).y = -0.857621113491649
        w.cara(27).vertice(4).z = 0.35
        ' Face 28 is a 0.05 by 0.7 strip in the plane z = 0.35. It runs in x from -0.05 to a value
        ' within 0.00000001 of zero and in y from -0.35 to 0.35, so it is as wide as the slab of
        ' faces 26 to 35 is thick.
        w.cara(28).numero_de_vertices = 4
        w.cara(28).vertice(1).x = -0.0499999967575073
        w.cara(28).vertice(1).y = -0.35
        w.cara(28).vertice(1).z = 0.35
        w.cara(28).vertice(2).x = 0.00000000324249266325793
        w.cara(28).vertice(2).y = -0.35
        w.cara(28).vertice(2).z = 0.35
        w.cara(28).vertice(3).x = 0.00000000324249266325793
        w.cara(28).vertice(3).y = 0.35
        w.cara(28).vertice(3).z = 0.35
        w.cara(28).vertice(4).x = -0.0499999967575073
        w.cara(28).vertice(4).y = 0.35
        w.cara(28).vertice(4).z = 0.35
        ' Face 29 lies in the plane y = -0.35, covering x from -0.05 to about 0 and z from -0.35
        ' to 0.35. Face 40 is its mirror at y = 0.35.
        w.cara(29).numero_de_vertices = 4
        w.cara(29).vertice(1).x = 0.00000000324249266325793
        w.cara(29).vertice(1).y = -0.35
        w.cara(29).vertice(1).z = 0.35
        w.cara(29).vertice(2).x = -0.0499999967575073
        w.cara(29).vertice(2).y = -0.35
        w.cara(29).vertice(2).z = 0.35
        w.cara(29).vertice(3).x = -0.0499999967575073
        w.cara(29).vertice(3).y = -0.35
        w.cara(29).vertice(3).z = -0.35
        w.cara(29).vertice(4).x = 0.00000000324249266325793
        w.cara(29).vertice(4).y = -0.35
        w.cara(29).vertice(4).z = -0.35
        ' Faces 30 and 45 have the same four corners, at z = 0.35 and z = -0.35 respectively:
        ' (-0.6495, -0.0865), (-0.7644, -0.1829), (-0.5894, -0.8193) and (-0.0531, -0.3694). Faces
        ' 31, 46 and 49 sweep three of those sides along z. The fourth side, from (-0.5894,
        ' -0.8193) to (-0.0531, -0.3694), is the edge shared with the slab of faces 26 to 35.
        w.cara(30).numero_de_vertices = 4
        w.cara(30).vertice(1).x = -0.649462952712018
        w.cara(30).vertice(1).y = -0.0865074913475341
        w.cara(30).vertice(1).z = 0.35
        w.cara(30).vertice(2).x = -0.764369619179864
        w.cara(30).vertice(2).y = -0.182925632800515
        w.cara(30).vertice(2).z = 0.35
        w.cara(30).vertice(3).x = -0.58935927522566
        w.cara(30).vertice(3).y = -0.8193188913357
        w.cara(30).vertice(3).z = 0.35
        w.cara(30).vertice(4).x = -0.0531281650423753
        w.cara(30).vertice(4).y = -0.369367564555123
        w.cara(30).vertice(4).z = 0.35
        ' Face 31 sweeps the short side from (-0.7644, -0.1829) to (-0.6495, -0.0865) from z =
        ' 0.35 to -0.35. That step (0.1149, 0.0964) has length sqrt(0.1149² + 0.0964²) = 0.15.
        w.cara(31).numero_de_vertices = 4
        w.cara(31).vertice(1).x = -0.764369619179864
        w.cara(31).vertice(1).y = -0.182925632800515
        w.cara(31).vertice(1).z = 0.35
        w.cara(31).vertice(2).x = -0.649462952712018
        w.cara(31).vertice(2).y = -0.0865074913475341
        w.cara(31).vertice(2).z = 0.35
        w.cara(31).vertice(3).x = -0.649462952712018
        w.cara(31).vertice(3).y = -0.0865074913475341
        w.cara(31).vertice(3).z = -0.35
        w.cara(31).vertice(4).x = -0.764369619179864
        w.cara(31).vertice(4).y = -0.182925632800515
        w.cara(31).vertice(4).z = -0.35
        ' The three points of face 32 lie in the plane z = 0.35 and nearly line up on x = -0.65.
        ' The middle point (-0.6495, -0.0752) is about 0.0005 off that line, so over the 0.15 base
        ' from y = 0.075 to -0.075 the area is about 0.5 × 0.15 × 0.0005 = 0.00004.
        w.cara(32).numero_de_vertices = 3
        w.cara(32).vertice(1).x = -0.649999996757507
        w.cara(32).vertice(1).y = 0.075
        w.cara(32).vertice(1).z = 0.35
        w.cara(32).vertice(2).x = -0.649500456050812
        w.cara(32).vertice(2).y = -0.0752289561572351
        w.cara(32).vertice(2).z = 0.35
        w.cara(32).vertice(3).x = -0.649999996757507
        w.cara(32).vertice(3).y = -0.075
        w.cara(32).vertice(3).z = 0.35
        ' Face 33 covers the z = 0.35 plane from x ≈ -0.65, where y spans about ±0.075, to x =
        ' -0.05, where y spans ±0.35. Its first two points are face 32's middle and first points,
        ' so the two faces share that edge.
        w.cara(33).numero_de_vertices = 4
        w.cara(33).vertice(1).x = -0.649500456050812
        w.cara(33).vertice(1).y = -0.0752289561572351
        w.cara(33).vertice(1).z = 0.35
        w.cara(33).vertice(2).x = -0.649999996757507
        w.cara(33).vertice(2).y = 0.075
        w.cara(33).vertice(2).z = 0.35
        w.cara(33).vertice(3).x = -0.0499999967575073
        w.cara(33).vertice(3).y = 0.35
        w.cara(33).vertice(3).z = 0.35
        w.cara(33).vertice(4).x = -0.0499999967575073
        w.cara(33).vertice(4).y = -0.35
        w.cara(33).vertice(4).z = 0.35
        w.cara(34).numero_de_vertices = 4
        w.cara(34).vertice(1).x = -0.557219894741333
        w.cara(34).vertice(1).y = -0.857621113491649
        w.cara(34).vertice(1).z = -0.35
        w.cara(34).vertice(2).x = -0.58935927522566
        w.cara(34).vertice(2).y = -0.8193188913357
        w.cara(34).vertice(2).z = -0.35
        w.cara(34).vertice(3).x = -0.0531281650423753
        w.cara(34).vertice(3).y = -0.369367564555123
        w.cara(34).vertice(3).z = -0.35
        w.cara(34).vertice(4).x = -0.0209887845580483
        w.cara(34).vertice(4).y = -0.407669786711071
        w.cara(34).vertice(4).z = -0.35
        w.cara(35).numero_de_vertices = 4
        w.cara(35).vertice(1).x = -0.58935927522566
        w.cara(35).vertice(1).y = -0.8193188913357
        w.cara(35).vertice(1).z = -0.35
        w.cara(35).vertice(2).x = -0.557219894741333
        w.cara(35).vertice(2).y = -0.857621113491649
        w.cara(35).vertice(2).z = -0.35
        w.cara(35).vertice(3).x = -0.557219894741333
        w.cara(35).vertice(3).y = -0.857621113491649
        w.cara(35).vertice(3).z = 0.35
        w.cara(35).vertice(4).x = -0.58935927522566
        w.cara(35).vertice(4).y = -0.8193188913357
        w.cara(35).vertice(4).z = 0.35
        ' Face 36 mirrors face 30 to positive y. Faces 37, 38, 39, 41 and 42 mirror faces 46, 35,
        ' 27, 26 and 34, building the same 0.05 slab on the positive-y side.
        w.cara(36).numero_de_vertices = 4
        w.cara(36).vertice(1).x = -0.764369619179864
        w.cara(36).vertice(1).y = 0.182925632800515
        w.cara(36).vertice(1).z = 0.35
        w.cara(36).vertice(2).x = -0.58935927522566
        w.cara(36).vertice(2).y = 0.8193188913357
        w.cara(36).vertice(2).z = 0.35
        w.cara(36).vertice(3).x = -0.0531281650423753
        w.cara(36).vertice(3).y = 0.369367564555122
        w.cara(36).vertice(3).z = 0.35
        w.cara(36).vertice(4).x = -0.649462952712017
        w.cara(36).vertice(4).y = 0.0865074913475341
        w.cara(36).vertice(4).z = 0.35
        w.cara(37).numero_de_vertices = 4
        w.cara(37).vertice(1).x = -0.58935927522566
        w.cara(37).vertice(1).y = 0.8193188913357
        w.cara(37).vertice(1).z = 0.35
        w.cara(37).vertice(2).x = -0.764369619179864
        w.cara(37).vertice(2).y = 0.182925632800515
        w.cara(37).vertice(2).z = 0.35
        w.cara(37).vertice(3).x = -0.764369619179864
        w.cara(37).vertice(3).y = 0.182925632800515
        w.cara(37).vertice(3).z = -0.35
        w.cara(37).vertice(4).x = -0.58935927522566
        w.cara(37).vertice(4).y = 0.8193188913357
        w.cara(37).vertice(4).z = -0.35
        w.cara(38).numero_de_vertices = 4
        w.cara(38).vertice(1).x = -0.557219894741333
        w.cara(38).vertice(1).y = 0.857621113491649
        w.cara(38).vertice(1).z = 0.35
        w.cara(38).vertice(2).x = -0.58935927522566
        w.cara(38).vertice(2).y = 0.8193188913357
        w.cara(38).vertice(2).z = 0.35
        w.cara(38).vertice(3).x = -0.58935927522566
        w.cara(38).vertice(3).y = 0.8193188913357
        w.cara(38).vertice(3).z = -0.35
        w.cara(38).vertice(4).x = -0.557219894741333
        w.cara(38).vertice(4).y = 0.857621113491649
        w.cara(38).vertice(4).z = -0.35
        w.cara(39).numero_de_vertices = 4
        w.cara(39).vertice(1).x = -0.58935927522566
        w.cara(39).vertice(1).y = 0.8193188913357
        w.cara(39).vertice(1).z = 0.35
        w.cara(39).vertice(2).x = -0.557219894741333
        w.cara(39).vertice(2).y = 0.857621113491649
        w.cara(39).vertice(2).z = 0.35
        w.cara(39).vertice(3).x = -0.0209887845580483
        w.cara(39).vertice(3).y = 0.407669786711072
        w.cara(39).vertice(3).z = 0.35
        w.cara(39).vertice(4).x = -0.0531281650423753
        w.cara(39).vertice(4).y = 0.369367564555122
        w.cara(39).vertice(4).z = 0.35
        ' Face 40 meets face 28 along the edge from (-0.05, 0.35, 0.35) to (about 0, 0.35, 0.35),
        ' listed in the opposite order.
        w.cara(40).numero_de_vertices = 4
        w.cara(40).vertice(1).x = -0.0499999967575073
        w.cara(40).vertice(1).y = 0.35
        w.cara(40).vertice(1).z = 0.35
        w.cara(40).vertice(2).x = 0.00000000324249266325793
        w.cara(40).vertice(2).y = 0.35
        w.cara(40).vertice(2).z = 0.35
        w.cara(40).vertice(3).x = 0.00000000324249266325793
        w.cara(40).vertice(3).y = 0.35
        w.cara(40).vertice(3).z = -0.35
        w.cara(40).vertice(4).x = -0.0499999967575073
        w.cara(40).vertice(4).y = 0.35
        w.cara(40).vertice(4).z = -0.35
        w.cara(41).numero_de_vertices = 4
        w.cara(41).vertice(1).x = -0.0531281650423753
        w.cara(41).vertice(1).y = 0.369367564555122
        w.cara(41).vertice(1).z = 0.35
        w.cara(41).vertice(2).x = -0.0209887845580483
        w.cara(41).vertice(2).y = 0.407669786711072
        w.cara(41).vertice(2).z = 0.35
        w.cara(41).vertice(3).x = -0.0209887845580483
        w.cara(41).vertice(3).y = 0.407669786711072
        w.cara(41).vertice(3).z = -0.35
        w.cara(41).vertice(4).x = -0.0531281650423753
        w.cara(41).vertice(4).y = 0.369367564555122
        w.cara(41).vertice(4).z = -0.35
        w.cara(42).numero_de_vertices = 4
        w.cara(42).vertice(1).x = -0.557219894741333
        w.cara(42).vertice(1).y = 0.857621113491649
        w.cara(42).vertice(1).z = -0.35
        w.cara(42).vertice(2).x = -0.58935927522566
        w.cara(42).vertice(2).y = 0.8193188913357
        w.cara(42).vertice(2).z = -0.35
        w.cara(42).vertice(3).x = -0.0531281650423753
        w.cara(42).vertice(3).y = 0.369367564555122
        w.cara(42).vertice(3).z = -0.35
        w.cara(42).vertice(4).x = -0.0209887845580483
        w.cara(42).vertice(4).y = 0.407669786711072
        w.cara(42).vertice(4).z = -0.35
        ' Face 43 is a rectangle in the plane x = -0.65, 0.15 wide in y and 0.7 deep in z. With
        ' faces 33, 47 and 48 it forms the sides of a prism whose cross-section narrows from y =
        ' ±0.35 at x = -0.05 to y = ±0.075 at x = -0.65.
        w.cara(43).numero_de_vertices = 4
        w.cara(43).vertice(1).x = -0.649999996757507
        w.cara(43).vertice(1).y = 0.075
        w.cara(43).vertice(1).z = 0.35
        w.cara(43).vertice(2).x = -0.649999996757507
        w.cara(43).vertice(2).y = -0.075
        w.cara(43).vertice(2).z = 0.35
        w.cara(43).vertice(3).x = -0.649999996757507
        w.cara(43).vertice(3).y = -0.075
        w.cara(43).vertice(3).z = -0.35
        w.cara(43).vertice(4).x = -0.649999996757507
        w.cara(43).vertice(4).y = 0.075
        w.cara(43).vertice(4).z = -0.35
        ' Face 44 mirrors face 31 across y = 0.
        w.cara(44).numero_de_vertices = 4
        w.cara(44).vertice(1).x = -0.764369619179864
        w.cara(44).vertice(1).y = 0.182925632800515
        w.cara(44).vertice(1).z = 0.35
        w.cara(44).vertice(2).x = -0.649462952712017
        w.cara(44).vertice(2).y = 0.0865074913475341
        w.cara(44).vertice(2).z = 0.35
        w.cara(44).vertice(3).x = -0.649462952712017
        w.cara(44).vertice(3).y = 0.0865074913475341
        w.cara(44).vertice(3).z = -0.35
        w.cara(44).vertice(4).x = -0.764369619179864
        w.cara(44).vertice(4).y = 0.182925632800515
        w.cara(44).vertice(4).z = -0.35
        ' Face 45 repeats face 30's corners at z = -0.35, listed in a different order.
        w.cara(45).numero_de_vertices = 4
        w.cara(45).vertice(1).x = -0.58935927522566
        w.cara(45).vertice(1).y = -0.8193188913357
        w.cara(45).vertice(1).z = -0.35
        w.cara(45).vertice(2).x = -0.764369619179864
        w.cara(45).vertice(2).y = -0.182925632800515
        w.cara(45).vertice(2).z = -0.35
        w.cara(45).vertice(3).x = -0.649462952712018
        w.cara(45).vertice(3).y = -0.0865074913475341
        w.cara(45).vertice(3).z = -0.35
        w.cara(45).vertice(4).x = -0.0531281650423753
        w.cara(45).vertice(4).y = -0.369367564555123
        w.cara(45).vertice(4).z = -0.35
        ' Face 46 sweeps the edge from (-0.7644, -0.1829) to (-0.5894, -0.8193) along z from -0.35
        ' to 0.35. That edge is sqrt(0.1750² + 0.6364²) = 0.66 long.
        w.cara(46).numero_de_vertices = 4
        w.cara(46).vertice(1).x = -0.764369619179864
        w.cara(46).vertice(1).y = -0.182925632800515
        w.cara(46).vertice(1).z = -0.35
        w.cara(46).vertice(2).x = -0.58935927522566
        w.cara(46).vertice(2).y = -0.8193188913357
        w.cara(46).vertice(2).z = -0.35
        w.cara(46).vertice(3).x = -0.58935927522566
        w.cara(46).vertice(3).y = -0.8193188913357
        w.cara(46).vertice(3).z = 0.35
        w.cara(46).vertice(4).x = -0.764369619179864
        w.cara(46).vertice(4).y = -0.182925632800515
        w.cara(46).vertice(4).z = 0.35
        ' Face 47 is the positive-y slanted side of the prism, running from (-0.05, 0.35) to
        ' (-0.65, 0.075) and swept along z.
        w.cara(47).numero_de_vertices = 4
        w.cara(47).vertice(1).x = -0.0499999967575073
        w.cara(47).vertice(1).y = 0.35
        w.cara(47).vertice(1).z = 0.35
        w.cara(47).vertice(2).x = -0.649999996757507
        w.cara(47).vertice(2).y = 0.075
        w.cara(47).vertice(2).z = 0.35
        w.cara(47).vertice(3).x = -0.649999996757507
        w.cara(47).vertice(3).y = 0.075
        w.cara(47).vertice(3).z = -0.35
        w.cara(47).vertice(4).x = -0.0499999967575073
        w.cara(47).vertice(4).y = 0.35
        w.cara(47).vertice(4).z = -0.35
        ' Face 48 is the only face with five points, so cara(48).vertice needs an upper bound of
        ' at least 5. Its extra point (-0.6495, -0.0752, 0.35) is the same point that faces 32 and
        ' 33 use, so this side shares that corner with them.
        w.cara(48).numero_de_vertices = 5
        w.cara(48).vertice(1).x = -0.649500456050812
        w.cara(48).vertice(1).y = -0.0752289561572351
        w.cara(48).vertice(1).z = 0.35
        w.cara(48).vertice(2).x = -0.0499999967575073
        w.cara(48).vertice(2).y = -0.35
        w.cara(48).vertice(2).z = 0.35
        w.cara(48).vertice(3).x = -0.0499999967575073
        w.cara(48).vertice(3).y = -0.35
        w.cara(48).vertice(3).z = -0.35
        w.cara(48).vertice(4).x = -0.649999996757507
        w.cara(48).vertice(4).y = -0.075
        w.cara(48).vertice(4).z = -0.35
        w.cara(48).vertice(5).x = -0.649999996757507
        w.cara(48).vertice(5).y = -0.075
        w.cara(48).vertice(5).z = 0.35
        ' Face 49 is the last face, matching the count of 49 set earlier. It sweeps the edge from
        ' (-0.6495, -0.0865) to (-0.0531, -0.3694) along z, between faces 30 and 45. Adding a face
        ' after it also means raising numero_de_caras to match.
        w.cara(49).numero_de_vertices = 4
        w.cara(49).vertice(1).x = -0.649462952712018
        w.cara(49).vertice(1).y = -0.0865074913475341
        w.cara(49).vertice(1).z = 0.35
        w.cara(49).vertice(2).x = -0.0531281650423753
        w.cara(49).vertice(2).y = -0.369367564555123
        w.cara(49).vertice(2).z = 0.35
        w.cara(49).vertice(3).x = -0.0531281650423753
        w.cara(49).vertice(3).y = -0.369367564555123
        w.cara(49).vertice(3).z = -0.35
        w.cara(49).vertice(4).x = -0.649462952712018
        w.cara(49).vertice(4).y = -0.0865074913475341
        w.cara(49).vertice(4).z = -0.35

    End Sub

End Class
