Imports System.IO

Partial Public Class Models
    ''' <summary>
    ''' SH50 DFA 2
    ''' </summary>
    Private Shared Sub sh50shdfa_2()
        ' The counter is raised before it is used, so slots fill from 1 upward and the counter
        ' always equals the highest slot taken. speakerModel must already be dimensioned to hold
        ' this index, because nothing here resizes it. A short array throws
        ' IndexOutOfRangeException after the counter has already moved.
        numero_de_modelos_speaker += 1
        ' The slot index is copied into m once, so every later read and write goes to the same
        ' entry of speakerModel, whatever happens to the class-level counter afterwards.
        Dim m As Integer
        m = numero_de_modelos_speaker
        ' A New Model replaces whatever this slot held before.
        speakerModel(m) = New Model("SH50 DFA 2")
        ' The slot index is also stored inside the Model. The two stay equal only while entries
        ' are never moved within speakerModel.
        speakerModel(m).numeroDeListaEnDirect = m
        ' The figure 149 is passed in unchanged. This method neither scales nor checks it, unlike
        ' the weight below, which is multiplied by a unit factor.
        speakerModel(m).setMaxSpl(149)
        ' The type is set from the shared constant Model.CLUSTER_SHDFA2, so this entry follows
        ' whatever value that constant holds.
        speakerModel(m).setTipoCluster(Model.CLUSTER_SHDFA2)
        ' 0 times Constantes.factorLibrasKg is 0 for any factor, so the weight stored for this
        ' model is 0.
        speakerModel(m).setPesoKg(0 * Constantes.factorLibrasKg)
        ' Like the weight, the power rating is stored as 0. Both are set before the resource is
        ' read, so if the loader writes the same fields, its values replace these.
        speakerModel(m).setPowerRating(0)
        ' The acoustic data is read from the embedded resource text, not from a file on disk. The
        ' StringReader holds only that string, so closing it releases nothing beyond the reader
        ' itself.
        Dim file As New System.IO.StringReader(My.Resources.sh50shdfa_2)
        ' The loader receives the slot index rather than the Model, so it works on whatever
        ' speakerModel(m) holds at that moment. The Model created above must already be in place
        ' when this call runs.
        lee_txt_y_cargalo_a_modelo_caja_numero(file, m)
        ' The reader is closed only after the loader returns, so the loader has finished reading
        ' through it by then. An exception thrown inside the loader skips this line and the whole
        ' outline below.
        file.Close()
        ' The outline is written after the loader has run, into the same Model at slot m. Any
        ' field the loader also set, such as the face count, ends up holding the value assigned
        ' below.
        With speakerModel(m)
            ' The With block evaluates .forma once, so every face assignment below writes into
            ' that one object.
            With .forma
                ' The count must equal the highest face index set below, and each face's
                ' numero_de_vertices must equal the number of vertices given for it. Faces and
                ' vertices are numbered from 1. Nothing here allocates them, so forma must already
                ' hold at least 38 face slots, each with room for the vertices it is given.
                .numero_de_caras = 38

                ' Vertices are listed in order around each polygon, so swapping two of them
                ' changes its edges. Across all faces, x stays between about -0.777 and 0, y
                ' between about -0.657 and 0.657, and z between about -0.690 and 0.35.
                .cara(1).numero_de_vertices = 4
                ' Face 1 slopes from z = 0.05 at vertices 1 and 4 up to z = 0.35 at vertices 2 and
                ' 3. Its edge from vertex 1 to vertex 2 is shared with face 3, vertices 2 and 3
                ' also appear in faces 7 and 19, and the edge from vertex 3 to vertex 4 is shared
                ' with face 5. Moving any of these points means changing every face that repeats
                ' it.
                .cara(1).vertice(1).x = -0.598093384095336
                .cara(1).vertice(1).y = 0.185315389947879
                .cara(1).vertice(1).z = 0.05
                .cara(1).vertice(2).x = -0.341148145586228
                .cara(1).vertice(2).y = 0.636144298079886
                .cara(1).vertice(2).z = 0.35
                .cara(1).vertice(3).x = -0.0453153623677387
                .cara(1).vertice(3).y = 0.00172884715423105
                .cara(1).vertice(3).z = 0.35
                .cara(1).vertice(4).x = -0.555831557921266
                .cara(1).vertice(4).y = 0.094684611244214
                .cara(1).vertice(4).z = 0.05

                ' Face 2 is face 1 reflected in y = 0 with its vertex order reversed. The reversal
                ' keeps the same turning direction after the reflection. For example, face 1's
                ' last vertex (-0.5558, 0.0947, 0.05) becomes face 2's first vertex (-0.5558,
                ' -0.0947, 0.05). An edit to either face has to be carried over to its twin.
                .cara(2).numero_de_vertices = 4
                ' Face 2's edge from vertex 1 to vertex 2 is shared with face 6, and its edge from
                ' vertex 3 to vertex 4 with face 28. Those two faces are the y-mirrors of faces 5
                ' and 3, which border face 1 in the same places.
                .cara(2).vertice(1).x = -0.555831557921266
                .cara(2).vertice(1).y = -0.094684611244214
                .cara(2).vertice(1).z = 0.05
                .cara(2).vertice(2).x = -0.0453153623677387
                .cara(2).vertice(2).y = -0.00172884715423111
                .cara(2).vertice(2).z = 0.35
                .cara(2).vertice(3).x = -0.341148145586228
                .cara(2).vertice(3).y = -0.636144298079886
                .cara(2).vertice(3).z = 0.35
                .cara(2).vertice(4).x = -0.598093384095336
                .cara(2).vertice(4).y = -0.185315389947879
                .cara(2).vertice(4).z = 0.05

                ' Face 3 stands in the vertical plane through (x, y) = (-0.5981, 0.1853) and
                ' (-0.3411, 0.6361). Vertices 1 and 4 share one of those points and vertices 2 and
                ' 3 the other, so they differ only in z. It borders the upper sloped face 1 and
                ' the lower sloped face 4 along that side.
                .cara(3).numero_de_vertices = 4
                .cara(3).vertice(1).x = -0.598093384095336
                .cara(3).vertice(1).y = 0.185315389947879
                .cara(3).vertice(1).z = -0.05
                .cara(3).vertice(2).x = -0.341148145586228
                .cara(3).vertice(2).y = 0.636144298079886
                .cara(3).vertice(2).z = -0.35
                .cara(3).vertice(3).x = -0.341148145586228
                .cara(3).vertice(3).y = 0.636144298079886
                .cara(3).vertice(3).z = 0.35
                .cara(3).vertice(4).x = -0.598093384095336
                .cara(3).vertice(4).y = 0.185315389947879
                .cara(3).vertice(4).z = 0.05

                ' Face 4 mirrors face 1 through z = 0, with its order reversed so that the turning
                ' direction is kept, as faces 1 and 2 do through y = 0. Face 10 relates to face 7
                ' in the same way.
                .cara(4).numero_de_vertices = 4
                .cara(4).vertice(1).x = -0.555831557921266
                .cara(4).vertice(1).y = 0.094684611244214
                .cara(4).vertice(1).z = -0.05
                .cara(4).vertice(2).x = -0.0453153623677387
                .cara(4).vertice(2).y = 0.00172884715423105
                .cara(4).vertice(2).z = -0.35
                .cara(4).vertice(3).x = -0.341148145586228
                .cara(4).vertice(3).y = 0.636144298079886
                .cara(4).vertice(3).z = -0.35
                .cara(4).vertice(4).x = -0.598093384095336
                .cara(4).vertice(4).y = 0.185315389947879
                .cara(4).vertice(4).z = -0.05

                ' Face 5 stands in the vertical plane through (-0.0453, 0.0017) and (-0.5558,
                ' 0.0947). Its vertices alternate between those two (x, y) points while z runs
                ' -0.35, -0.05, 0.05, 0.35.
                .cara(5).numero_de_vertices = 4
                .cara(5).vertice(1).x = -0.0453153623677387
                .cara(5).vertice(1).y = 0.00172884715423105
                .cara(5).vertice(1).z = -0.35
                .cara(5).vertice(2).x = -0.555831557921266
                .cara(5).vertice(2).y = 0.094684611244214
                .cara(5).vertice(2).z = -0.05
                .cara(5).vertice(3).x = -0.555831557921266
                .cara(5).vertice(3).y = 0.094684611244214
                .cara(5).vertice(3).z = 0.05
                .cara(5).vertice(4).x = -0.0453153623677387
                .cara(5).vertice(4).y = 0.00172884715423105
                .cara(5).vertice(4).z = 0.35

                ' Face 6 is face 5 reflected in y = 0 with the order reversed. Face 5's second
                ' vertex (-0.5558, 0.0947, -0.05) becomes face 6's first vertex (-0.5558, -0.0947,
                ' -0.05).
                .cara(6).numero_de_vertices = 4
                .cara(6).vertice(1).x = -0.555831557921266
                .cara(6).vertice(1).y = -0.094684611244214
                .cara(6).vertice(1).z = -0.05
                .cara(6).vertice(2).x = -0.0453153623677387
                .cara(6).vertice(2).y = -0.00172884715423111
                .cara(6).vertice(2).z = -0.35
                .cara(6).vertice(3).x = -0.0453153623677387
                .cara(6).vertice(3).y = -0.00172884715423111
                .cara(6).vertice(3).z = 0.35
                .cara(6).vertice(4).x = -0.555831557921266
                .cara(6).vertice(4).y = -0.094684611244214
                .cara(6).vertice(4).z = 0.05

                ' Face 7 is a flat rectangle in z = 0.35. The edges from vertex 2 to 1 and from
                ' vertex 3 to 4 are both (0.0453, 0.0211), about 0.05 long. The edge from vertex 2
                ' to 3 is (-0.2958, 0.6344), about 0.7 long. Their dot product, 0.0453 × -0.2958 +
                ' 0.0211 × 0.6344, is about 0, so the corners are right angles.
                .cara(7).numero_de_vertices = 4
                ' 2.7E-08 here, and values such as 1.7E-17 further down, differ from zero by less
                ' than 1E-07. These points sit on the plane x = 0 or y = 0 for any practical
                ' purpose, and their twins carry the same tiny values with the opposite sign.
                .cara(7).vertice(1).x = 2.69840942923594E-08
                .cara(7).vertice(1).y = 0.0228597602412662
                .cara(7).vertice(1).z = 0.35
                .cara(7).vertice(2).x = -0.0453153623677387
                .cara(7).vertice(2).y = 0.00172884715423105
                .cara(7).vertice(2).z = 0.35
                .cara(7).vertice(3).x = -0.341148145586228
                .cara(7).vertice(3).y = 0.636144298079886
                .cara(7).vertice(3).z = 0.35
                .cara(7).vertice(4).x = -0.295832756234396
                .cara(7).vertice(4).y = 0.657275211166921
                .cara(7).vertice(4).z = 0.35

                ' Face 8 is the vertical strip beneath face 7's edge from vertex 2 to vertex 1. In
                ' (x, y) it moves by (0.0453, 0.0211), about 0.05, and z spans -0.35 to 0.35, so
                ' the strip measures about 0.05 by 0.7.
                .cara(8).numero_de_vertices = 4
                .cara(8).vertice(1).x = -0.0453153623677387
                .cara(8).vertice(1).y = 0.00172884715423105
                .cara(8).vertice(1).z = 0.35
                .cara(8).vertice(2).x = 2.69840942923594E-08
                .cara(8).vertice(2).y = 0.0228597602412662
                .cara(8).vertice(2).z = 0.35
                .cara(8).vertice(3).x = 2.69840942923594E-08
                .cara(8).vertice(3).y = 0.0228597602412662
                .cara(8).vertice(3).z = -0.35
                .cara(8).vertice(4).x = -0.0453153623677387
                .cara(8).vertice(4).y = 0.00172884715423105
                .cara(8).vertice(4).z = -0.35

                ' Face 9 covers the opposite short side of face 7, between its vertices 4 and 3.
                ' It is also about 0.05 wide and 0.7 tall.
                .cara(9).numero_de_vertices = 4
                .cara(9).vertice(1).x = -0.295832756234396
                .cara(9).vertice(1).y = 0.657275211166921
                .cara(9).vertice(1).z = 0.35
                .cara(9).vertice(2).x = -0.341148145586228
                .cara(9).vertice(2).y = 0.636144298079886
                .cara(9).vertice(2).z = 0.35
                .cara(9).vertice(3).x = -0.341148145586228
                .cara(9).vertice(3).y = 0.636144298079886
                .cara(9).vertice(3).z = -0.35
                .cara(9).vertice(4).x = -0.295832756234396
                .cara(9).vertice(4).y = 0.657275211166921
                .cara(9).vertice(4).z = -0.35

                ' Face 10 is face 7 at z = -0.35 with the order reversed. It shares its short
                ' edges with the lower ends of the strips in faces 8 and 9.
                .cara(10).numero_de_vertices = 4
                .cara(10).vertice(1).x = -0.295832756234396
                .cara(10).vertice(1).y = 0.657275211166921
                .cara(10).vertice(1).z = -0.35
                .cara(10).vertice(2).x = -0.341148145586228
                .cara(10).vertice(2).y = 0.636144298079886
                .cara(10).vertice(2).z = -0.35
                .cara(10).vertice(3).x = -0.0453153623677387
                .cara(10).vertice(3).y = 0.00172884715423105
                .cara(10).vertice(3).z = -0.35
                .cara(10).vertice(4).x = 2.69840942923594E-08
                .cara(10).vertice(4).y = 0.0228597602412662
                .cara(10).vertice(4).z = -0.35

                ' Face 11 is face 7 reflected in y = 0 with the vertex order reversed, as with
                ' faces 1 and 2.
                .cara(11).numero_de_vertices = 4
                .cara(11).vertice(1).x = -0.295832756234396
                .cara(11).vertice(1).y = -0.657275211166921
                .cara(11).vertice(1).z = 0.35
                .cara(11).vertice(2).x = -0.341148145586228
                .cara(11).vertice(2).y = -0.636144298079886
                .cara(11).vertice(2).z = 0.35
                .cara(11).vertice(3).x = -0.0453153623677387
                .cara(11).vertice(3).y = -0.00172884715423111
                .cara(11).vertice(3).z = 0.35
                .cara(11).vertice(4).x = 2.69840942923594E-08
                .cara(11).vertice(4).y = -0.022859760241266
                .cara(11).vertice(4).z = 0.35

                ' Face 12 is face 8 reflected in y = 0 with the vertex order reversed, so it pairs
                ' with face 11 the way face 8 pairs with face 7.
                .cara(12).numero_de_vertices = 4
                .cara(12).vertice(1).x = -0.0453153623677387
                .cara(12).vertice(1).y = -0.00172884715423111
                .cara(12).vertice(1).z = -0.35
                .cara(12).vertice(2).x = 2.69840942923594E-08
                .cara(12).vertice(2).y = -0.022859760241266
                .cara(12).vertice(2).z = -0.35
                .cara(12).vertice(3).x = 2.69840942923594E-08
                .cara(12).vertice(3).y = -0.022859760241266
                .cara(12).vertice(3).z = 0.35
                .cara(12).vertice(4).x = -0.0453153623677387
                .cara(12).vertice(4).y = -0.00172884715423111
                .cara(12).vertice(4).z = 0.35

                ' Face 13 is a thin triangle in z = 0.35 near x = -0.7. Vertex 1 is about 0.15
                ' from each of the other two, which are only about 0.003 apart.
                .cara(13).numero_de_vertices = 3
                .cara(13).vertice(1).x = -0.768712795829526
                .cara(13).vertice(1).y = -0.133338699600388
                .cara(13).vertice(1).z = 0.35
                .cara(13).vertice(2).x = -0.706535939077436
                .cara(13).vertice(2).y = 1.65673030849689E-17
                .cara(13).vertice(2).z = 0.35
                .cara(13).vertice(3).x = -0.705320056568421
                .cara(13).vertice(3).y = -0.00260746845510984
                .cara(13).vertice(3).z = 0.35

                ' Vertex 1 lies on the straight edge from vertex 5 to vertex 2. Along that edge y
                ' rises from -0.0026 at x = -0.7053 to 0.0017 at x = -0.0453, which gives y ≈ 0 at
                ' x = -0.3085. The face is a quadrilateral with one extra point on an edge, and
                ' that point is also a vertex of faces 15, 17 and 19.
                .cara(14).numero_de_vertices = 5
                .cara(14).vertice(1).x = -0.308452859760699
                .cara(14).vertice(1).y = -1.19848575508286E-17
                .cara(14).vertice(1).z = 0.35
                .cara(14).vertice(2).x = -0.0453153623677387
                .cara(14).vertice(2).y = 0.00172884715423105
                .cara(14).vertice(2).z = 0.35
                .cara(14).vertice(3).x = -0.0453153623677387
                .cara(14).vertice(3).y = 0.00172884715423105
                .cara(14).vertice(3).z = -0.35
                .cara(14).vertice(4).x = -0.705320056568421
                .cara(14).vertice(4).y = -0.00260746845510984
                .cara(14).vertice(4).z = -0.35
                .cara(14).vertice(5).x = -0.705320056568421
                .cara(14).vertice(5).y = -0.00260746845510984
                .cara(14).vertice(5).z = 0.35

                ' Face 15 uses vertex 4 at y = -0.0017, while faces 14 and 19 use the mirrored
                ' point at y = +0.0017, about 0.0035 away. Faces 15 and 19 therefore share only
                ' the point at x = -0.3085, y ≈ 0.
                .cara(15).numero_de_vertices = 5
                .cara(15).vertice(1).x = -0.768712795829526
                .cara(15).vertice(1).y = -0.133338699600388
                .cara(15).vertice(1).z = 0.35
                .cara(15).vertice(2).x = -0.705320056568421
                .cara(15).vertice(2).y = -0.00260746845510984
                .cara(15).vertice(2).z = 0.35
                .cara(15).vertice(3).x = -0.308452859760699
                .cara(15).vertice(3).y = -1.19848575508286E-17
                .cara(15).vertice(3).z = 0.35
                .cara(15).vertice(4).x = -0.0453153623677387
                .cara(15).vertice(4).y = -0.00172884715423111
                .cara(15).vertice(4).z = 0.35
                .cara(15).vertice(5).x = -0.341148145586228
                .cara(15).vertice(5).y = -0.636144298079886
                .cara(15).vertice(5).z = 0.35

                ' Face 16 stands in the vertical plane through (x, y) = (-0.3411, 0.6361) and
                ' (-0.7687, 0.1333), which are about 0.66 apart. Face 23 is its reflection in y =
                ' 0 with the vertex order reversed.
                .cara(16).numero_de_vertices = 4
                .cara(16).vertice(1).x = -0.341148145586228
                .cara(16).vertice(1).y = 0.636144298079886
                .cara(16).vertice(1).z = 0.35
                .cara(16).vertice(2).x = -0.768712795829526
                .cara(16).vertice(2).y = 0.133338699600388
                .cara(16).vertice(2).z = 0.35
                .cara(16).vertice(3).x = -0.768712795829526
                .cara(16).vertice(3).y = 0.133338699600388
                .cara(16).vertice(3).z = -0.35
                .cara(16).vertice(4).x = -0.341148145586228
                .cara(16).vertice(4).y = 0.636144298079886
                .cara(16).vertice(4).z = -0.35

                ' Face 17 is a flat quadrilateral in z = 0.35. Each of its four edges is also an
                ' edge of face 13, 15 or 19: vertex 1 to 2 with face 15, vertex 2 to 3 with face
                ' 13, and the last two edges with face 19.
                .cara(17).numero_de_vertices = 4
                .cara(17).vertice(1).x = -0.308452859760699
                .cara(17).vertice(1).y = -1.19848575508286E-17
                .cara(17).vertice(1).z = 0.35
                .cara(17).vertice(2).x = -0.705320056568421
                .cara(17).vertice(2).y = -0.00260746845510984
                .cara(17).vertice(2).z = 0.35
                .cara(17).vertice(3).x = -0.706535939077436
                .cara(17).vertice(3).y = 1.65673030849689E-17
                .cara(17).vertice(3).z = 0.35
                .cara(17).vertice(4).x = -0.705320056568421
                .cara(17).vertice(4).y = 0.00260746845510987
                .cara(17).vertice(4).z = 0.35

                ' The (x, y) points of face 18 at (-0.7065, 0), (-0.7053, -0.0026) and (-0.7687,
                ' 0.1333) lie almost on one line. The slope dy/dx is about -2.14 from the first to
                ' the second and from the second to the third, so the face is close to a vertical
                ' plane.
                .cara(18).numero_de_vertices = 5
                .cara(18).vertice(1).x = -0.706535939077436
                .cara(18).vertice(1).y = 1.65673030849689E-17
                .cara(18).vertice(1).z = 0.35
                .cara(18).vertice(2).x = -0.705320056568421
                .cara(18).vertice(2).y = -0.00260746845510984
                .cara(18).vertice(2).z = 0.35
                .cara(18).vertice(3).x = -0.705320056568421
                .cara(18).vertice(3).y = -0.00260746845510984
                .cara(18).vertice(3).z = -0.35
                .cara(18).vertice(4).x = -0.768712795829526
                .cara(18).vertice(4).y = 0.133338699600388
                .cara(18).vertice(4).z = -0.35
                .cara(18).vertice(5).x = -0.768712795829526
                .cara(18).vertice(5).y = 0.133338699600388
                .cara(18).vertice(5).z = 0.35

                ' With six vertices this is the largest face in the outline, so every face slot
                ' needs room for at least six vertices.
                .cara(19).numero_de_vertices = 6
                .cara(19).vertice(1).x = -0.706535939077436
                .cara(19).vertice(1).y = 1.65673030849689E-17
                .cara(19).vertice(1).z = 0.35
                .cara(19).vertice(2).x = -0.768712795829526
                .cara(19).vertice(2).y = 0.133338699600388
                .cara(19).vertice(2).z = 0.35
                .cara(19).vertice(3).x = -0.341148145586228
                .cara(19).vertice(3).y = 0.636144298079886
                .cara(19).vertice(3).z = 0.35
                .cara(19).vertice(4).x = -0.0453153623677387
                .cara(19).vertice(4).y = 0.00172884715423105
                .cara(19).vertice(4).z = 0.35
                .cara(19).vertice(5).x = -0.308452859760699
                .cara(19).vertice(5).y = -1.19848575508286E-17
                .cara(19).vertice(5).z = 0.35
                .cara(19).vertice(6).x = -0.705320056568421
                .cara(19).vertice(6).y = 0.00260746845510987
                .cara(19).vertice(6).z = 0.35

                ' Face 20 is face 18 reflected in y = 0 with its vertex order reversed. Face 18's
                ' last vertex (-0.7687, 0.1333, 0.35) becomes face 20's first vertex (-0.7687,
                ' -0.1333, 0.35).
                .cara(20).numero_de_vertices = 5
                .cara(20).vertice(1).x = -0.768712795829526
                .cara(20).vertice(1).y = -0.133338699600388
                .cara(20).vertice(1).z = 0.35
                .cara(20).vertice(2).x = -0.768712795829526
                .cara(20).vertice(2).y = -0.133338699600388
                .cara(20).vertice(2).z = -0.35
                .cara(20).vertice(3).x = -0.705320056568421
                .cara(20).vertice(3).y = 0.00260746845510987
                .cara(20).vertice(3).z = -0.35
                .cara(20).vertice(4).x = -0.705320056568421
                .cara(20).vertice(4).y = 0.00260746845510987
                .cara(20).vertice(4).z = 0.35
                .cara(20).vertice(5).x = -0.706535939077436
                .cara(20).vertice(5).y = 1.65673030849689E-17
                .cara(20).vertice(5).z = 0.35

                ' Faces 21 to 38 start at z = -0.3552, which is 0.0052 beyond the z = -0.35 plane
                ' that bounds faces 1 to 20, and they run to z = -0.6902. The two groups share no
                ' vertex, so moving one group does not move the other.
                .cara(21).numero_de_vertices = 5
                ' Face 21 lies flat in z = -0.3552. Its vertex 5 lies on the straight line from
                ' vertex 1 to vertex 4: the slope dy/dx from vertex 1 is about -2.14 to both, the
                ' same ratio as the near-vertical line under face 18.
                .cara(21).vertice(1).x = -0.777170042322738
                .cara(21).vertice(1).y = 0.134911910388511
                .cara(21).vertice(1).z = -0.355199973773956
                .cara(21).vertice(2).x = -0.322416158468341
                .cara(21).vertice(2).y = 0.65039605672023
                .cara(21).vertice(2).z = -0.355199973773956
                .cara(21).vertice(3).x = -0.0223571926324437
                .cara(21).vertice(3).y = 0.00691752792420894
                .cara(21).vertice(3).z = -0.355199973773956
                .cara(21).vertice(4).x = -0.709551120444226
                .cara(21).vertice(4).y = -0.0100973355373531
                .cara(21).vertice(4).z = -0.355199973773956
                .cara(21).vertice(5).x = -0.714259585332254
                .cara(21).vertice(5).y = -6.34492458573277E-18
                .cara(21).vertice(5).z = -0.355199973773956

                ' Face 22 runs from z = -0.6352 up to -0.3552, a height of 0.28005, along the side
                ' between (-0.7772, 0.1349) and (-0.7096, -0.0101). Vertex 3, at y ≈ 0, appears
                ' only at the upper end, as the on-edge point of face 21.
                .cara(22).numero_de_vertices = 5
                .cara(22).vertice(1).x = -0.777170042322738
                .cara(22).vertice(1).y = 0.134911910388511
                .cara(22).vertice(1).z = -0.635249973773956
                .cara(22).vertice(2).x = -0.777170042322738
                .cara(22).vertice(2).y = 0.134911910388511
                .cara(22).vertice(2).z = -0.355199973773956
                .cara(22).vertice(3).x = -0.714259585332254
                .cara(22).vertice(3).y = -6.34492458573277E-18
                .cara(22).vertice(3).z = -0.355199973773956
                .cara(22).vertice(4).x = -0.709551120444226
                .cara(22).vertice(4).y = -0.0100973355373531
                .cara(22).vertice(4).z = -0.355199973773956
                .cara(22).vertice(5).x = -0.709551120444226
                .cara(22).vertice(5).y = -0.0100973355373531
                .cara(22).vertice(5).z = -0.635249973773956

                ' Although it is numbered among the lower faces, face 23 spans z = -0.35 to 0.35.
                ' It shares its corners at (-0.7687, -0.1333) with face 20 and those at (-0.3411,
                ' -0.6361) with faces 28 and 30.
                .cara(23).numero_de_vertices = 4
                .cara(23).vertice(1).x = -0.768712795829526
                .cara(23).vertice(1).y = -0.133338699600388
                .cara(23).vertice(1).z = -0.35
                .cara(23).vertice(2).x = -0.768712795829526
                .cara(23).vertice(2).y = -0.133338699600388
                .cara(23).vertice(2).z = 0.35
                .cara(23).vertice(3).x = -0.341148145586228
                .cara(23).vertice(3).y = -0.636144298079886
                .cara(23).vertice(3).z = 0.35
                .cara(23).vertice(4).x = -0.341148145586228
                .cara(23).vertice(4).y = -0.636144298079886
                .cara(23).vertice(4).z = -0.35

                ' Face 24 slopes from z = -0.6352 at vertices 2 and 3 down to -0.6902 at vertices
                ' 1 and 4, a drop of 0.055. Vertex 1 has y = -0.6335 but vertex 4 has y =
                ' +0.00999, so the face reaches about 0.01 past y = 0.
                .cara(24).numero_de_vertices = 4
                .cara(24).vertice(1).x = -0.358668469949806
                .cara(24).vertice(1).y = -0.633491326250602
                .cara(24).vertice(1).z = -0.690199973773956
                .cara(24).vertice(2).x = -0.777170042322738
                .cara(24).vertice(2).y = -0.134911910388511
                .cara(24).vertice(2).z = -0.635249973773956
                .cara(24).vertice(3).x = -0.709551120444226
                .cara(24).vertice(3).y = 0.0100973355373531
                .cara(24).vertice(3).z = -0.635249973773956
                .cara(24).vertice(4).x = -0.0586095041139097
                .cara(24).vertice(4).y = 0.00998720254541907
                .cara(24).vertice(4).z = -0.690199973773956

                ' Face 25 stands on the side between (-0.7096, 0.0101) and (-0.7772, -0.1349), the
                ' y-mirror of face 22's side. Its vertex 1, at y ≈ 0 and z = -0.3552, also appears
                ' in faces 21, 22 and 26.
                .cara(25).numero_de_vertices = 5
                .cara(25).vertice(1).x = -0.714259585332254
                .cara(25).vertice(1).y = -6.34492458573277E-18
                .cara(25).vertice(1).z = -0.355199973773956
                .cara(25).vertice(2).x = -0.709551120444226
                .cara(25).vertice(2).y = 0.0100973355373531
                .cara(25).vertice(2).z = -0.355199973773956
                .cara(25).vertice(3).x = -0.709551120444226
                .cara(25).vertice(3).y = 0.0100973355373531
                .cara(25).vertice(3).z = -0.635249973773956
                .cara(25).vertice(4).x = -0.777170042322738
                .cara(25).vertice(4).y = -0.134911910388511
                .cara(25).vertice(4).z = -0.635249973773956
                .cara(25).vertice(5).x = -0.777170042322738
                .cara(25).vertice(5).y = -0.134911910388511
                .cara(25).vertice(5).z = -0.355199973773956

                ' Face 26 lies in z = -0.3552 beside face 21 and uses face 21's points with y
                ' negated. Face 21 reaches y = -0.0101 at its vertex 4 and face 26 reaches y =
                ' +0.0101 at its vertex 1, so each crosses y = 0 by about 0.01.
                .cara(26).numero_de_vertices = 5
                .cara(26).vertice(1).x = -0.709551120444226
                .cara(26).vertice(1).y = 0.0100973355373531
                .cara(26).vertice(1).z = -0.355199973773956
                .cara(26).vertice(2).x = -0.714259585332254
                .cara(26).vertice(2).y = -6.34492458573277E-18
                .cara(26).vertice(2).z = -0.355199973773956
                .cara(26).vertice(3).x = -0.777170042322738
                .cara(26).vertice(3).y = -0.134911910388511
                .cara(26).vertice(3).z = -0.355199973773956
                .cara(26).vertice(4).x = -0.322416158468341
                .cara(26).vertice(4).y = -0.65039605672023
                .cara(26).vertice(4).z = -0.355199973773956
                .cara(26).vertice(5).x = -0.0223571926324437
                .cara(26).vertice(5).y = -0.00691752792420888
                .cara(26).vertice(5).z = -0.355199973773956

                ' Face 27 is face 1 with both y and z negated and the same vertex order. Face 29
                ' relates to face 7 in the same way. Two reflections together keep the turning
                ' direction, so no reversal is needed here.
                .cara(27).numero_de_vertices = 4
                .cara(27).vertice(1).x = -0.598093384095336
                .cara(27).vertice(1).y = -0.185315389947879
                .cara(27).vertice(1).z = -0.05
                .cara(27).vertice(2).x = -0.341148145586228
                .cara(27).vertice(2).y = -0.636144298079886
                .cara(27).vertice(2).z = -0.35
                .cara(27).vertice(3).x = -0.0453153623677387
                .cara(27).vertice(3).y = -0.00172884715423111
                .cara(27).vertice(3).z = -0.35
                .cara(27).vertice(4).x = -0.555831557921266
                .cara(27).vertice(4).y = -0.094684611244214
                .cara(27).vertice(4).z = -0.05

                ' Face 28 is face 3 reflected in y = 0 with the order reversed. It stands in the
                ' vertical plane through (-0.5981, -0.1853) and (-0.3411, -0.6361) and shares its
                ' sloped edges with faces 2 and 27.
                .cara(28).numero_de_vertices = 4
                .cara(28).vertice(1).x = -0.341148145586228
                .cara(28).vertice(1).y = -0.636144298079886
                .cara(28).vertice(1).z = -0.35
                .cara(28).vertice(2).x = -0.598093384095336
                .cara(28).vertice(2).y = -0.185315389947879
                .cara(28).vertice(2).z = -0.05
                .cara(28).vertice(3).x = -0.598093384095336
                .cara(28).vertice(3).y = -0.185315389947879
                .cara(28).vertice(3).z = 0.05
                .cara(28).vertice(4).x = -0.341148145586228
                .cara(28).vertice(4).y = -0.636144298079886
                .cara(28).vertice(4).z = 0.35

                .cara(29).numero_de_vertices = 4
                .cara(29).vertice(1).x = 2.69840942923594E-08
                .cara(29).vertice(1).y = -0.022859760241266
                .cara(29).vertice(1).z = -0.35
                .cara(29).vertice(2).x = -0.0453153623677387
                .cara(29).vertice(2).y = -0.00172884715423111
                .cara(29).vertice(2).z = -0.35
                .cara(29).vertice(3).x = -0.341148145586228
                .cara(29).vertice(3).y = -0.636144298079886
                .cara(29).vertice(3).z = -0.35
                .cara(29).vertice(4).x = -0.295832756234396
                .cara(29).vertice(4).y = -0.657275211166921
                .cara(29).vertice(4).z = -0.35

                ' Face 30 is face 9 reflected in y = 0 with its vertex order reversed. It is
                ' another strip about 0.05 wide, between the corners at (-0.3411, -0.6361) and
                ' (-0.2958, -0.6573).
                .cara(30).numero_de_vertices = 4
                .cara(30).vertice(1).x = -0.341148145586228
                .cara(30).vertice(1).y = -0.636144298079886
                .cara(30).vertice(1).z = 0.35
                .cara(30).vertice(2).x = -0.295832756234396
                .cara(30).vertice(2).y = -0.657275211166921
                .cara(30).vertice(2).z = 0.35
                .cara(30).vertice(3).x = -0.295832756234396
                .cara(30).vertice(3).y = -0.657275211166921
                .cara(30).vertice(3).z = -0.35
                .cara(30).vertice(4).x = -0.341148145586228
                .cara(30).vertice(4).y = -0.636144298079886
                .cara(30).vertice(4).z = -0.35

                ' Faces 31 and 32 are triangles that share the edge from face 31's vertex 1 to its
                ' vertex 2. Face 31's other edges are also edges of faces 24 and 25, and face 32's
                ' edge to (-0.3224, -0.6504, -0.3552) is also an edge of face 37.
                .cara(31).numero_de_vertices = 3
                .cara(31).vertice(1).x = -0.358668469949806
                .cara(31).vertice(1).y = -0.633491326250602
                .cara(31).vertice(1).z = -0.690199973773956
                .cara(31).vertice(2).x = -0.777170042322738
                .cara(31).vertice(2).y = -0.134911910388511
                .cara(31).vertice(2).z = -0.355199973773956
                .cara(31).vertice(3).x = -0.777170042322738
                .cara(31).vertice(3).y = -0.134911910388511
                .cara(31).vertice(3).z = -0.635249973773956

                .cara(32).numero_de_vertices = 3
                .cara(32).vertice(1).x = -0.777170042322738
                .cara(32).vertice(1).y = -0.134911910388511
                .cara(32).vertice(1).z = -0.355199973773956
                .cara(32).vertice(2).x = -0.358668469949806
                .cara(32).vertice(2).y = -0.633491326250602
                .cara(32).vertice(2).z = -0.690199973773956
                .cara(32).vertice(3).x = -0.322416158468341
                .cara(32).vertice(3).y = -0.65039605672023
                .cara(32).vertice(3).z = -0.355199973773956

                ' Faces 33 and 34 are faces 31 and 32 with y negated and the same vertex order.
                ' Their lowest point uses x = -0.358668469949807, while faces 24, 31, 32 and 37
                ' use -0.358668469949806, so a test for exactly equal x finds the two values
                ' different.
                .cara(33).numero_de_vertices = 3
                .cara(33).vertice(1).x = -0.358668469949807
                .cara(33).vertice(1).y = 0.633491326250602
                .cara(33).vertice(1).z = -0.690199973773956
                .cara(33).vertice(2).x = -0.777170042322738
                .cara(33).vertice(2).y = 0.134911910388511
                .cara(33).vertice(2).z = -0.355199973773956
                .cara(33).vertice(3).x = -0.777170042322738
                .cara(33).vertice(3).y = 0.134911910388511
                .cara(33).vertice(3).z = -0.635249973773956

                .cara(34).numero_de_vertices = 3
                .cara(34).vertice(1).x = -0.777170042322738
                .cara(34).vertice(1).y = 0.134911910388511
                .cara(34).vertice(1).z = -0.355199973773956
                .cara(34).vertice(2).x = -0.358668469949807
                .cara(34).vertice(2).y = 0.633491326250602
                .cara(34).vertice(2).z = -0.690199973773956
                .cara(34).vertice(3).x = -0.322416158468341
                .cara(34).vertice(3).y = 0.65039605672023
                .cara(34).vertice(3).z = -0.355199973773956

                ' Face 35's third vertex, (-0.6443, 0.1660, -0.59), appears in no other face.
                .cara(35).numero_de_vertices = 3
                .cara(35).vertice(1).x = -0.358668469949807
                .cara(35).vertice(1).y = 0.633491326250602
                .cara(35).vertice(1).z = -0.690199973773956
                .cara(35).vertice(2).x = -0.777170042322738
                .cara(35).vertice(2).y = 0.134911910388511
                .cara(35).vertice(2).z = -0.635249973773956
                .cara(35).vertice(3).x = -0.644275141558989
                .cara(35).vertice(3).y = 0.166042407509394
                .cara(35).vertice(3).z = -0.589999973773956

                ' Face 36 is face 24 with y negated, in the same vertex order. Its vertex 3 at
                ' (-0.7096, -0.0101, -0.6352) is the lower end of face 22's side edge, and vertex
                ' 4 at y = -0.00999 reaches about 0.01 past y = 0, opposite to face 24.
                .cara(36).numero_de_vertices = 4
                .cara(36).vertice(1).x = -0.358668469949807
                .cara(36).vertice(1).y = 0.633491326250602
                .cara(36).vertice(1).z = -0.690199973773956
                .cara(36).vertice(2).x = -0.777170042322738
                .cara(36).vertice(2).y = 0.134911910388511
                .cara(36).vertice(2).z = -0.635249973773956
                .cara(36).vertice(3).x = -0.709551120444226
                .cara(36).vertice(3).y = -0.0100973355373531
                .cara(36).vertice(3).z = -0.635249973773956
                .cara(36).vertice(4).x = -0.0586095041139097
                .cara(36).vertice(4).y = -0.00998720254541902
                .cara(36).vertice(4).z = -0.690199973773956

                ' Face 37 slopes from z = -0.3552 at vertices 1 and 4 to -0.6902 at vertices 2 and
                ' 3. It crosses y = 0 between vertex 3 at y = +0.00999 and vertex 4 at y =
                ' -0.0069, and face 38 is its y-mirror in the same order.
                .cara(37).numero_de_vertices = 4
                .cara(37).vertice(1).x = -0.322416158468341
                .cara(37).vertice(1).y = -0.65039605672023
                .cara(37).vertice(1).z = -0.355199973773956
                .cara(37).vertice(2).x = -0.358668469949806
                .cara(37).vertice(2).y = -0.633491326250602
                .cara(37).vertice(2).z = -0.690199973773956
                .cara(37).vertice(3).x = -0.0586095041139097
                .cara(37).vertice(3).y = 0.00998720254541907
                .cara(37).vertice(3).z = -0.690199973773956
                .cara(37).vertice(4).x = -0.0223571926324437
                .cara(37).vertice(4).y = -0.00691752792420888
                .cara(37).vertice(4).z = -0.355199973773956

                ' Face 38 is the highest index and matches the count of 38 set above. Adding a
                ' face past it means raising numero_de_caras as well, and forma must have a slot
                ' ready for the new face.
                .cara(38).numero_de_vertices = 4
                .cara(38).vertice(1).x = -0.322416158468341
                .cara(38).vertice(1).y = 0.65039605672023
                .cara(38).vertice(1).z = -0.355199973773956
                .cara(38).vertice(2).x = -0.358668469949807
                .cara(38).vertice(2).y = 0.633491326250602
                .cara(38).vertice(2).z = -0.690199973773956
                .cara(38).vertice(3).x = -0.0586095041139097
                .cara(38).vertice(3).y = -0.00998720254541902
                .cara(38).vertice(3).z = -0.690199973773956
                .cara(38).vertice(4).x = -0.0223571926324437
                .cara(38).vertice(4).y = 0.00691752792420894
                .cara(38).vertice(4).z = -0.355199973773956

            End With
        End With
    End Sub
End Class
