' Registers the SM100B model in the shared speakerModel table and builds its enclosure outline. It
' takes the next slot by incrementing numero_de_modelos_speaker, sets mass and power, and passes
' the embedded sm100b text resource to the SPL loader for that slot. It then hard-codes ten planar
' faces. Six form an axis-aligned box 0.5207 by 0.8509 by 0.4826 units, and four flat panels, one
' twelve-sided and three rectangular, sit just off its x = 0 face. A final pass mirrors x and
' shifts y and z, so the box is centred on the y and z axes with the panels on the positive-x
' side.
Partial Public Class Models



    ''' <summary>
    ''' Every call claims a fresh slot, so calling it twice registers two separate SM100B entries
    ''' rather than refreshing one.
    ''' </summary>
    Private Shared Sub sm100b()

        ' The counter is incremented before it is read, so slots are filled from 1 upward. This
        ' matches the 1-based face and vertex indexing used below.
        numero_de_modelos_speaker += 1

        Dim I As Integer = numero_de_modelos_speaker
        speakerModel(I) = New Model("SM100B")
        ' The mass is passed as 135 scaled by the shared factorLibrasKg factor rather than as a
        ' literal kilogram value.
        speakerModel(I).setPesoKg(135 * factorLibrasKg)
        speakerModel(I).setPowerRating(0)
        ' This records the model's own slot number on the model, so code holding only the Model
        ' object can find its position in speakerModel.
        speakerModel(I).numeroDeListaEnDirect = I

        Dim lector As New System.IO.StringReader(My.Resources.sm100b)


        'optimizado
        lee_txt_y_cargalo_a_modelo_caja_numeroVERSION2_SPL(lector, I)
        'optimizado

        lector.Close()

        With speakerModel(I)
            ' Faces are set in model coordinates first, with the box spanning x 0 to 0.5207, y 0
            ' to 0.8509 and z 0 to 0.4826. The loop at the end then moves every face at once.
            With .forma
                .numero_de_caras = 10

                ' This face is the z = 0 side of the box. numero_de_vertices is set first because
                ' the final loop reads it to decide how many vertices to move.
                .cara(1).numero_de_vertices = 4
                .cara(1).vertice(1).x = 0
                .cara(1).vertice(1).y = 0
                .cara(1).vertice(1).z = 0
                .cara(1).vertice(2).x = 5207 / 10000
                .cara(1).vertice(2).y = 0
                .cara(1).vertice(2).z = 0
                .cara(1).vertice(3).x = 5207 / 10000
                .cara(1).vertice(3).y = 8509 / 10000
                .cara(1).vertice(3).z = 0
                .cara(1).vertice(4).x = 0
                .cara(1).vertice(4).y = 8509 / 10000
                .cara(1).vertice(4).z = 0

                ' This face is the y = 0 side of the box.
                .cara(2).numero_de_vertices = 4
                .cara(2).vertice(1).x = 5207 / 10000
                .cara(2).vertice(1).y = 0
                .cara(2).vertice(1).z = 0
                .cara(2).vertice(2).x = 0
                .cara(2).vertice(2).y = 0
                .cara(2).vertice(2).z = 0
                .cara(2).vertice(3).x = 0
                .cara(2).vertice(3).y = 0
                .cara(2).vertice(3).z = 4826 / 10000
                .cara(2).vertice(4).x = 5207 / 10000
                .cara(2).vertice(4).y = 0
                .cara(2).vertice(4).z = 4826 / 10000

                ' This face is the x = 0.5207 side, the one opposite the panels.
                .cara(3).numero_de_vertices = 4
                .cara(3).vertice(1).x = 5207 / 10000
                .cara(3).vertice(1).y = 8509 / 10000
                .cara(3).vertice(1).z = 0
                .cara(3).vertice(2).x = 5207 / 10000
                .cara(3).vertice(2).y = 0
                .cara(3).vertice(2).z = 0
                .cara(3).vertice(3).x = 5207 / 10000
                .cara(3).vertice(3).y = 0
                .cara(3).vertice(3).z = 4826 / 10000
                .cara(3).vertice(4).x = 5207 / 10000
                .cara(3).vertice(4).y = 8509 / 10000
                .cara(3).vertice(4).z = 4826 / 10000

                ' This is a twelve-vertex polygon in the plane x = -0.0111125. Its y values run
                ' 0.324 to 0.527 and its z values 0.140 to 0.343, so it is centred near (0.4255,
                ' 0.2413). That is the middle of the box's y and z extents, with a radius of about
                ' 0.101.
                .cara(4).numero_de_vertices = 12
                .cara(4).vertice(1).x = -111125 / 10000000
                .cara(4).vertice(1).y = 0.522890329104813
                .cara(4).vertice(1).z = 0.275256478324405
                .cara(4).vertice(2).x = -111125 / 10000000
                .cara(4).vertice(2).y = 0.492857561195682
                .cara(4).vertice(2).z = 0.319427337404396
                .cara(4).vertice(3).x = -111125 / 10000000
                .cara(4).vertice(3).y = 0.444762991700417
                .cara(4).vertice(3).z = 0.342664039520086
                .cara(4).vertice(4).x = -111125 / 10000000
                .cara(4).vertice(4).y = 0.391493521675595
                .cara(4).vertice(4).z = 0.338740329104813
                .cara(4).vertice(5).x = -111125 / 10000000
                .cara(4).vertice(5).y = 0.347322662595604
                .cara(4).vertice(5).z = 0.308707561195682
                .cara(4).vertice(6).x = -111125 / 10000000
                .cara(4).vertice(6).y = 0.324085960479914
                .cara(4).vertice(6).z = 0.260612991700417
                .cara(4).vertice(7).x = -111125 / 10000000
                .cara(4).vertice(7).y = 0.328009670895187
                .cara(4).vertice(7).z = 0.207343521675595
                .cara(4).vertice(8).x = -111125 / 10000000
                .cara(4).vertice(8).y = 0.358042438804318
                .cara(4).vertice(8).z = 0.163172662595604
                .cara(4).vertice(9).x = -111125 / 10000000
                .cara(4).vertice(9).y = 0.406137008299583
                .cara(4).vertice(9).z = 0.139935960479914
                .cara(4).vertice(10).x = -111125 / 10000000
                .cara(4).vertice(10).y = 0.459406478324405
                .cara(4).vertice(10).z = 0.143859670895187
                .cara(4).vertice(11).x = -111125 / 10000000
                .cara(4).vertice(11).y = 0.503577337404396
                .cara(4).vertice(11).z = 0.173892438804318
                .cara(4).vertice(12).x = -111125 / 10000000
                .cara(4).vertice(12).y = 0.526814039520086
                .cara(4).vertice(12).z = 0.221987008299584

                ' This rectangle lies at x = -0.0047625 and spans y 0.0236 to 0.1966 and z 0.0114
                ' to 0.4639. It covers the low-y end of the front face.
                .cara(5).numero_de_vertices = 4
                .cara(5).vertice(1).x = -0.00476250000000018
                .cara(5).vertice(1).y = 0.196601994064311
                .cara(5).vertice(1).z = 0.463855609209383
                .cara(5).vertice(2).x = -0.00476250000000018
                .cara(5).vertice(2).y = 0.0235644940643108
                .cara(5).vertice(2).z = 0.463855609209383
                .cara(5).vertice(3).x = -0.00476250000000018
                .cara(5).vertice(3).y = 0.0235644940643108
                .cara(5).vertice(3).z = 0.0114181092093833
                .cara(5).vertice(4).x = -0.00476250000000018
                .cara(5).vertice(4).y = 0.196601994064311
                .cara(5).vertice(4).z = 0.0114181092093833

                ' This rectangle lies in the same plane as face 5 and spans y 0.6771 to 0.8327. It
                ' covers the high-y end of the front face.
                .cara(6).numero_de_vertices = 4
                .cara(6).vertice(1).x = -4762500 / 1000000000
                .cara(6).vertice(1).y = 0.832685927261484
                .cara(6).vertice(1).z = 0.465412879753454
                .cara(6).vertice(2).x = -4762500 / 1000000000
                .cara(6).vertice(2).y = 0.677110927261484
                .cara(6).vertice(2).z = 0.465412879753454
                .cara(6).vertice(3).x = -4762500 / 1000000000
                .cara(6).vertice(3).y = 0.677110927261484
                .cara(6).vertice(3).z = 0.00980037975345359
                .cara(6).vertice(4).x = -4762500 / 1000000000
                .cara(6).vertice(4).y = 0.832685927261484
                .cara(6).vertice(4).z = 0.00980037975345359

                ' This rectangle lies at x = -0.003175, slightly closer to the box than faces 5
                ' and 6. It spans y 0.2088 to 0.6660, the middle band between them.
                .cara(7).numero_de_vertices = 4
                .cara(7).vertice(1).x = -3175 / 1000000
                .cara(7).vertice(1).y = 0.665987798363241
                .cara(7).vertice(1).z = 0.465331664277465
                .cara(7).vertice(2).x = -3175 / 1000000
                .cara(7).vertice(2).y = 0.208787798363241
                .cara(7).vertice(2).z = 0.465331664277465
                .cara(7).vertice(3).x = -3175 / 1000000
                .cara(7).vertice(3).y = 0.208787798363241
                .cara(7).vertice(3).z = 0.00813166427746494
                .cara(7).vertice(4).x = -3175 / 1000000
                .cara(7).vertice(4).y = 0.665987798363241
                .cara(7).vertice(4).z = 0.00813166427746494

                ' This face is the z = 0.4826 side of the box, opposite face 1.
                .cara(8).numero_de_vertices = 4
                .cara(8).vertice(1).x = 0
                .cara(8).vertice(1).y = 0
                .cara(8).vertice(1).z = 4826 / 10000
                .cara(8).vertice(2).x = 0
                .cara(8).vertice(2).y = 8509 / 10000
                .cara(8).vertice(2).z = 4826 / 10000
                .cara(8).vertice(3).x = 5207 / 10000
                .cara(8).vertice(3).y = 8509 / 10000
                .cara(8).vertice(3).z = 4826 / 10000
                .cara(8).vertice(4).x = 5207 / 10000
                .cara(8).vertice(4).y = 0
                .cara(8).vertice(4).z = 4826 / 10000

                ' This face is the x = 0 side of the box, the face the four panels lie just in
                ' front of.
                .cara(9).numero_de_vertices = 4
                .cara(9).vertice(1).x = 0
                .cara(9).vertice(1).y = 8509 / 10000
                .cara(9).vertice(1).z = 4826 / 10000
                .cara(9).vertice(2).x = 0
                .cara(9).vertice(2).y = 0
                .cara(9).vertice(2).z = 4826 / 10000
                .cara(9).vertice(3).x = 0
                .cara(9).vertice(3).y = 0
                .cara(9).vertice(3).z = 0
                .cara(9).vertice(4).x = 0
                .cara(9).vertice(4).y = 8509 / 10000
                .cara(9).vertice(4).z = 0

                ' This face is the y = 0.8509 side of the box, opposite face 2.
                .cara(10).numero_de_vertices = 4
                .cara(10).vertice(1).x = 5207 / 10000
                .cara(10).vertice(1).y = 8509 / 10000
                .cara(10).vertice(1).z = 4826 / 10000
                .cara(10).vertice(2).x = 0
                .cara(10).vertice(2).y = 8509 / 10000
                .cara(10).vertice(2).z = 4826 / 10000
                .cara(10).vertice(3).x = 0
                .cara(10).vertice(3).y = 8509 / 10000
                .cara(10).vertice(3).z = 0
                .cara(10).vertice(4).x = 5207 / 10000
                .cara(10).vertice(4).y = 8509 / 10000
                .cara(10).vertice(4).z = 0

                ' The loop covers only faces 1 to numero_de_caras and, in each, vertices 1 to that
                ' face's numero_de_vertices. Any vertex slot beyond those counts is left
                ' untouched.
                For X As Integer = 1 To .numero_de_caras
                    For Y As Integer = 1 To .cara(X).numero_de_vertices
                        ' x is negated, so the box extends to negative x and the panels move to
                        ' positive x; for example -0.0111125 becomes 0.0111125. Subtracting 0.425
                        ' and 0.2413 centres y and z, so the corner (0.5207, 0.8509, 0.4826)
                        ' becomes (-0.5207, 0.4259, 0.2413).
                        .cara(X).vertice(Y).x *= -1 : .cara(X).vertice(Y).y -= 0.425 : .cara(X).vertice(Y).z -= 0.2413
                    Next
                Next
            End With
        End With

    End Sub


End Class
