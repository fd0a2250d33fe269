' Registers one speaker model in the shared speaker model table. It takes the next index from the
' shared model counter and creates the model with its name, maximum SPL, cluster type, weight and
' power rating. It then fills the model's data from a text resource through
' lee_txt_y_cargalo_a_modelo_caja_numeroVERSION2_SPL. After loading, it writes the wireframe by
' hand: a radiating point on the x axis and 22 faces of three or four vertices. Together these
' describe a tapered horn opening toward positive x, a trapezoidal cabinet around it, a thin front
' rim, and a wedge-shaped piece beside the cabinet on the negative z side.
Imports OpenTK.Graphics.OpenGL


Partial Public Class Models



    ''' <summary>
    ''' Builds the model in the slot it claims and returns nothing, so callers reach the result
    ''' through speakerModel and numero_de_modelos_speaker.
    ''' </summary>
    Private Shared Sub sh50shdfa()

        Dim indice As Integer
        Dim forma As Wireframe
        Dim modelo As Model

        ' The shared counter is incremented before use, so the new model lands one past the last
        ' registered one. With the counter at 0 this model fills slot 1, and each further call
        ' creates another entry rather than reusing this one.
        numero_de_modelos_speaker += 1
        indice = numero_de_modelos_speaker

        ' A fresh Model is stored at the slot, replacing whatever that index held before.
        speakerModel(indice) = New Model("SH50 DFA")
        ' Stores the slot number on the model itself, so the model can be matched back to its
        ' position in speakerModel.
        speakerModel(indice).numeroDeListaEnDirect = indice
        speakerModel(indice).setMaxSpl(152.0)
        speakerModel(indice).setTipoCluster(Model.CLUSTER_SHDFA)
        ' The weight is the pound-to-kilogram factor times 0.0, which gives 0 whatever the factor
        ' is; the power rating below is likewise 0.0.
        speakerModel(indice).setPesoKg(Constantes.factorLibrasKg * 0.0)
        speakerModel(indice).setPowerRating(0.0)
        ' The model text comes from the embedded resource sh50dfa. The loader gets the reader
        ' together with the slot index so it knows which model to fill, and the reader is closed
        ' once the loader returns.
        Dim lector As New System.IO.StringReader(My.Resources.sh50dfa)
        lee_txt_y_cargalo_a_modelo_caja_numeroVERSION2_SPL(lector, indice)
        lector.Close()
        modelo = speakerModel(indice)
        ' forma is fetched after the loader returns, so the writes below go into whatever
        ' Wireframe the model holds once loading is done.
        forma = speakerModel(indice).forma
        ' The radiating point lies on the horn axis (y = 0, z = 0) at x = -0.8084, which is 0.335
        ' behind the horn throat at x = -0.4734.
        forma.vertice_radiante.y = 0.0
        forma.vertice_radiante.x = -0.808399996757507
        forma.vertice_radiante.z = 0.0

        '#########################

        forma.numero_de_caras = 22


        '//////////////////////////////////////////////////////////////////
        '//////////////////////////////////////////////////////////////////
        '-----------------------------------------------------------------------------------
        forma.cara(1).numero_de_vertices = 4

        ' Faces 1 to 4 are the horn walls. Each joins an edge of a 0.1 by 0.1 throat square at x =
        ' -0.4734 (y and z within ±0.05) to the matching edge of a 0.7 by 0.7 mouth square at x =
        ' -0.05 (±0.35), so the horn is 0.4234 deep. This is the +z wall, with its vertices listed
        ' around its outline.
        forma.cara(1).vertice(1).x = -0.473399996757507
        forma.cara(1).vertice(1).y = 0.05
        forma.cara(1).vertice(1).z = 0.05

        forma.cara(1).vertice(2).x = -0.0499999967575073
        forma.cara(1).vertice(2).y = 0.35
        forma.cara(1).vertice(2).z = 0.35

        forma.cara(1).vertice(3).x = -0.0499999967575073
        forma.cara(1).vertice(3).y = -0.35
        forma.cara(1).vertice(3).z = 0.35

        forma.cara(1).vertice(4).x = -0.473399996757507
        forma.cara(1).vertice(4).y = -0.05
        forma.cara(1).vertice(4).z = 0.05
        '-----------------------------------------------------------------------------------
        forma.cara(2).numero_de_vertices = 4

        ' Horn wall on the -y side: both throat corners have y = -0.05 and both mouth corners have
        ' y = -0.35.
        forma.cara(2).vertice(1).x = -0.0499999967575073
        forma.cara(2).vertice(1).y = -0.35
        forma.cara(2).vertice(1).z = -0.35

        forma.cara(2).vertice(2).x = -0.473399996757507
        forma.cara(2).vertice(2).y = -0.05
        forma.cara(2).vertice(2).z = -0.05


        forma.cara(2).vertice(3).x = -0.473399996757507
        forma.cara(2).vertice(3).y = -0.05
        forma.cara(2).vertice(3).z = 0.05

        forma.cara(2).vertice(4).x = -0.0499999967575073
        forma.cara(2).vertice(4).y = -0.35
        forma.cara(2).vertice(4).z = 0.35
        '-----------------------------------------------------------------------------------
        forma.cara(3).numero_de_vertices = 4

        ' Horn wall on the -z side, the mirror of face 1 across z = 0.
        forma.cara(3).vertice(1).x = -0.0499999967575073
        forma.cara(3).vertice(1).y = 0.35
        forma.cara(3).vertice(1).z = -0.35

        forma.cara(3).vertice(2).x = -0.473399996757507
        forma.cara(3).vertice(2).y = 0.05
        forma.cara(3).vertice(2).z = -0.05


        forma.cara(3).vertice(3).x = -0.473399996757507
        forma.cara(3).vertice(3).y = -0.05
        forma.cara(3).vertice(3).z = -0.05

        forma.cara(3).vertice(4).x = -0.0499999967575073
        forma.cara(3).vertice(4).y = -0.35
        forma.cara(3).vertice(4).z = -0.35
        '-----------------------------------------------------------------------------------
        forma.cara(4).numero_de_vertices = 4

        ' Horn wall on the +y side. No face lies in the plane x = -0.4734 or x = -0.05, so the
        ' throat and mouth stay open.
        forma.cara(4).vertice(1).x = -0.473399996757507
        forma.cara(4).vertice(1).y = 0.05
        forma.cara(4).vertice(1).z = -0.05

        forma.cara(4).vertice(2).x = -0.0499999967575073
        forma.cara(4).vertice(2).y = 0.35
        forma.cara(4).vertice(2).z = -0.35


        forma.cara(4).vertice(3).x = -0.0499999967575073
        forma.cara(4).vertice(3).y = 0.35
        forma.cara(4).vertice(3).z = 0.35

        forma.cara(4).vertice(4).x = -0.473399996757507
        forma.cara(4).vertice(4).y = 0.05
        forma.cara(4).vertice(4).z = 0.05
        '-----------------------------------------------------------------------------------

        forma.cara(5).numero_de_vertices = 4

        ' Faces 5, 6, 17, 18 and 19 form the cabinet. Seen from the side, it is a trapezoid
        ' narrowing from y = ±0.35 at x = -0.05 to y = ±0.075 at the back, x = -0.65. This is the
        ' side panel in the plane z = -0.35.
        forma.cara(5).vertice(1).x = -0.649999996757507
        forma.cara(5).vertice(1).y = 0.075
        forma.cara(5).vertice(1).z = -0.35

        forma.cara(5).vertice(2).x = -0.0499999967575073
        forma.cara(5).vertice(2).y = 0.35
        forma.cara(5).vertice(2).z = -0.35

        forma.cara(5).vertice(3).x = -0.0499999967575073
        forma.cara(5).vertice(3).y = -0.35
        forma.cara(5).vertice(3).z = -0.35

        forma.cara(5).vertice(4).x = -0.649999996757507
        forma.cara(5).vertice(4).y = -0.075
        forma.cara(5).vertice(4).z = -0.35
        '-----------------------------------------------------------------------------------
        forma.cara(6).numero_de_vertices = 4

        ' Top panel, slanting from y = 0.35 at the front to y = 0.075 at the back across the full
        ' width z = ±0.35; it drops 0.275 over 0.6 along x.
        forma.cara(6).vertice(1).x = -0.0499999967575073
        forma.cara(6).vertice(1).y = 0.35
        forma.cara(6).vertice(1).z = -0.35

        forma.cara(6).vertice(2).x = -0.649999996757507
        forma.cara(6).vertice(2).y = 0.075
        forma.cara(6).vertice(2).z = -0.35


        forma.cara(6).vertice(3).x = -0.649999996757507
        forma.cara(6).vertice(3).y = 0.075
        forma.cara(6).vertice(3).z = 0.35

        forma.cara(6).vertice(4).x = -0.0499999967575073
        forma.cara(6).vertice(4).y = 0.35
        forma.cara(6).vertice(4).z = 0.35
        '-----------------------------------------------------------------------------------

        forma.cara(7).numero_de_vertices = 4

        ' Faces 7, 8, 20 and 21 form a rim 0.05 deep, from x = -0.05 to x within 1e-8 of zero,
        ' around the mouth. This is its side at z = -0.35, in line with the cabinet side panel.
        forma.cara(7).vertice(1).x = -0.0499999967575073
        forma.cara(7).vertice(1).y = 0.35
        forma.cara(7).vertice(1).z = -0.35

        forma.cara(7).vertice(2).x = 0.00000000324249266325793
        forma.cara(7).vertice(2).y = 0.35
        forma.cara(7).vertice(2).z = -0.35

        forma.cara(7).vertice(3).x = 0.00000000324249266325793
        forma.cara(7).vertice(3).y = -0.35
        forma.cara(7).vertice(3).z = -0.35

        forma.cara(7).vertice(4).x = -0.0499999967575073
        forma.cara(7).vertice(4).y = -0.35
        forma.cara(7).vertice(4).z = -0.35
        '-----------------------------------------------------------------------------------

        forma.cara(8).numero_de_vertices = 4

        ' Rim top at y = 0.35, spanning z = ±0.35.
        forma.cara(8).vertice(1).x = 0.00000000324249266325793
        forma.cara(8).vertice(1).y = 0.35
        forma.cara(8).vertice(1).z = -0.35

        forma.cara(8).vertice(2).x = -0.0499999967575073
        forma.cara(8).vertice(2).y = 0.35
        forma.cara(8).vertice(2).z = -0.35

        forma.cara(8).vertice(3).x = -0.0499999967575073
        forma.cara(8).vertice(3).y = 0.35
        forma.cara(8).vertice(3).z = 0.35

        forma.cara(8).vertice(4).x = 0.00000000324249266325793
        forma.cara(8).vertice(4).y = 0.35
        forma.cara(8).vertice(4).z = 0.35
        '-----------------------------------------------------------------------------------
        forma.cara(9).numero_de_vertices = 4

        ' Faces 9 to 16 and 22 form a wedge beside the cabinet, starting at z = -0.3552, a gap of
        ' 0.0052 from the side panel at z = -0.35. This inner face is the side trapezoid grown
        ' slightly: x runs from -0.657 to -0.027, and y reaches ±0.08 at the back and ±0.355 at
        ' the front.
        forma.cara(9).vertice(1).x = -0.656999997502565
        forma.cara(9).vertice(1).y = 0.08
        forma.cara(9).vertice(1).z = -0.355199973773956

        forma.cara(9).vertice(2).x = -0.0269999975025653
        forma.cara(9).vertice(2).y = 0.355
        forma.cara(9).vertice(2).z = -0.355199973773956


        forma.cara(9).vertice(3).x = -0.0269999975025653
        forma.cara(9).vertice(3).y = -0.355
        forma.cara(9).vertice(3).z = -0.355199973773956

        forma.cara(9).vertice(4).x = -0.656999997502565
        forma.cara(9).vertice(4).y = -0.08
        forma.cara(9).vertice(4).z = -0.355199973773956
        '-----------------------------------------------------------------------------------
        forma.cara(10).numero_de_vertices = 4

        ' Back face of the wedge in the plane x = -0.657: 0.16 tall (y = ±0.08), running in z from
        ' -0.3552 to -0.63525.
        forma.cara(10).vertice(1).x = -0.656999997502565
        forma.cara(10).vertice(1).y = -0.08
        forma.cara(10).vertice(1).z = -0.355199973773956

        forma.cara(10).vertice(2).x = -0.656999997502565
        forma.cara(10).vertice(2).y = -0.08
        forma.cara(10).vertice(2).z = -0.635249973773956

        forma.cara(10).vertice(3).x = -0.656999997502565
        forma.cara(10).vertice(3).y = 0.08
        forma.cara(10).vertice(3).z = -0.635249973773956

        forma.cara(10).vertice(4).x = -0.656999997502565
        forma.cara(10).vertice(4).y = 0.08
        forma.cara(10).vertice(4).z = -0.355199973773956
        '-----------------------------------------------------------------------------------
        forma.cara(11).numero_de_vertices = 4

        ' Outer face of the wedge, from the back edge at z = -0.63525 to the front edge at z =
        ' -0.6902. The wedge is therefore 0.28005 thick at the back and 0.335 thick at the front
        ' (0.6902 - 0.3552).
        forma.cara(11).vertice(1).x = -0.0669999975025653
        forma.cara(11).vertice(1).y = 0.355
        forma.cara(11).vertice(1).z = -0.690199973773956

        forma.cara(11).vertice(2).x = -0.656999997502565
        forma.cara(11).vertice(2).y = 0.08
        forma.cara(11).vertice(2).z = -0.635249973773956

        forma.cara(11).vertice(3).x = -0.656999997502565
        forma.cara(11).vertice(3).y = -0.08
        forma.cara(11).vertice(3).z = -0.635249973773956

        forma.cara(11).vertice(4).x = -0.0669999975025653
        forma.cara(11).vertice(4).y = -0.355
        forma.cara(11).vertice(4).z = -0.690199973773956
        '-----------------------------------------------------------------------------------
        forma.cara(12).numero_de_vertices = 3

        ' Faces 12 and 13 are triangles that together cover the upper slanted side of the wedge.
        ' Its four corners do not share one plane; for example, the corner (-0.067, 0.355,
        ' -0.6902) misses the plane of the other three by about 0.003 along that plane's normal,
        ' while each triangle is flat.
        forma.cara(12).vertice(1).x = -0.656999997502565
        forma.cara(12).vertice(1).y = 0.08
        forma.cara(12).vertice(1).z = -0.355199973773956


        forma.cara(12).vertice(2).x = -0.0669999975025653
        forma.cara(12).vertice(2).y = 0.355
        forma.cara(12).vertice(2).z = -0.690199973773956

        forma.cara(12).vertice(3).x = -0.0269999975025653
        forma.cara(12).vertice(3).y = 0.355
        forma.cara(12).vertice(3).z = -0.355199973773956
        '-----------------------------------------------------------------------------------
        forma.cara(13).numero_de_vertices = 3

        ' Second upper triangle. It shares the edge from (-0.067, 0.355, -0.6902) to (-0.657,
        ' 0.08, -0.3552) with face 12.
        forma.cara(13).vertice(1).x = -0.0669999975025653
        forma.cara(13).vertice(1).y = 0.355
        forma.cara(13).vertice(1).z = -0.690199973773956

        forma.cara(13).vertice(2).x = -0.656999997502565
        forma.cara(13).vertice(2).y = 0.08
        forma.cara(13).vertice(2).z = -0.355199973773956

        forma.cara(13).vertice(3).x = -0.656999997502565
        forma.cara(13).vertice(3).y = 0.08
        forma.cara(13).vertice(3).z = -0.635249973773956
        '-----------------------------------------------------------------------------------

        forma.cara(14).numero_de_vertices = 3

        ' Faces 14 and 15 cover the lower slanted side in the same way, mirroring faces 12 and 13
        ' across y = 0.
        forma.cara(14).vertice(1).x = -0.0669999975025653
        forma.cara(14).vertice(1).y = -0.355
        forma.cara(14).vertice(1).z = -0.690199973773956


        forma.cara(14).vertice(2).x = -0.656999997502565
        forma.cara(14).vertice(2).y = -0.08
        forma.cara(14).vertice(2).z = -0.355199973773956

        forma.cara(14).vertice(3).x = -0.0269999975025653
        forma.cara(14).vertice(3).y = -0.355
        forma.cara(14).vertice(3).z = -0.355199973773956
        '-----------------------------------------------------------------------------------

        forma.cara(15).numero_de_vertices = 3

        ' Second lower triangle, sharing the diagonal edge with face 14.
        forma.cara(15).vertice(1).x = -0.656999997502565
        forma.cara(15).vertice(1).y = -0.08
        forma.cara(15).vertice(1).z = -0.355199973773956


        forma.cara(15).vertice(2).x = -0.0669999975025653
        forma.cara(15).vertice(2).y = -0.355
        forma.cara(15).vertice(2).z = -0.690199973773956

        forma.cara(15).vertice(3).x = -0.656999997502565
        forma.cara(15).vertice(3).y = -0.08
        forma.cara(15).vertice(3).z = -0.635249973773956
        '-----------------------------------------------------------------------------------
        forma.cara(16).numero_de_vertices = 4

        ' Face 16 lies inside the wedge and joins its two diagonal edges. These run from the inner
        ' back corners at x = -0.657, z = -0.3552 to the outer front corners at x = -0.067, z =
        ' -0.6902, the same corners used by the shared edges of faces 12 to 15.
        forma.cara(16).vertice(1).x = -0.0669999975025653
        forma.cara(16).vertice(1).y = -0.355
        forma.cara(16).vertice(1).z = -0.690199973773956


        forma.cara(16).vertice(2).x = -0.656999997502565
        forma.cara(16).vertice(2).y = -0.08
        forma.cara(16).vertice(2).z = -0.355199973773956

        forma.cara(16).vertice(3).x = -0.656999997502565
        forma.cara(16).vertice(3).y = 0.08
        forma.cara(16).vertice(3).z = -0.355199973773956

        forma.cara(16).vertice(4).x = -0.0669999975025653
        forma.cara(16).vertice(4).y = 0.355
        forma.cara(16).vertice(4).z = -0.690199973773956
        '-----------------------------------------------------------------------------------

        forma.cara(17).numero_de_vertices = 4

        ' Cabinet side panel at z = +0.35, the mirror of face 5 across z = 0.
        forma.cara(17).vertice(1).x = -0.649999996757507
        forma.cara(17).vertice(1).y = -0.075
        forma.cara(17).vertice(1).z = 0.35


        forma.cara(17).vertice(2).x = -0.0499999967575073
        forma.cara(17).vertice(2).y = -0.35
        forma.cara(17).vertice(2).z = 0.35

        forma.cara(17).vertice(3).x = -0.0499999967575073
        forma.cara(17).vertice(3).y = 0.35
        forma.cara(17).vertice(3).z = 0.35

        forma.cara(17).vertice(4).x = -0.649999996757507
        forma.cara(17).vertice(4).y = 0.075
        forma.cara(17).vertice(4).z = 0.35
        '-----------------------------------------------------------------------------------
        forma.cara(18).numero_de_vertices = 4

        ' Cabinet bottom panel, the mirror of the top panel (face 6) across y = 0.
        forma.cara(18).vertice(1).x = -0.0499999967575073
        forma.cara(18).vertice(1).y = -0.35
        forma.cara(18).vertice(1).z = 0.35

        forma.cara(18).vertice(2).x = -0.649999996757507
        forma.cara(18).vertice(2).y = -0.075
        forma.cara(18).vertice(2).z = 0.35


        forma.cara(18).vertice(3).x = -0.649999996757507
        forma.cara(18).vertice(3).y = -0.075
        forma.cara(18).vertice(3).z = -0.35

        forma.cara(18).vertice(4).x = -0.0499999967575073
        forma.cara(18).vertice(4).y = -0.35
        forma.cara(18).vertice(4).z = -0.35
        '-----------------------------------------------------------------------------------
        forma.cara(19).numero_de_vertices = 4

        ' Back panel in the plane x = -0.65, 0.15 tall (y = ±0.075) and 0.7 wide (z = ±0.35). It
        ' closes the trapezoid that the side panels outline.
        forma.cara(19).vertice(1).x = -0.649999996757507
        forma.cara(19).vertice(1).y = -0.075
        forma.cara(19).vertice(1).z = 0.35

        forma.cara(19).vertice(2).x = -0.649999996757507
        forma.cara(19).vertice(2).y = 0.075
        forma.cara(19).vertice(2).z = 0.35


        forma.cara(19).vertice(3).x = -0.649999996757507
        forma.cara(19).vertice(3).y = 0.075
        forma.cara(19).vertice(3).z = -0.35

        forma.cara(19).vertice(4).x = -0.649999996757507
        forma.cara(19).vertice(4).y = -0.075
        forma.cara(19).vertice(4).z = -0.35
        '-----------------------------------------------------------------------------------
        forma.cara(20).numero_de_vertices = 4

        ' Rim side at z = +0.35, mirroring face 7.
        forma.cara(20).vertice(1).x = -0.0499999967575073
        forma.cara(20).vertice(1).y = -0.35
        forma.cara(20).vertice(1).z = 0.35

        forma.cara(20).vertice(2).x = 0.00000000324249266325793
        forma.cara(20).vertice(2).y = -0.35
        forma.cara(20).vertice(2).z = 0.35

        forma.cara(20).vertice(3).x = 0.00000000324249266325793
        forma.cara(20).vertice(3).y = 0.35
        forma.cara(20).vertice(3).z = 0.35

        forma.cara(20).vertice(4).x = -0.0499999967575073
        forma.cara(20).vertice(4).y = 0.35
        forma.cara(20).vertice(4).z = 0.35
        '-----------------------------------------------------------------------------------

        forma.cara(21).numero_de_vertices = 4

        ' Rim bottom at y = -0.35, mirroring face 8. With faces 7, 8 and 20, it surrounds the
        ' mouth on all four sides.
        forma.cara(21).vertice(1).x = 0.00000000324249266325793
        forma.cara(21).vertice(1).y = -0.35
        forma.cara(21).vertice(1).z = 0.35

        forma.cara(21).vertice(2).x = -0.0499999967575073
        forma.cara(21).vertice(2).y = -0.35
        forma.cara(21).vertice(2).z = 0.35

        forma.cara(21).vertice(3).x = -0.0499999967575073
        forma.cara(21).vertice(3).y = -0.35
        forma.cara(21).vertice(3).z = -0.35

        forma.cara(21).vertice(4).x = 0.00000000324249266325793
        forma.cara(21).vertice(4).y = -0.35
        forma.cara(21).vertice(4).z = -0.35
        '-----------------------------------------------------------------------------------

        forma.cara(22).numero_de_vertices = 4

        ' Wedge face toward positive x, spanning y = ±0.355 and slanting from x = -0.027 at z =
        ' -0.3552 to x = -0.067 at z = -0.6902. It meets the inner face, the outer face and the
        ' inner face 16 along their front edges.
        forma.cara(22).vertice(1).x = -0.0269999975025653
        forma.cara(22).vertice(1).y = 0.355
        forma.cara(22).vertice(1).z = -0.355199973773956


        forma.cara(22).vertice(2).x = -0.0669999975025653
        forma.cara(22).vertice(2).y = 0.355
        forma.cara(22).vertice(2).z = -0.690199973773956


        forma.cara(22).vertice(3).x = -0.0669999975025653
        forma.cara(22).vertice(3).y = -0.355
        forma.cara(22).vertice(3).z = -0.690199973773956


        forma.cara(22).vertice(4).x = -0.0269999975025653
        forma.cara(22).vertice(4).y = -0.355
        forma.cara(22).vertice(4).z = -0.355199973773956

        '#########################


    End Sub


End Class
