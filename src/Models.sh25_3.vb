Partial Public Class Models

#Region "nuevo"

    ''' <summary>
    ''' Appends the SH25 3 entry in the next free slot of speakerModel. Each call adds a further
    ''' entry; nothing here checks whether SH25 3 is already present. speakerModel must already be
    ''' dimensioned with room for the new index, or the assignment below fails.
    ''' </summary>
    Private Shared Sub sh25_3()

        ' The shared counter is raised before it is used, so after this line it names the slot
        ' being filled. With a count of 5 on entry, the new entry lands in slot 6, the counter
        ' stays at 6, and the next loader that follows this pattern writes slot 7.
        numero_de_modelos_speaker = numero_de_modelos_speaker + 1
        ' Every later step goes through this local l, so the slot stays fixed for the rest of the
        ' sub. Nothing below lowers the counter again, so if any later step throws, the count has
        ' already moved past a slot that may hold only part of the entry.
        Dim l As Integer = numero_de_modelos_speaker

        ' Assigning a New Model replaces whatever reference slot l held before, so every value set
        ' below starts from what the Model constructor gives. The name passed here is the base
        ' name set two lines down with " 3" after it.
        speakerModel(l) = New Model("SH25 3")

        ' The outline built below has three boxes side by side, and both this CLUSTER_3 type and
        ' the " 3" in the name are set by hand. Nothing links them, so a change to one of the
        ' three is not carried over to the others.
        speakerModel(l).setTipoCluster(Model.CLUSTER_3)
        ' This base name is the entry name without its " 3" suffix. Both are separate string
        ' literals, so renaming the model means editing both.
        speakerModel(l).nombreModeloBaseDeCluster = "SH25"
        ' The 176 is scaled by Constantes.factorLibrasKg before it is stored, so a change to that
        ' factor changes this weight too.
        speakerModel(l).setPesoKg(Constantes.factorLibrasKg * 176)
        ' The power rating and the maximum SPL two lines down are stored as written, with no
        ' conversion factor, unlike the weight above.
        speakerModel(l).setPowerRating(1000)
        ' Stores the slot index in the model itself. If entries are ever moved within
        ' speakerModel, this value has to follow.
        speakerModel(l).numeroDeListaEnDirect = l
        speakerModel(l).setMaxSpl(147.5)

        ' The acoustic data comes from the sh25_3 resource. The reader is closed only after
        ' lee_txt_y_cargalo_a_modelo_caja_numero returns, because that call reads from it for
        ' model l.
        Dim s As New System.IO.StringReader(My.Resources.sh25_3)
        ' Keep this call after the constructor line. It is handed only the index l, so slot l must
        ' already hold the new Model when it runs.
        lee_txt_y_cargalo_a_modelo_caja_numero(s, l)
        ' No Try or Using block surrounds the load. If it throws, this Close is skipped and the
        ' exception leaves the sub with the counter already raised.
        s.Close()

        ' Everything inside these two With blocks writes to speakerModel(l).forma. The code fills
        ' cara indices 1 to 39 and vertice indices 1 to 4, never index 0, so forma must already
        ' offer those indices when this runs.
        With speakerModel(l)
            With .forma
                ' This point is on the y = 0, z = 0 line that the outline is mirrored about, at x
                ' = -1, between the front plane and the rear rectangles.
                .vertice_radiante.y = 0
                ' Unlike the corner coordinates below, these three values are plain round numbers
                ' without the 1.19e-8 offset.
                .vertice_radiante.x = -1
                .vertice_radiante.z = 0
                ' 39 faces: 12 triangles (faces 1 to 12) and 27 quads (faces 13 to 39). When faces
                ' are added or removed, keep this count equal to the highest cara index filled
                ' below.
                .numero_de_caras = 39

                ' Faces 1, 2, 4 and 5 fan from one point to the back corners of the -y box. That
                ' point lies 1.02 behind the middle of that box's back face along the turned axis:
                ' (-0.2956, -0.7016) plus 1.02 × (-0.9063, 0.4226) gives (-1.2200, -0.2705). This
                ' matches the centre fan in faces 3, 6, 7 and 8, whose point at x = -1.16 is also
                ' 1.02 behind the centre back face at x = -0.14.
                .cara(1).numero_de_vertices = 3
                ' Face 1 joins the apex to the outer back edge of the -y box, which runs from z =
                ' -0.355 to z = +0.355 at (-0.4456, -1.0233). Faces 2, 4 and 5 close the same
                ' pyramid over the +z edge, the -z edge and the inner edge of that box's back
                ' face.
                .cara(1).vertice(1).x = -1.21996302821747
                .cara(1).vertice(1).y = -0.270475687514047
                .cara(1).vertice(1).z = 0

                ' (-0.4456, -1.0233) is the outer back corner of the -y box. With z = ±0.355 it
                ' appears in faces 1, 2, 4, 21, 23, 24, 25, 26 and 28, so moving it means changing
                ' the same literal in all nine.
                .cara(1).vertice(2).x = -0.445558568358038
                .cara(1).vertice(2).y = -1.02328557888757
                .cara(1).vertice(2).z = -0.355

                .cara(1).vertice(3).x = -0.445558568358038
                .cara(1).vertice(3).y = -1.02328557888757
                .cara(1).vertice(3).z = 0.355

                .cara(2).numero_de_vertices = 3
                ' (-0.1455, -0.3798) is the inner back corner of the -y box, used in faces 2, 4,
                ' 5, 20, 21, 23, 25, 27 and 28. It is not the centre box's back corner at (-0.14,
                ' -0.355). The two lie 0.0055 apart in x and 0.0248 in y, about 0.025 in all, so
                ' the side box and the centre box share no vertex.
                .cara(2).vertice(1).x = -0.145499602522142
                .cara(2).vertice(1).y = -0.37980705009155
                .cara(2).vertice(1).z = 0.355

                .cara(2).vertice(2).x = -1.21996302821747
                .cara(2).vertice(2).y = -0.270475687514047
                .cara(2).vertice(2).z = 0

                .cara(2).vertice(3).x = -0.445558568358038
                .cara(2).vertice(3).y = -1.02328557888757
                .cara(2).vertice(3).z = 0.355

                ' Faces 3, 6, 7 and 8 join the apex (-1.16, 0, 0) to the +z, +y, -z and -y edges
                ' of the centre box's back face at x = -0.14, in that order. Each edge spans 0.71
                ' between the ±0.355 corners.
                .cara(3).numero_de_vertices = 3
                ' The centre x values sit 1.19e-8 below their round figures: -1.16, -0.14 and
                ' -1.30, as well as the front plane at zero. All corners share this one offset.
                ' Every copy of a corner must use the identical literal, or faces that should meet
                ' will leave a gap.
                .cara(3).vertice(1).x = -1.16000001192093
                .cara(3).vertice(1).y = 0
                .cara(3).vertice(1).z = 0

                .cara(3).vertice(2).x = -0.140000011920929
                .cara(3).vertice(2).y = 0.355
                .cara(3).vertice(2).z = 0.355

                .cara(3).vertice(3).x = -0.140000011920929
                .cara(3).vertice(3).y = -0.355
                .cara(3).vertice(3).z = 0.355

                ' Face 4 closes the -y pyramid on the z = -0.355 edge, from the inner back corner
                ' to the outer back corner. Face 11 is its copy across y = 0.
                .cara(4).numero_de_vertices = 3
                .cara(4).vertice(1).x = -1.21996302821747
                .cara(4).vertice(1).y = -0.270475687514047
                .cara(4).vertice(1).z = 0

                .cara(4).vertice(2).x = -0.145499602522142
                .cara(4).vertice(2).y = -0.37980705009155
                .cara(4).vertice(2).z = -0.355

                .cara(4).vertice(3).x = -0.445558568358038
                .cara(4).vertice(3).y = -1.02328557888757
                .cara(4).vertice(3).z = -0.355

                ' Face 5 is the inner edge of the -y pyramid, between the two inner back corners
                ' at z = -0.355 and z = +0.355. It is the only face of that pyramid that touches
                ' no outer corner.
                .cara(5).numero_de_vertices = 3
                .cara(5).vertice(1).x = -0.145499602522142
                .cara(5).vertice(1).y = -0.37980705009155
                .cara(5).vertice(1).z = -0.355

                .cara(5).vertice(2).x = -1.21996302821747
                .cara(5).vertice(2).y = -0.270475687514047
                .cara(5).vertice(2).z = 0

                .cara(5).vertice(3).x = -0.145499602522142
                .cara(5).vertice(3).y = -0.37980705009155
                .cara(5).vertice(3).z = 0.355

                ' The apex keeps y = 0 and z = 0 exactly, so the centre pyramid is symmetric in
                ' both mirror planes of the outline. Only its x carries the small offset shared by
                ' the centre corners.
                .cara(6).numero_de_vertices = 3
                .cara(6).vertice(1).x = -1.16000001192093
                .cara(6).vertice(1).y = 0
                .cara(6).vertice(1).z = 0

                .cara(6).vertice(2).x = -0.140000011920929
                .cara(6).vertice(2).y = 0.355
                .cara(6).vertice(2).z = -0.355

                .cara(6).vertice(3).x = -0.140000011920929
                .cara(6).vertice(3).y = 0.355
                .cara(6).vertice(3).z = 0.355

                .cara(7).numero_de_vertices = 3
                .cara(7).vertice(1).x = -1.16000001192093
                .cara(7).vertice(1).y = 0
                .cara(7).vertice(1).z = 0

                .cara(7).vertice(2).x = -0.140000011920929
                .cara(7).vertice(2).y = -0.355
                .cara(7).vertice(2).z = -0.355

                .cara(7).vertice(3).x = -0.140000011920929
                .cara(7).vertice(3).y = 0.355
                .cara(7).vertice(3).z = -0.355

                ' Face 8 is face 6 mirrored in y = 0. Its first vertex is a back corner rather
                ' than the apex, but its cyclic order runs the opposite way round to face 6, which
                ' is the order a mirror image gives.
                .cara(8).numero_de_vertices = 3
                .cara(8).vertice(1).x = -0.140000011920929
                .cara(8).vertice(1).y = -0.355
                .cara(8).vertice(1).z = -0.355

                .cara(8).vertice(2).x = -1.16000001192093
                .cara(8).vertice(2).y = 0
                .cara(8).vertice(2).z = 0

                .cara(8).vertice(3).x = -0.140000011920929
                .cara(8).vertice(3).y = -0.355
                .cara(8).vertice(3).z = 0.355

                ' Faces 9 to 12 repeat faces 1, 2, 4 and 5 with y negated. The whole outline is
                ' mirrored in y = 0 and in z = 0, so a corner moved on one side needs the matching
                ' change on the other.
                .cara(9).numero_de_vertices = 3
                ' Face 9 mirrors face 2, 10 mirrors 5, 11 mirrors 4 and 12 mirrors 1. In each pair
                ' the vertices run the opposite way round as well as having their y signs flipped.
                ' The same reversal holds for every mirrored pair in the outline, for example 13
                ' with 24, 14 with 21, 15 with 23 and 17 with 22.
                .cara(9).vertice(1).x = -1.21996302821747
                .cara(9).vertice(1).y = 0.270475687514047
                .cara(9).vertice(1).z = 0

                .cara(9).vertice(2).x = -0.145499602522142
                .cara(9).vertice(2).y = 0.37980705009155
                .cara(9).vertice(2).z = 0.355

                .cara(9).vertice(3).x = -0.445558568358038
                .cara(9).vertice(3).y = 1.02328557888757
                .cara(9).vertice(3).z = 0.355

                .cara(10).numero_de_vertices = 3
                ' Face 10 is the inner edge of the +y pyramid, between the two inner back corners
                ' at (-0.1455, 0.3798) and z = ±0.355.
                .cara(10).vertice(1).x = -1.21996302821747
                .cara(10).vertice(1).y = 0.270475687514047
                .cara(10).vertice(1).z = 0

                .cara(10).vertice(2).x = -0.145499602522142
                .cara(10).vertice(2).y = 0.37980705009155
                .cara(10).vertice(2).z = -0.355

                .cara(10).vertice(3).x = -0.145499602522142
                .cara(10).vertice(3).y = 0.37980705009155
                .cara(10).vertice(3).z = 0.355

                ' Face 11 covers the z = -0.355 edge of the +y pyramid, and face 12 its outer edge
                ' at (-0.4456, 1.0233). Together with faces 9 and 10 they close the pyramid over
                ' the back face of the +y box.
                .cara(11).numero_de_vertices = 3
                .cara(11).vertice(1).x = -1.21996302821747
                .cara(11).vertice(1).y = 0.270475687514047
                .cara(11).vertice(1).z = 0

                .cara(11).vertice(2).x = -0.445558568358038
                .cara(11).vertice(2).y = 1.02328557888757
                .cara(11).vertice(2).z = -0.355

                .cara(11).vertice(3).x = -0.145499602522142
                .cara(11).vertice(3).y = 0.37980705009155
                .cara(11).vertice(3).z = -0.355

                .cara(12).numero_de_vertices = 3
                .cara(12).vertice(1).x = -0.445558568358038
                .cara(12).vertice(1).y = 1.02328557888757
                .cara(12).vertice(1).z = -0.355

                .cara(12).vertice(2).x = -1.21996302821747
                .cara(12).vertice(2).y = 0.270475687514047
                .cara(12).vertice(2).z = 0

                .cara(12).vertice(3).x = -0.445558568358038
                .cara(12).vertice(3).y = 1.02328557888757
                .cara(12).vertice(3).z = 0.355

                ' Faces 13 to 24 are the three 0.71 × 0.14 × 0.71 boxes. The two outer boxes are
                ' the centre box turned 25 degrees about the z axis. The front edge of the -y box
                ' runs from (-0.0186, -0.4390) to (-0.3187, -1.0825), a step of 0.300 in x and
                ' 0.6435 in y, which is 0.71 × sin 25° and 0.71 × cos 25°. Its depth edge steps
                ' 0.1269 and 0.0592, which is 0.14 × cos 25° and 0.14 × sin 25°.
                .cara(13).numero_de_vertices = 4
                ' Face 13 is the outer end of the +y box. It is the 0.14 deep strip from the outer
                ' back corner to the outer front corner at (-0.3187, 1.0825), spanning z = ±0.355.
                ' The step between them is 0.1269 in x and 0.0592 in y, which gives a length of
                ' 0.14.
                .cara(13).vertice(1).x = -0.445558568358038
                .cara(13).vertice(1).y = 1.02328557888757
                .cara(13).vertice(1).z = 0.355

                .cara(13).vertice(2).x = -0.318675478172907
                .cara(13).vertice(2).y = 1.08245213553127
                .cara(13).vertice(2).z = 0.355

                .cara(13).vertice(3).x = -0.318675478172907
                .cara(13).vertice(3).y = 1.08245213553127
                .cara(13).vertice(3).z = -0.355

                .cara(13).vertice(4).x = -0.445558568358038
                .cara(13).vertice(4).y = 1.02328557888757
                .cara(13).vertice(4).z = -0.355

                .cara(14).numero_de_vertices = 4
                ' Faces 14 and 15 are the +z and -z faces of the +y box. Each is a 0.71 by 0.14
                ' rectangle lying flat in its z plane, turned 25 degrees, with the same four x, y
                ' corners listed in opposite order.
                .cara(14).vertice(1).x = -0.318675478172907
                .cara(14).vertice(1).y = 1.08245213553127
                .cara(14).vertice(1).z = 0.355

                .cara(14).vertice(2).x = -0.445558568358038
                .cara(14).vertice(2).y = 1.02328557888757
                .cara(14).vertice(2).z = 0.355

                .cara(14).vertice(3).x = -0.145499602522142
                .cara(14).vertice(3).y = 0.37980705009155
                .cara(14).vertice(3).z = 0.355

                .cara(14).vertice(4).x = -0.018616512337011
                .cara(14).vertice(4).y = 0.438973606735248
                .cara(14).vertice(4).z = 0.355

                .cara(15).numero_de_vertices = 4
                .cara(15).vertice(1).x = -0.445558568358038
                .cara(15).vertice(1).y = 1.02328557888757
                .cara(15).vertice(1).z = -0.355

                .cara(15).vertice(2).x = -0.318675478172907
                .cara(15).vertice(2).y = 1.08245213553127
                .cara(15).vertice(2).z = -0.355

                ' The inner front corner of the +y box lies at x = -0.0186, just behind the centre
                ' front plane near x = 0. The outer front corner sits back at x = -0.3187, so the
                ' side boxes' fronts fall away by 0.300 across their width.
                .cara(15).vertice(3).x = -0.018616512337011
                .cara(15).vertice(3).y = 0.438973606735248
                .cara(15).vertice(3).z = -0.355

                .cara(15).vertice(4).x = -0.145499602522142
                .cara(15).vertice(4).y = 0.37980705009155
                .cara(15).vertice(4).z = -0.355

                ' Faces 16, 17, 19 and 22 are the bottom, +y side, top and -y side of the centre
                ' box, between x = -0.14 and the front plane.
                .cara(16).numero_de_vertices = 4
                ' This x is the front plane of the centre box, the largest x in the outline. Faces
                ' 16, 17, 19 and 22 all reach it with the same literal.
                .cara(16).vertice(1).x = -0.0000000119209289106692
                .cara(16).vertice(1).y = 0.355
                .cara(16).vertice(1).z = -0.355

                .cara(16).vertice(2).x = -0.140000011920929
                .cara(16).vertice(2).y = 0.355
                .cara(16).vertice(2).z = -0.355

                .cara(16).vertice(3).x = -0.140000011920929
                .cara(16).vertice(3).y = -0.355
                .cara(16).vertice(3).z = -0.355

                .cara(16).vertice(4).x = -0.0000000119209289106692
                .cara(16).vertice(4).y = -0.355
                .cara(16).vertice(4).z = -0.355

                .cara(17).numero_de_vertices = 4
                ' Faces 17 and 22 are the ±y sides of the centre box at y = ±0.355. They list the
                ' same four x, z pairs, and face 22 runs them in exactly the reverse sequence.
                .cara(17).vertice(1).x = -0.140000011920929
                .cara(17).vertice(1).y = 0.355
                .cara(17).vertice(1).z = -0.355

                .cara(17).vertice(2).x = -0.0000000119209289106692
                .cara(17).vertice(2).y = 0.355
                .cara(17).vertice(2).z = -0.355

                .cara(17).vertice(3).x = -0.0000000119209289106692
                .cara(17).vertice(3).y = 0.355
                .cara(17).vertice(3).z = 0.355

                .cara(17).vertice(4).x = -0.140000011920929
                .cara(17).vertice(4).y = 0.355
                .cara(17).vertice(4).z = 0.355

                .cara(18).numero_de_vertices = 4
                ' Face 18 is the inner side of the +y box, the strip between its inner front
                ' corner and its inner back corner at z = ±0.355. Face 20 is its copy across y =
                ' 0.
                .cara(18).vertice(1).x = -0.018616512337011
                .cara(18).vertice(1).y = 0.438973606735248
                .cara(18).vertice(1).z = 0.355

                .cara(18).vertice(2).x = -0.145499602522142
                .cara(18).vertice(2).y = 0.37980705009155
                .cara(18).vertice(2).z = 0.355

                .cara(18).vertice(3).x = -0.145499602522142
                .cara(18).vertice(3).y = 0.37980705009155
                .cara(18).vertice(3).z = -0.355

                .cara(18).vertice(4).x = -0.018616512337011
                .cara(18).vertice(4).y = 0.438973606735248
                .cara(18).vertice(4).z = -0.355

                .cara(19).numero_de_vertices = 4
                ' Faces 16 and 19 lie at z = -0.355 and z = +0.355 and list the same x, y pairs in
                ' opposite cyclic order. Mirroring in z reverses the order here just as mirroring
                ' in y does elsewhere.
                .cara(19).vertice(1).x = -0.140000011920929
                .cara(19).vertice(1).y = 0.355
                .cara(19).vertice(1).z = 0.355

                .cara(19).vertice(2).x = -0.0000000119209289106692
                .cara(19).vertice(2).y = 0.355
                .cara(19).vertice(2).z = 0.355

                .cara(19).vertice(3).x = -0.0000000119209289106692
                .cara(19).vertice(3).y = -0.355
                .cara(19).vertice(3).z = 0.355

                .cara(19).vertice(4).x = -0.140000011920929
                .cara(19).vertice(4).y = -0.355
                .cara(19).vertice(4).z = 0.355

                ' Faces 20, 21, 23 and 24 are the inner side, top, bottom and outer side of the -y
                ' box. Faces 13, 14, 15 and 18 are the same four for the +y box.
                .cara(20).numero_de_vertices = 4
                ' Face 20 starts at the inner back corner where face 18 starts at the inner front
                ' corner. Read round the loop, its sequence is the reverse of face 18.
                .cara(20).vertice(1).x = -0.145499602522142
                .cara(20).vertice(1).y = -0.37980705009155
                .cara(20).vertice(1).z = 0.355

                .cara(20).vertice(2).x = -0.018616512337011
                .cara(20).vertice(2).y = -0.438973606735248
                .cara(20).vertice(2).z = 0.355

                .cara(20).vertice(3).x = -0.018616512337011
                .cara(20).vertice(3).y = -0.438973606735248
                .cara(20).vertice(3).z = -0.355

                .cara(20).vertice(4).x = -0.145499602522142
                .cara(20).vertice(4).y = -0.37980705009155
                .cara(20).vertice(4).z = -0.355

                .cara(21).numero_de_vertices = 4
                ' Face 21, the +z face of the -y box, lists the inner front, inner back, outer
                ' back and outer front corners. That is the reverse of face 14's sequence on the
                ' +y side.
                .cara(21).vertice(1).x = -0.018616512337011
                .cara(21).vertice(1).y = -0.438973606735248
                .cara(21).vertice(1).z = 0.355

                .cara(21).vertice(2).x = -0.145499602522142
                .cara(21).vertice(2).y = -0.37980705009155
                .cara(21).vertice(2).z = 0.355

                .cara(21).vertice(3).x = -0.445558568358038
                .cara(21).vertice(3).y = -1.02328557888757
                .cara(21).vertice(3).z = 0.355

                .cara(21).vertice(4).x = -0.318675478172907
                .cara(21).vertice(4).y = -1.08245213553127
                .cara(21).vertice(4).z = 0.355

                .cara(22).numero_de_vertices = 4
                .cara(22).vertice(1).x = -0.140000011920929
                .cara(22).vertice(1).y = -0.355
                .cara(22).vertice(1).z = 0.355

                .cara(22).vertice(2).x = -0.0000000119209289106692
                .cara(22).vertice(2).y = -0.355
                .cara(22).vertice(2).z = 0.355

                .cara(22).vertice(3).x = -0.0000000119209289106692
                .cara(22).vertice(3).y = -0.355
                .cara(22).vertice(3).z = -0.355

                .cara(22).vertice(4).x = -0.140000011920929
                .cara(22).vertice(4).y = -0.355
                .cara(22).vertice(4).z = -0.355

                .cara(23).numero_de_vertices = 4
                .cara(23).vertice(1).x = -0.145499602522142
                .cara(23).vertice(1).y = -0.37980705009155
                .cara(23).vertice(1).z = -0.355

                .cara(23).vertice(2).x = -0.018616512337011
                .cara(23).vertice(2).y = -0.438973606735248
                .cara(23).vertice(2).z = -0.355

                .cara(23).vertice(3).x = -0.318675478172907
                .cara(23).vertice(3).y = -1.08245213553127
                .cara(23).vertice(3).z = -0.355

                .cara(23).vertice(4).x = -0.445558568358038
                .cara(23).vertice(4).y = -1.02328557888757
                .cara(23).vertice(4).z = -0.355

                .cara(24).numero_de_vertices = 4
                .cara(24).vertice(1).x = -0.318675478172907
                .cara(24).vertice(1).y = -1.08245213553127
                .cara(24).vertice(1).z = 0.355

                .cara(24).vertice(2).x = -0.445558568358038
                .cara(24).vertice(2).y = -1.02328557888757
                .cara(24).vertice(2).z = 0.355

                .cara(24).vertice(3).x = -0.445558568358038
                .cara(24).vertice(3).y = -1.02328557888757
                .cara(24).vertice(3).z = -0.355

                .cara(24).vertice(4).x = -0.318675478172907
                .cara(24).vertice(4).y = -1.08245213553127
                .cara(24).vertice(4).z = -0.355

                ' Faces 25 to 28 and 35 join the back of the -y box to a 0.21 × 0.21 rectangle.
                ' That rectangle sits 1.16 behind the box along the turned axis, centred near
                ' (-1.3469, -0.2113). This is the same 1.16 that puts the centre rectangle at x =
                ' -1.30, so the three rear sections stay the same shape.
                .cara(25).numero_de_vertices = 4
                ' Face 25 runs from the -y box's back edge at z = -0.355 to the rear rectangle's
                ' edge at z = -0.105. Over the 1.16 run, the half height closes in by 0.25, as it
                ' does in the centre taper.
                .cara(25).vertice(1).x = -0.445558568358038
                .cara(25).vertice(1).y = -1.02328557888757
                .cara(25).vertice(1).z = -0.355

                ' The rear rectangle's outer and inner corners are (-1.3912, -0.3065) and
                ' (-1.3025, -0.1161), each at z = ±0.105. They are 0.0888 apart in x and 0.1903 in
                ' y, which gives a width of 0.21, the same as the ±0.105 square behind the centre
                ' box.
                .cara(25).vertice(2).x = -1.39122103588538
                .cara(25).vertice(2).y = -0.306471448509198
                .cara(25).vertice(2).z = -0.105

                .cara(25).vertice(3).x = -1.30247120091983
                .cara(25).vertice(3).y = -0.116146813231501
                .cara(25).vertice(3).z = -0.105

                .cara(25).vertice(4).x = -0.145499602522142
                .cara(25).vertice(4).y = -0.37980705009155
                .cara(25).vertice(4).z = -0.355

                .cara(26).numero_de_vertices = 4
                ' Face 26 is the outer side of the -y rear section, from the box's outer back
                ' corner down to the outer rear corner (-1.3912, -0.3065). It narrows from ±0.355
                ' to ±0.105 in z.
                .cara(26).vertice(1).x = -1.39122103588538
                .cara(26).vertice(1).y = -0.306471448509198
                .cara(26).vertice(1).z = -0.105

                .cara(26).vertice(2).x = -0.445558568358038
                .cara(26).vertice(2).y = -1.02328557888757
                .cara(26).vertice(2).z = -0.355

                .cara(26).vertice(3).x = -0.445558568358038
                .cara(26).vertice(3).y = -1.02328557888757
                .cara(26).vertice(3).z = 0.355

                .cara(26).vertice(4).x = -1.39122103588538
                .cara(26).vertice(4).y = -0.306471448509198
                .cara(26).vertice(4).z = 0.105

                .cara(27).numero_de_vertices = 4
                ' Face 27 is the inner side of the -y rear section, from the inner back corner
                ' (-0.1455, -0.3798) to the inner rear corner (-1.3025, -0.1161).
                .cara(27).vertice(1).x = -1.30247120091983
                .cara(27).vertice(1).y = -0.116146813231501
                .cara(27).vertice(1).z = 0.105

                .cara(27).vertice(2).x = -0.145499602522142
                .cara(27).vertice(2).y = -0.37980705009155
                .cara(27).vertice(2).z = 0.355

                .cara(27).vertice(3).x = -0.145499602522142
                .cara(27).vertice(3).y = -0.37980705009155
                .cara(27).vertice(3).z = -0.355

                .cara(27).vertice(4).x = -1.30247120091983
                .cara(27).vertice(4).y = -0.116146813231501
                .cara(27).vertice(4).z = -0.105

                .cara(28).numero_de_vertices = 4
                ' Face 28 is the +z face of the -y rear section. Face 31 is its copy across y = 0,
                ' with the vertex sequence reversed.
                .cara(28).vertice(1).x = -0.145499602522142
                .cara(28).vertice(1).y = -0.37980705009155
                .cara(28).vertice(1).z = 0.355

                .cara(28).vertice(2).x = -1.30247120091983
                .cara(28).vertice(2).y = -0.116146813231501
                .cara(28).vertice(2).z = 0.105

                .cara(28).vertice(3).x = -1.39122103588538
                .cara(28).vertice(3).y = -0.306471448509198
                .cara(28).vertice(3).z = 0.105

                .cara(28).vertice(4).x = -0.445558568358038
                .cara(28).vertice(4).y = -1.02328557888757
                .cara(28).vertice(4).z = 0.355

                ' Faces 29, 30, 33, 34 and 38 taper the centre box from its ±0.355 back corners at
                ' x = -0.14 down to a ±0.105 square at x = -1.30. Face 34 is that flat back
                ' square.
                .cara(29).numero_de_vertices = 4
                ' Over the 1.16 run from x = -0.14 to x = -1.30, each half width shrinks from
                ' 0.355 to 0.105. The sides therefore close in by 0.25, about 0.2155 per unit of
                ' x.
                .cara(29).vertice(1).x = -0.140000011920929
                .cara(29).vertice(1).y = -0.355
                .cara(29).vertice(1).z = 0.355

                .cara(29).vertice(2).x = -1.30000001192093
                .cara(29).vertice(2).y = -0.105
                .cara(29).vertice(2).z = 0.105

                .cara(29).vertice(3).x = -1.30000001192093
                .cara(29).vertice(3).y = 0.105
                .cara(29).vertice(3).z = 0.105

                .cara(29).vertice(4).x = -0.140000011920929
                .cara(29).vertice(4).y = 0.355
                .cara(29).vertice(4).z = 0.355

                .cara(30).numero_de_vertices = 4
                ' Face 30 is the -y side of the centre taper, between the y = -0.355 back edge and
                ' the y = -0.105 edge of the rear square.
                .cara(30).vertice(1).x = -1.30000001192093
                .cara(30).vertice(1).y = -0.105
                .cara(30).vertice(1).z = 0.105

                .cara(30).vertice(2).x = -0.140000011920929
                .cara(30).vertice(2).y = -0.355
                .cara(30).vertice(2).z = 0.355

                .cara(30).vertice(3).x = -0.140000011920929
                .cara(30).vertice(3).y = -0.355
                .cara(30).vertice(3).z = -0.355

                .cara(30).vertice(4).x = -1.30000001192093
                .cara(30).vertice(4).y = -0.105
                .cara(30).vertice(4).z = -0.105

                ' Faces 31, 32, 36, 37 and 39 are the +y copy of the rear section in faces 25 to
                ' 28 and 35, with y negated. Face 37 is the flat back of this section.
                .cara(31).numero_de_vertices = 4
                .cara(31).vertice(1).x = -1.30247120091983
                .cara(31).vertice(1).y = 0.116146813231501
                .cara(31).vertice(1).z = 0.105

                .cara(31).vertice(2).x = -0.145499602522142
                .cara(31).vertice(2).y = 0.37980705009155
                .cara(31).vertice(2).z = 0.355

                .cara(31).vertice(3).x = -0.445558568358038
                .cara(31).vertice(3).y = 1.02328557888757
                .cara(31).vertice(3).z = 0.355

                .cara(31).vertice(4).x = -1.39122103588538
                .cara(31).vertice(4).y = 0.306471448509198
                .cara(31).vertice(4).z = 0.105

                .cara(32).numero_de_vertices = 4
                ' Face 32 is the inner side of the +y rear section, running from (-0.1455, 0.3798)
                ' to (-1.3025, 0.1161) at z = ±0.355 and ±0.105.
                .cara(32).vertice(1).x = -0.145499602522142
                .cara(32).vertice(1).y = 0.37980705009155
                .cara(32).vertice(1).z = 0.355

                .cara(32).vertice(2).x = -1.30247120091983
                .cara(32).vertice(2).y = 0.116146813231501
                .cara(32).vertice(2).z = 0.105

                .cara(32).vertice(3).x = -1.30247120091983
                .cara(32).vertice(3).y = 0.116146813231501
                .cara(32).vertice(3).z = -0.105

                .cara(32).vertice(4).x = -0.145499602522142
                .cara(32).vertice(4).y = 0.37980705009155
                .cara(32).vertice(4).z = -0.355

                .cara(33).numero_de_vertices = 4
                ' Face 33 is the +y side of the centre taper, the copy of face 30 across y = 0.
                .cara(33).vertice(1).x = -1.30000001192093
                .cara(33).vertice(1).y = 0.105
                .cara(33).vertice(1).z = 0.105

                .cara(33).vertice(2).x = -1.30000001192093
                .cara(33).vertice(2).y = 0.105
                .cara(33).vertice(2).z = -0.105

                .cara(33).vertice(3).x = -0.140000011920929
                .cara(33).vertice(3).y = 0.355
                .cara(33).vertice(3).z = -0.355

                .cara(33).vertice(4).x = -0.140000011920929
                .cara(33).vertice(4).y = 0.355
                .cara(33).vertice(4).z = 0.355

                .cara(34).numero_de_vertices = 4
                ' All four corners of face 34 share x = -1.30, so it is a flat 0.21 square. Faces
                ' 29, 30, 33 and 38 each share one of its four edges, which closes the centre rear
                ' section.
                .cara(34).vertice(1).x = -1.30000001192093
                .cara(34).vertice(1).y = 0.105
                .cara(34).vertice(1).z = -0.105

                .cara(34).vertice(2).x = -1.30000001192093
                .cara(34).vertice(2).y = 0.105
                .cara(34).vertice(2).z = 0.105

                .cara(34).vertice(3).x = -1.30000001192093
                .cara(34).vertice(3).y = -0.105
                .cara(34).vertice(3).z = 0.105

                .cara(34).vertice(4).x = -1.30000001192093
                .cara(34).vertice(4).y = -0.105
                .cara(34).vertice(4).z = -0.105

                .cara(35).numero_de_vertices = 4
                ' Face 35 closes the -y rear section. Its corners are the inner and outer rear
                ' points at z = ±0.105, and faces 25, 26, 27 and 28 each share one of its edges.
                .cara(35).vertice(1).x = -1.30247120091983
                .cara(35).vertice(1).y = -0.116146813231501
                .cara(35).vertice(1).z = 0.105

                .cara(35).vertice(2).x = -1.30247120091983
                .cara(35).vertice(2).y = -0.116146813231501
                .cara(35).vertice(2).z = -0.105

                .cara(35).vertice(3).x = -1.39122103588538
                .cara(35).vertice(3).y = -0.306471448509198
                .cara(35).vertice(3).z = -0.105

                .cara(35).vertice(4).x = -1.39122103588538
                .cara(35).vertice(4).y = -0.306471448509198
                .cara(35).vertice(4).z = 0.105

                .cara(36).numero_de_vertices = 4
                ' Face 36 is the outer side of the +y rear section, the copy of face 26 across y =
                ' 0.
                .cara(36).vertice(1).x = -1.39122103588538
                .cara(36).vertice(1).y = 0.306471448509198
                .cara(36).vertice(1).z = -0.105

                .cara(36).vertice(2).x = -1.39122103588538
                .cara(36).vertice(2).y = 0.306471448509198
                .cara(36).vertice(2).z = 0.105

                .cara(36).vertice(3).x = -0.445558568358038
                .cara(36).vertice(3).y = 1.02328557888757
                .cara(36).vertice(3).z = 0.355

                .cara(36).vertice(4).x = -0.445558568358038
                .cara(36).vertice(4).y = 1.02328557888757
                .cara(36).vertice(4).z = -0.355

                .cara(37).numero_de_vertices = 4
                ' Face 37 closes the +y rear section. Faces 31, 32, 36 and 39 each share one of
                ' its edges, just as faces 25 to 28 do for face 35.
                .cara(37).vertice(1).x = -1.39122103588538
                .cara(37).vertice(1).y = 0.306471448509198
                .cara(37).vertice(1).z = 0.105

                .cara(37).vertice(2).x = -1.39122103588538
                .cara(37).vertice(2).y = 0.306471448509198
                .cara(37).vertice(2).z = -0.105

                .cara(37).vertice(3).x = -1.30247120091983
                .cara(37).vertice(3).y = 0.116146813231501
                .cara(37).vertice(3).z = -0.105

                .cara(37).vertice(4).x = -1.30247120091983
                .cara(37).vertice(4).y = 0.116146813231501
                .cara(37).vertice(4).z = 0.105

                .cara(38).numero_de_vertices = 4
                ' Face 38 is the -z side of the centre taper. It shares the z = -0.105 edge with
                ' face 34 and the z = -0.355 back edge with faces 7 and 16.
                .cara(38).vertice(1).x = -1.30000001192093
                .cara(38).vertice(1).y = 0.105
                .cara(38).vertice(1).z = -0.105

                .cara(38).vertice(2).x = -1.30000001192093
                .cara(38).vertice(2).y = -0.105
                .cara(38).vertice(2).z = -0.105

                .cara(38).vertice(3).x = -0.140000011920929
                .cara(38).vertice(3).y = -0.355
                .cara(38).vertice(3).z = -0.355

                .cara(38).vertice(4).x = -0.140000011920929
                .cara(38).vertice(4).y = 0.355
                .cara(38).vertice(4).z = -0.355

                .cara(39).numero_de_vertices = 4
                ' Face 39 is the -z face of the +y rear section and the copy of face 25 across y =
                ' 0. Its index is the highest filled, matching the 39 stored in numero_de_caras.
                .cara(39).vertice(1).x = -1.30247120091983
                .cara(39).vertice(1).y = 0.116146813231501
                .cara(39).vertice(1).z = -0.105

                .cara(39).vertice(2).x = -1.39122103588538
                .cara(39).vertice(2).y = 0.306471448509198
                .cara(39).vertice(2).z = -0.105

                .cara(39).vertice(3).x = -0.445558568358038
                .cara(39).vertice(3).y = 1.02328557888757
                .cara(39).vertice(3).z = -0.355

                .cara(39).vertice(4).x = -0.145499602522142
                .cara(39).vertice(4).y = 0.37980705009155
                .cara(39).vertice(4).z = -0.355


            End With
        End With
    End Sub

#End Region

End Class
