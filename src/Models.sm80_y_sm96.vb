' Registers two speaker models in the shared speakerModel table and gives each a polygonal cabinet
' outline. sm80 and sm96 follow the same steps. Each increments the shared counter
' numero_de_modelos_speaker and creates a Model in the slot the counter now names. It sets the
' ratings and passes an embedded text resource, with that same index, to
' lee_txt_y_cargalo_a_modelo_caja_numero. It then fills forma face by face with literal vertex
' coordinates. Every step reads the counter, so nothing else may change it while a routine runs,
' and the order in which the routines are called decides which slot each model gets.
Partial Public Class Models
    ''' <summary>
    ''' Builds the "SM80" entry. Its outline is an eight-face prism whose six-sided cross-section
    ''' lies in the x-y plane and is extruded along z from -0.32 to 0.32.
    ''' </summary>
    Private Shared Sub sm80()
        ' The counter is advanced before it is used, so it holds the highest filled slot. If it
        ' starts at 0, the first model registered lands at index 1.
        numero_de_modelos_speaker = numero_de_modelos_speaker + 1

        speakerModel(numero_de_modelos_speaker) = New Model("SM80")
        With speakerModel(numero_de_modelos_speaker)
            .numeroDeListaEnDirect = numero_de_modelos_speaker
            .setMaxSpl(140)
            ' The stored weight is 65 multiplied by Constantes.factorLibrasKg, so changing that
            ' constant changes the weight of every model set this way.
            .setPesoKg(Constantes.factorLibrasKg * 65)
            .setPowerRating(800)

            ' The resource string is wrapped in a StringReader so the loader receives it as a
            ' TextReader. The same slot index is passed so the loaded data goes into this model.
            Dim lector_txt As New System.IO.StringReader(My.Resources.sm80)
            lee_txt_y_cargalo_a_modelo_caja_numero(lector_txt, numero_de_modelos_speaker)
            ' The reader is closed as soon as the loader returns, so the loader must finish
            ' reading it before then.
            lector_txt.Close()

        End With

        ' This block runs after the text load, so any data the loader put in these faces of forma
        ' is overwritten here.
        With speakerModel(numero_de_modelos_speaker).forma
            ' Faces are filled at indices 1 through numero_de_caras, and each face fills vertice
            ' from 1 to its own numero_de_vertices. Keep each count in step with the entries when
            ' editing the shape.
            .numero_de_caras = 8
            ' Face 1 is the back, in the plane x ≈ -0.32. It is 0.21 across in y (-0.105 to 0.105)
            ' and 0.64 in z. In every face the vertices run in order around the edge, so each
            ' consecutive pair, and the last with the first, forms an edge.
            .cara(1).numero_de_vertices = 4
            .cara(1).vertice(1).x = -0.319999998211861
            .cara(1).vertice(1).y = 0.105
            .cara(1).vertice(1).z = 0.32
            .cara(1).vertice(2).x = -0.319999998211861
            .cara(1).vertice(2).y = -0.105
            .cara(1).vertice(2).z = 0.32
            .cara(1).vertice(3).x = -0.319999998211861
            .cara(1).vertice(3).y = -0.105
            .cara(1).vertice(3).z = -0.32
            .cara(1).vertice(4).x = -0.319999998211861
            .cara(1).vertice(4).y = 0.105
            .cara(1).vertice(4).z = -0.32
            ' Face 2 is the end cap at z = 0.32. Its outline starts at the narrow back (y ±0.105),
            ' slopes out to y = 0.31 at x = -0.03, runs to the front at x ≈ 0, and returns down
            ' the other side.
            .cara(2).numero_de_vertices = 6
            .cara(2).vertice(1).x = -0.319999998211861
            .cara(2).vertice(1).y = -0.105
            .cara(2).vertice(1).z = 0.32
            .cara(2).vertice(2).x = -0.319999998211861
            .cara(2).vertice(2).y = 0.105
            .cara(2).vertice(2).z = 0.32
            .cara(2).vertice(3).x = -0.0299999982118607
            .cara(2).vertice(3).y = 0.31
            .cara(2).vertice(3).z = 0.32
            .cara(2).vertice(4).x = 0.00000000178813934492705
            .cara(2).vertice(4).y = 0.31
            .cara(2).vertice(4).z = 0.32
            .cara(2).vertice(5).x = 0.00000000178813934492705
            .cara(2).vertice(5).y = -0.31
            .cara(2).vertice(5).z = 0.32
            .cara(2).vertice(6).x = -0.0299999982118607
            .cara(2).vertice(6).y = -0.31
            .cara(2).vertice(6).z = 0.32
            ' Face 3 is the front, where x is effectively 0. It spans 0.62 in y by 0.64 in z, the
            ' largest face.
            .cara(3).numero_de_vertices = 4
            .cara(3).vertice(1).x = 0.00000000178813934492705
            .cara(3).vertice(1).y = 0.31
            .cara(3).vertice(1).z = 0.32
            .cara(3).vertice(2).x = 0.00000000178813934492705
            .cara(3).vertice(2).y = 0.31
            .cara(3).vertice(2).z = -0.32
            .cara(3).vertice(3).x = 0.00000000178813934492705
            .cara(3).vertice(3).y = -0.31
            .cara(3).vertice(3).z = -0.32
            .cara(3).vertice(4).x = 0.00000000178813934492705
            .cara(3).vertice(4).y = -0.31
            .cara(3).vertice(4).z = 0.32
            ' Face 4 is a strip at y = 0.31, only 0.03 deep in x, between the front and the start
            ' of the slope. Face 7 mirrors it at y = -0.31.
            .cara(4).numero_de_vertices = 4
            .cara(4).vertice(1).x = 0.00000000178813934492705
            .cara(4).vertice(1).y = 0.31
            .cara(4).vertice(1).z = -0.32
            .cara(4).vertice(2).x = 0.00000000178813934492705
            .cara(4).vertice(2).y = 0.31
            .cara(4).vertice(2).z = 0.32
            .cara(4).vertice(3).x = -0.0299999982118607
            .cara(4).vertice(3).y = 0.31
            .cara(4).vertice(3).z = 0.32
            .cara(4).vertice(4).x = -0.0299999982118607
            .cara(4).vertice(4).y = 0.31
            .cara(4).vertice(4).z = -0.32
            ' Face 5 is the slope from the back edge at y = 0.105 up to y = 0.31, rising 0.205
            ' over 0.29 in x. Face 8 mirrors it below.
            .cara(5).numero_de_vertices = 4
            .cara(5).vertice(1).x = -0.319999998211861
            .cara(5).vertice(1).y = 0.105
            .cara(5).vertice(1).z = -0.32
            .cara(5).vertice(2).x = -0.0299999982118607
            .cara(5).vertice(2).y = 0.31
            .cara(5).vertice(2).z = -0.32
            .cara(5).vertice(3).x = -0.0299999982118607
            .cara(5).vertice(3).y = 0.31
            .cara(5).vertice(3).z = 0.32
            .cara(5).vertice(4).x = -0.319999998211861
            .cara(5).vertice(4).y = 0.105
            .cara(5).vertice(4).z = 0.32
            ' Face 6 is the same outline as face 2, moved to z = -0.32 and listed in reverse
            ' order. The two caps therefore have opposite winding.
            .cara(6).numero_de_vertices = 6
            .cara(6).vertice(1).x = -0.0299999982118607
            .cara(6).vertice(1).y = 0.31
            .cara(6).vertice(1).z = -0.32
            .cara(6).vertice(2).x = -0.319999998211861
            .cara(6).vertice(2).y = 0.105
            .cara(6).vertice(2).z = -0.32
            .cara(6).vertice(3).x = -0.319999998211861
            .cara(6).vertice(3).y = -0.105
            .cara(6).vertice(3).z = -0.32
            .cara(6).vertice(4).x = -0.0299999982118607
            .cara(6).vertice(4).y = -0.31
            .cara(6).vertice(4).z = -0.32
            .cara(6).vertice(5).x = 0.00000000178813934492705
            .cara(6).vertice(5).y = -0.31
            .cara(6).vertice(5).z = -0.32
            .cara(6).vertice(6).x = 0.00000000178813934492705
            .cara(6).vertice(6).y = 0.31
            .cara(6).vertice(6).z = -0.32
            .cara(7).numero_de_vertices = 4
            .cara(7).vertice(1).x = -0.0299999982118607
            .cara(7).vertice(1).y = -0.31
            .cara(7).vertice(1).z = 0.32
            .cara(7).vertice(2).x = 0.00000000178813934492705
            .cara(7).vertice(2).y = -0.31
            .cara(7).vertice(2).z = 0.32
            .cara(7).vertice(3).x = 0.00000000178813934492705
            .cara(7).vertice(3).y = -0.31
            .cara(7).vertice(3).z = -0.32
            .cara(7).vertice(4).x = -0.0299999982118607
            .cara(7).vertice(4).y = -0.31
            .cara(7).vertice(4).z = -0.32
            .cara(8).numero_de_vertices = 4
            .cara(8).vertice(1).x = -0.319999998211861
            .cara(8).vertice(1).y = -0.105
            .cara(8).vertice(1).z = 0.32
            .cara(8).vertice(2).x = -0.0299999982118607
            .cara(8).vertice(2).y = -0.31
            .cara(8).vertice(2).z = 0.32
            .cara(8).vertice(3).x = -0.0299999982118607
            .cara(8).vertice(3).y = -0.31
            .cara(8).vertice(3).z = -0.32
            .cara(8).vertice(4).x = -0.319999998211861
            .cara(8).vertice(4).y = -0.105
            .cara(8).vertice(4).z = -0.32

        End With
    End Sub
    ''' <summary>
    ''' Builds the "SM96" entry the same way. Its outline is a nine-face wedge whose profile lies in
    ''' the x-z plane and runs along y from -0.395 to 0.395, with a shallow recess in the front.
    ''' </summary>
    Private Shared Sub sm96()
        numero_de_modelos_speaker = numero_de_modelos_speaker + 1

        speakerModel(numero_de_modelos_speaker) = New Model("SM96")
        With speakerModel(numero_de_modelos_speaker)
            .numeroDeListaEnDirect = numero_de_modelos_speaker
            .setMaxSpl(135)
            .setPesoKg(Constantes.factorLibrasKg * 73)
            .setPowerRating(800)

            Dim lector_txt As New System.IO.StringReader(My.Resources.sm96)
            lee_txt_y_cargalo_a_modelo_caja_numero(lector_txt, numero_de_modelos_speaker)
            lector_txt.Close()

        End With

        With speakerModel(numero_de_modelos_speaker).forma
            ' Faces 1 to 4 are triangles and faces 5 to 9 are quadrilaterals. Each face's
            ' numero_de_vertices must match the number of vertices filled for it.
            .numero_de_caras = 9
            ' Faces 1 to 4 form an inward pyramid on the front. Each triangle takes one edge of
            ' the front rectangle (x ≈ 0, y ±0.395, z ±0.265). All four meet at the apex (-0.07,
            ' 0, 0), which sits 0.07 behind the front plane.
            .cara(1).numero_de_vertices = 3
            .cara(1).vertice(1).x = -0.000000000298023217215615
            .cara(1).vertice(1).y = -0.395
            .cara(1).vertice(1).z = 0.265
            .cara(1).vertice(2).x = -0.0700000002980232
            .cara(1).vertice(2).y = 0
            .cara(1).vertice(2).z = 0
            .cara(1).vertice(3).x = -0.000000000298023217215615
            .cara(1).vertice(3).y = -0.395
            .cara(1).vertice(3).z = -0.265
            .cara(2).numero_de_vertices = 3
            .cara(2).vertice(1).x = -0.0700000002980232
            .cara(2).vertice(1).y = 0
            .cara(2).vertice(1).z = 0
            .cara(2).vertice(2).x = -0.000000000298023217215615
            .cara(2).vertice(2).y = -0.395
            .cara(2).vertice(2).z = 0.265
            .cara(2).vertice(3).x = -0.000000000298023217215615
            .cara(2).vertice(3).y = 0.395
            .cara(2).vertice(3).z = 0.265
            .cara(3).numero_de_vertices = 3
            .cara(3).vertice(1).x = -0.000000000298023217215615
            .cara(3).vertice(1).y = 0.395
            .cara(3).vertice(1).z = -0.265
            .cara(3).vertice(2).x = -0.0700000002980232
            .cara(3).vertice(2).y = 0
            .cara(3).vertice(2).z = 0
            .cara(3).vertice(3).x = -0.000000000298023217215615
            .cara(3).vertice(3).y = 0.395
            .cara(3).vertice(3).z = 0.265
            .cara(4).numero_de_vertices = 3
            .cara(4).vertice(1).x = -0.0700000002980232
            .cara(4).vertice(1).y = 0
            .cara(4).vertice(1).z = 0
            .cara(4).vertice(2).x = -0.000000000298023217215615
            .cara(4).vertice(2).y = 0.395
            .cara(4).vertice(2).z = -0.265
            .cara(4).vertice(3).x = -0.000000000298023217215615
            .cara(4).vertice(3).y = -0.395
            .cara(4).vertice(3).z = -0.265
            ' Face 5 is the side at y = 0.395, a trapezoid. It is 0.53 tall in z at the front
            ' (-0.265 to 0.265) and 0.34 at the back (-0.265 to 0.075). Face 7 has the same shape
            ' at y = -0.395.
            .cara(5).numero_de_vertices = 4
            .cara(5).vertice(1).x = -0.390000000298023
            .cara(5).vertice(1).y = 0.395
            .cara(5).vertice(1).z = -0.265
            .cara(5).vertice(2).x = -0.000000000298023217215615
            .cara(5).vertice(2).y = 0.395
            .cara(5).vertice(2).z = -0.265
            .cara(5).vertice(3).x = -0.000000000298023217215615
            .cara(5).vertice(3).y = 0.395
            .cara(5).vertice(3).z = 0.265
            .cara(5).vertice(4).x = -0.390000000298023
            .cara(5).vertice(4).y = 0.395
            .cara(5).vertice(4).z = 0.075
            ' Face 6 lies flat at z = -0.265. It is 0.39 deep in x and 0.79 across in y.
            .cara(6).numero_de_vertices = 4
            .cara(6).vertice(1).x = -0.000000000298023217215615
            .cara(6).vertice(1).y = 0.395
            .cara(6).vertice(1).z = -0.265
            .cara(6).vertice(2).x = -0.390000000298023
            .cara(6).vertice(2).y = 0.395
            .cara(6).vertice(2).z = -0.265
            .cara(6).vertice(3).x = -0.390000000298023
            .cara(6).vertice(3).y = -0.395
            .cara(6).vertice(3).z = -0.265
            .cara(6).vertice(4).x = -0.000000000298023217215615
            .cara(6).vertice(4).y = -0.395
            .cara(6).vertice(4).z = -0.265
            .cara(7).numero_de_vertices = 4
            .cara(7).vertice(1).x = -0.390000000298023
            .cara(7).vertice(1).y = -0.395
            .cara(7).vertice(1).z = 0.075
            .cara(7).vertice(2).x = -0.000000000298023217215615
            .cara(7).vertice(2).y = -0.395
            .cara(7).vertice(2).z = 0.265
            .cara(7).vertice(3).x = -0.000000000298023217215615
            .cara(7).vertice(3).y = -0.395
            .cara(7).vertice(3).z = -0.265
            .cara(7).vertice(4).x = -0.390000000298023
            .cara(7).vertice(4).y = -0.395
            .cara(7).vertice(4).z = -0.265
            ' Face 8 is the slope that closes the wedge. It falls from z = 0.265 at the front to z
            ' = 0.075 at the back, a drop of 0.19 over a depth of 0.39, across the full 0.79 in y.
            .cara(8).numero_de_vertices = 4
            .cara(8).vertice(1).x = -0.000000000298023217215615
            .cara(8).vertice(1).y = -0.395
            .cara(8).vertice(1).z = 0.265
            .cara(8).vertice(2).x = -0.390000000298023
            .cara(8).vertice(2).y = -0.395
            .cara(8).vertice(2).z = 0.075
            .cara(8).vertice(3).x = -0.390000000298023
            .cara(8).vertice(3).y = 0.395
            .cara(8).vertice(3).z = 0.075
            .cara(8).vertice(4).x = -0.000000000298023217215615
            .cara(8).vertice(4).y = 0.395
            .cara(8).vertice(4).z = 0.265
            ' Face 9 is the back at x ≈ -0.39, 0.79 in y by 0.34 in z. It matches the short edges
            ' of faces 5 and 7.
            .cara(9).numero_de_vertices = 4
            .cara(9).vertice(1).x = -0.390000000298023
            .cara(9).vertice(1).y = -0.395
            .cara(9).vertice(1).z = 0.075
            .cara(9).vertice(2).x = -0.390000000298023
            .cara(9).vertice(2).y = -0.395
            .cara(9).vertice(2).z = -0.265
            .cara(9).vertice(3).x = -0.390000000298023
            .cara(9).vertice(3).y = 0.395
            .cara(9).vertice(3).z = -0.265
            .cara(9).vertice(4).x = -0.390000000298023
            .cara(9).vertice(4).y = 0.395
            .cara(9).vertice(4).z = 0.075
        End With

    End Sub
End Class
