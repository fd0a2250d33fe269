Partial Public Class Models

    ''' <summary>
    ''' Registers DBH218LC in the next slot of speakerModel and loads its data from the DBH218LC
    ''' resource. It then fills in directivity above the loaded bands and builds the cabinet from 10
    ''' polygon faces.
    ''' </summary>
    Private Shared Sub dbh218lc()
        ' The counter is raised before use, so it always equals the index of the last registered
        ' model. With the counter at 0, this model lands in slot 1.
        numero_de_modelos_speaker += 1

        ' Because the slot is replaced inside this block, each statement here names
        ' speakerModel(numero_de_modelos_speaker) in full, which always reaches the Model just
        ' stored; none of them uses the leading-dot form of this With.
        With speakerModel(numero_de_modelos_speaker)
            ' Creating the Model replaces whatever the slot held, so every setter and the loader
            ' must come after this line.
            speakerModel(numero_de_modelos_speaker) = New Model("DBH218LC")
            ' Keeps the model's own list number equal to its slot in speakerModel.
            speakerModel(numero_de_modelos_speaker).numeroDeListaEnDirect = numero_de_modelos_speaker
            ' dbh218 below makes no setMaxSpl call.
            speakerModel(numero_de_modelos_speaker).setMaxSpl(147)
            ' dbh218 passes the same radiator type, the same 277 × Constantes.factorLibrasKg
            ' weight and the same 3600 power rating, so apart from the name, the two registrations
            ' differ here only in the setMaxSpl call.
            speakerModel(numero_de_modelos_speaker).setTipoRadiador(Model.TIPO_RADIADOR_SUBBAJO)
            ' The weight is given as 277 and multiplied by Constantes.factorLibrasKg before being
            ' stored through setPesoKg.
            speakerModel(numero_de_modelos_speaker).setPesoKg(277 * Constantes.factorLibrasKg)
            ' Unlike the weight, 3600 goes to setPowerRating as written, with no factor applied.
            speakerModel(numero_de_modelos_speaker).setPowerRating(3600)
            ' Declared without a value and assigned on the next statement; dbh218 declares and
            ' creates its reader in one statement.
            Dim strRead As System.IO.StringReader
            ' The reader wraps the embedded text resource, and nothing here checks its content
            ' before parsing.
            strRead = New System.IO.StringReader(My.Resources.Resources.DBH218LC)

            ' The loader receives the slot number, not the object, so it writes to whatever Model
            ' sits at that index. The extension below starts from reduccion_frecuencia(13) and
            ' patron band 24 as they stand after this call, so this call must come first.
            lee_txt_y_cargalo_a_modelo_caja_numero(strRead, numero_de_modelos_speaker)
            ' The loader has returned by this point, so all of its reading from the resource text
            ' is done before the reader is closed.
            strRead.Close()


        End With
        'vamos a inventar datos de directividad en altas frecuencias:
        With speakerModel(numero_de_modelos_speaker)
            ' Each band is set 6 below the band before it, so the loop must run upward. Band 14
            ' reads band 13 as loaded, and band f ends as band 13 minus 6 × (f − 13). With band 13
            ' at 0, band 14 is −6 and band 31 is −108. Whatever the loader put in bands 14 to 31
            ' is replaced.
            For f = 14 To 31
                ' reduccion_frecuencia must accept index 31, since the last pass of this loop
                ' writes there.
                .reduccion_frecuencia(f) = .reduccion_frecuencia(f - 1) - 6

            Next
            ' The polar grid is extended only from band 25 up, while reduccion_frecuencia starts
            ' at band 14. Band 24 is the last one kept as loaded. A point at 0 in band 24 ends at
            ' −42 in band 31.
            For hz = 25 To 31
                ' There are 37 vertical by 73 horizontal points per band. patron must have at
                ' least these bounds in every band from 24 to 31, or the loop throws.
                For v = 0 To 36
                    ' The order of v and h does not matter, since each point reads only band hz −
                    ' 1 at the same v and h.
                    For h = 0 To 72
                        ' Because hz runs upward, band hz − 1 has already been lowered when it is
                        ' read, so the steps add up: a point at −10 in band 24 becomes −16 in band
                        ' 25 and −52 in band 31.
                        .patron(hz, v, h) = .patron(hz - 1, v, h) - 6
                    Next
                Next
            Next

        End With

        ' numero_de_caras says how many cara entries are read, and each face lists
        ' numero_de_vertices points in order. The outer box spans x from −1.143 to 0, y from
        ' −0.573 to 0.57 and z from 0 to 0.5715.
        With speakerModel(numero_de_modelos_speaker).forma
            ' Faces 1 to 10 are each assigned below, so the count matches the entries that are
            ' filled, and cara must accept index 10.
            .numero_de_caras = 10


            ' This is the front outline in the z = 0 plane. The x values near 1E-16 are zero to
            ' within rounding. The points at y 0.2036, 0.1823, −0.125 and −0.146 are where the
            ' strips of faces 6 to 9 meet this face.
            With .cara(1)
                ' Eight vertices are assigned below to match this count, so vertice must accept
                ' index 8.
                .numero_de_vertices = 8
                .vertice(1).x = 4.48687753733305E-17
                .vertice(1).y = 0.203606544394605
                .vertice(1).z = 0

                ' Vertices 2 to 5 are the four outer corners in the z = 0 plane. Vertices 2 and 3
                ' lie on face 3's edge, and vertices 4 and 5 lie on face 4's edge.
                .vertice(2).x = 0
                .vertice(2).y = 0.57
                .vertice(2).z = 0

                .vertice(3).x = -1.14300000667572
                .vertice(3).y = 0.57
                .vertice(3).z = 0

                .vertice(4).x = -1.14300000667572
                .vertice(4).y = -0.57300000667572
                .vertice(4).z = 0

                .vertice(5).x = 1.39972507059411E-16
                .vertice(5).y = -0.57300000667572
                .vertice(5).z = 0

                ' Vertices 5 to 8, and the closing step back to vertex 1, all sit on x = 0. The
                ' outline's front edge therefore climbs from y −0.573 to 0.2036 and stops at each
                ' strip bound. The steps from −0.146 to −0.125 and from 0.182 to 0.2036 are each
                ' 0.021355619213674 long, the width of the strips.
                .vertice(6).x = 9.03435047305587E-17
                .vertice(6).y = -0.146379445189416
                .vertice(6).z = 0

                .vertice(7).x = 8.77282820326711E-17
                .vertice(7).y = -0.125023825975742
                .vertice(7).z = 0

                .vertice(8).x = 4.74839980712182E-17
                .vertice(8).y = 0.182250925180931
                .vertice(8).z = 0

            End With

            ' These are the same eight points as face 1, moved to z = 0.5715 and listed in reverse
            ' order, so this face winds the opposite way.
            With .cara(2)
                ' Vertex k here is vertex 4 − k of face 1, counted round so that 0 is 8 and −1 is
                ' 7. For example, vertex 4 here, at y 0.182, is vertex 8 of face 1, and vertex 6
                ' maps to vertex 6.
                .numero_de_vertices = 8
                .vertice(1).x = -1.14300000667572
                .vertice(1).y = 0.57
                .vertice(1).z = 0.57150000333786

                .vertice(2).x = 0
                .vertice(2).y = 0.57
                .vertice(2).z = 0.57150000333786

                .vertice(3).x = 4.48687753733305E-17
                .vertice(3).y = 0.203606544394605
                .vertice(3).z = 0.57150000333786

                .vertice(4).x = 4.74839980712182E-17
                .vertice(4).y = 0.182250925180931
                .vertice(4).z = 0.57150000333786

                .vertice(5).x = 8.77282820326711E-17
                .vertice(5).y = -0.125023825975742
                .vertice(5).z = 0.57150000333786

                .vertice(6).x = 9.03435047305587E-17
                .vertice(6).y = -0.146379445189416
                .vertice(6).z = 0.57150000333786

                .vertice(7).x = 1.39972507059411E-16
                .vertice(7).y = -0.57300000667572
                .vertice(7).z = 0.57150000333786

                .vertice(8).x = -1.14300000667572
                .vertice(8).y = -0.57300000667572
                .vertice(8).z = 0.57150000333786


            End With

            With .cara(3)
                ' A rectangle in the y = 0.57 plane spanning x −1.143 to 0 and z 0 to 0.5715. Its
                ' z = 0 and z = 0.5715 edges coincide with the y = 0.57 edges of faces 1 and 2.
                .numero_de_vertices = 4
                .vertice(1).x = 0
                .vertice(1).y = 0.57
                .vertice(1).z = 0.57150000333786

                .vertice(2).x = -1.14300000667572
                .vertice(2).y = 0.57
                .vertice(2).z = 0.57150000333786

                .vertice(3).x = -1.14300000667572
                .vertice(3).y = 0.57
                .vertice(3).z = 0

                .vertice(4).x = 0
                .vertice(4).y = 0.57
                .vertice(4).z = 0

            End With

            With .cara(4)
                ' The matching rectangle in the y = −0.573 plane, with the same x and z span as
                ' face 3. The box is thus 0.57 + 0.573 = 1.143 across in y, the same as its x
                ' span.
                .numero_de_vertices = 4
                .vertice(1).x = -1.14300000667572
                .vertice(1).y = -0.57300000667572
                .vertice(1).z = 0

                .vertice(2).x = -1.14300000667572
                .vertice(2).y = -0.57300000667572
                .vertice(2).z = 0.57150000333786

                .vertice(3).x = 1.39972507059411E-16
                .vertice(3).y = -0.57300000667572
                .vertice(3).z = 0.57150000333786

                .vertice(4).x = 1.39972507059411E-16
                .vertice(4).y = -0.57300000667572
                .vertice(4).z = 0

            End With

            With .cara(5)
                ' The x = −1.143 side, spanning the full y and z ranges. Faces 3, 4 and 5 close
                ' three sides of the box, and the only faces lying in the x = 0 plane are the
                ' strips 6 to 9.
                .numero_de_vertices = 4
                .vertice(1).x = -1.14300000667572
                .vertice(1).y = -0.57300000667572
                .vertice(1).z = 0.57150000333786

                .vertice(2).x = -1.14300000667572
                .vertice(2).y = -0.57300000667572
                .vertice(2).z = 0

                .vertice(3).x = -1.14300000667572
                .vertice(3).y = 0.57
                .vertice(3).z = 0

                .vertice(4).x = -1.14300000667572
                .vertice(4).y = 0.57
                .vertice(4).z = 0.57150000333786
            End With

            ' Faces 6 to 9 are narrow strips near x = 0. One lies between y 0.1823 and 0.2036 and
            ' one between −0.146 and −0.125, and each is split at z = 0.28575, half of 0.5715.
            ' Faces 6 and 7 span the upper half, and faces 8 and 9 the lower half.
            With .cara(6)
                ' The y width is 0.203606544394605 − 0.182250925180931 = 0.021355619213674. The
                ' two z = 0.5715 corners are vertices 3 and 4 of face 2, and the other two sit at
                ' mid-depth, z = 0.28575.
                .numero_de_vertices = 4
                .vertice(1).x = 4.48687753733305E-17
                .vertice(1).y = 0.203606544394605
                .vertice(1).z = 0.57150000333786

                .vertice(2).x = 2.24343876866653E-17
                .vertice(2).y = 0.203606544394605
                .vertice(2).z = 0.28575000166893

                .vertice(3).x = 2.37419990356091E-17
                .vertice(3).y = 0.182250925180931
                .vertice(3).z = 0.28575000166893

                .vertice(4).x = 4.74839980712182E-17
                .vertice(4).y = 0.182250925180931
                .vertice(4).z = 0.57150000333786

            End With

            With .cara(7)
                ' The strip from y −0.146 to −0.125. Its width, −0.125023825975742 −
                ' (−0.146379445189416), is the same 0.021355619213674 as face 6, and its z =
                ' 0.5715 corners are vertices 5 and 6 of face 2.
                .numero_de_vertices = 4
                .vertice(1).x = 8.77282820326711E-17
                .vertice(1).y = -0.125023825975742
                .vertice(1).z = 0.57150000333786

                .vertice(2).x = 4.38641410163355E-17
                .vertice(2).y = -0.125023825975742
                .vertice(2).z = 0.28575000166893

                .vertice(3).x = 4.51717523652794E-17
                .vertice(3).y = -0.146379445189416
                .vertice(3).z = 0.28575000166893

                .vertice(4).x = 9.03435047305587E-17
                .vertice(4).y = -0.146379445189416
                .vertice(4).z = 0.57150000333786

            End With

            With .cara(8)
                ' The lower half of the same y −0.146 to −0.125 strip as face 7. The two share the
                ' z = 0.28575 edge, so together they cover z 0 to 0.5715. This face's z = 0
                ' corners are vertices 6 and 7 of face 1.
                .numero_de_vertices = 4
                .vertice(1).x = 9.03435047305587E-17
                .vertice(1).y = -0.146379445189416
                .vertice(1).z = 0

                .vertice(2).x = 4.51717523652794E-17
                .vertice(2).y = -0.146379445189416
                .vertice(2).z = 0.28575000166893

                .vertice(3).x = 4.38641410163355E-17
                .vertice(3).y = -0.125023825975742
                .vertice(3).z = 0.28575000166893

                .vertice(4).x = 8.77282820326711E-17
                .vertice(4).y = -0.125023825975742
                .vertice(4).z = 0


            End With

            With .cara(9)
                ' The lower half of the 0.182 to 0.2036 strip, beneath face 6. Its z = 0 edge is
                ' the closing edge of face 1, running from vertex 8 back to vertex 1.
                .numero_de_vertices = 4
                .vertice(1).x = 4.74839980712182E-17
                .vertice(1).y = 0.182250925180931
                .vertice(1).z = 0

                .vertice(2).x = 2.37419990356091E-17
                .vertice(2).y = 0.182250925180931
                .vertice(2).z = 0.28575000166893

                .vertice(3).x = 2.24343876866653E-17
                .vertice(3).y = 0.203606544394605
                .vertice(3).z = 0.28575000166893

                .vertice(4).x = 4.48687753733305E-17
                .vertice(4).y = 0.203606544394605
                .vertice(4).z = 0

            End With

            ' Face 10 lies in the z = 0.28575 plane, reaching from x = −0.45 to the front. It
            ' spans y from −0.546 to 0.554, inside the outer y range of −0.573 to 0.57.
            With .cara(10)
                ' Vertices 3 to 6 are the z = 0.28575 corners of faces 6 to 9, so face 10 meets
                ' every strip along its mid-depth edge. Its y extent is 0.553779244583864 +
                ' 0.546220755416136 = 1.1.
                .numero_de_vertices = 8
                .vertice(1).x = -0.45
                .vertice(1).y = 0.553779244583864
                .vertice(1).z = 0.28575000166893

                .vertice(2).x = 0
                .vertice(2).y = 0.553779244583864
                .vertice(2).z = 0.28575000166893

                .vertice(3).x = 2.24343876866653E-17
                .vertice(3).y = 0.203606544394605
                .vertice(3).z = 0.28575000166893

                .vertice(4).x = 2.37419990356091E-17
                .vertice(4).y = 0.182250925180931
                .vertice(4).z = 0.28575000166893

                .vertice(5).x = 4.38641410163355E-17
                .vertice(5).y = -0.125023825975742
                .vertice(5).z = 0.28575000166893

                .vertice(6).x = 4.51717523652794E-17
                .vertice(6).y = -0.146379445189416
                .vertice(6).z = 0.28575000166893

                .vertice(7).x = 0
                .vertice(7).y = -0.546220755416136
                .vertice(7).z = 0.28575000166893

                .vertice(8).x = -0.45
                .vertice(8).y = -0.546220755416136
                .vertice(8).z = 0.28575000166893


            End With


        End With

    End Sub

    ''' <summary>
    ''' Registers DBH218 in the next slot. Unlike dbh218lc, it reads its resource with
    ''' lee_txt_y_cargalo_a_modelo_caja_numeroVERSION2_SPL, makes no setMaxSpl call and adds no
    ''' high-frequency directivity.
    ''' </summary>
    Private Shared Sub dbh218()

        ' dbh218lc uses this same counter, so each call to either Sub takes the next slot, and
        ' whichever runs later gets the higher index.
        numero_de_modelos_speaker += 1

        ' Every statement below, including the nested With blocks on .forma, indexes speakerModel
        ' afresh and so reaches the Model created a few lines down.
        With speakerModel(numero_de_modelos_speaker)
            ' As in dbh218lc, creating the Model resets the slot, so the setters and the loader
            ' below must follow it.
            speakerModel(numero_de_modelos_speaker) = New Model("DBH218")
            ' Set before the loader is called, so the Model already carries its slot number when
            ' the loader writes to that slot.
            speakerModel(numero_de_modelos_speaker).numeroDeListaEnDirect = numero_de_modelos_speaker
            ' Same radiator type constant as dbh218lc.
            speakerModel(numero_de_modelos_speaker).setTipoRadiador(Model.TIPO_RADIADOR_SUBBAJO)

            speakerModel(numero_de_modelos_speaker).setPesoKg(277 * Constantes.factorLibrasKg)
            speakerModel(numero_de_modelos_speaker).setPowerRating(3600)


            ' Reads My.Resources.dbh218 directly, while dbh218lc reaches its text through
            ' My.Resources.Resources.DBH218LC.
            Dim strRead As New System.IO.StringReader(My.Resources.dbh218)
            ' The loader writes to the Model at this index, so the model's acoustic data is
            ' whatever this call leaves there.
            lee_txt_y_cargalo_a_modelo_caja_numeroVERSION2_SPL(strRead, numero_de_modelos_speaker)
            ' The reader is not used after this line. All geometry below comes from literal
            ' values, not from the resource.
            strRead.Close()

            ' This first pass uses a frame in which every coordinate is zero or positive: x 0 to
            ' 1.143, y 0 to 1.143 and z 0 to 0.5715.
            With speakerModel(numero_de_modelos_speaker).forma
                ' Five faces cover the z = 0, z = 0.5715, y = 1.143, y = 0 and x = 1.143 sides,
                ' and six smaller rectangles tile the x = 0 side, so cara must accept index 11.
                .numero_de_caras = 11

                'front
                With .cara(1)
                    ' The z = 0 square, with two extra points on its x = 0 edge at y
                    ' 0.80117608298961 and 0.347502215281417. These are where the grid of faces on
                    ' that side divides it.
                    .numero_de_vertices = 6
                    .vertice(1).x = 1.143
                    .vertice(1).y = 1.143
                    .vertice(1).z = 0

                    .vertice(2).x = 0
                    .vertice(2).y = 1.143
                    .vertice(2).z = 0

                    .vertice(3).x = 0
                    .vertice(3).y = 0.80117608298961
                    .vertice(3).z = 0

                    .vertice(4).x = 0
                    .vertice(4).y = 0.347502215281417
                    .vertice(4).z = 0

                    .vertice(5).x = 0
                    .vertice(5).y = 0
                    .vertice(5).z = 0

                    .vertice(6).x = 1.143
                    .vertice(6).y = 0
                    .vertice(6).z = 0

                End With

                'back
                With .cara(2)
                    ' The same six points as face 1, at z = 0.5715 and in reverse cyclic order.
                    ' Vertex 1 here, (0, 1.143), is vertex 2 of face 1.
                    .numero_de_vertices = 6
                    .vertice(1).x = 0
                    .vertice(1).y = 1.143
                    .vertice(1).z = 0.5715

                    .vertice(2).x = 1.143
                    .vertice(2).y = 1.143
                    .vertice(2).z = 0.5715

                    .vertice(3).x = 1.143
                    .vertice(3).y = 0
                    .vertice(3).z = 0.5715

                    .vertice(4).x = 0
                    .vertice(4).y = 0
                    .vertice(4).z = 0.5715

                    .vertice(5).x = 0
                    .vertice(5).y = 0.347502215281417
                    .vertice(5).z = 0.5715

                    .vertice(6).x = 0
                    .vertice(6).y = 0.80117608298961
                    .vertice(6).z = 0.5715
                End With

                'top
                With .cara(3)
                    ' The y = 1.143 side. Its fifth point, (0, 1.143, 0.28575), lies on the x = 0
                    ' edge where faces 4 and 10 meet.
                    .numero_de_vertices = 5
                    .vertice(1).x = 0
                    .vertice(1).y = 1.143
                    .vertice(1).z = 0

                    .vertice(2).x = 1.143
                    .vertice(2).y = 1.143
                    .vertice(2).z = 0

                    .vertice(3).x = 1.143
                    .vertice(3).y = 1.143
                    .vertice(3).z = 0.5715

                    .vertice(4).x = 0
                    .vertice(4).y = 1.143
                    .vertice(4).z = 0.5715

                    .vertice(5).x = 0
                    .vertice(5).y = 1.143
                    .vertice(5).z = 0.28575
                End With


                'right
                With .cara(4)
                    ' On x = 0, faces 4, 7, 8, 9, 10 and 11 form a grid of three y bands (0 to
                    ' 0.3475, 0.3475 to 0.8012 and 0.8012 to 1.143), each split at z = 0.28575.
                    ' This face is the 0.8012 to 1.143 band, from z 0.28575 to 0.5715.
                    .numero_de_vertices = 4
                    .vertice(1).x = 0
                    .vertice(1).y = 0.80117608298961
                    .vertice(1).z = 0.5715

                    .vertice(2).x = 0
                    .vertice(2).y = 0.80117608298961
                    .vertice(2).z = 0.28575

                    .vertice(3).x = 0
                    .vertice(3).y = 1.143
                    .vertice(3).z = 0.28575

                    .vertice(4).x = 0
                    .vertice(4).y = 1.143
                    .vertice(4).z = 0.5715
                End With

                'BOTTOM

                With .cara(5)
                    ' The y = 0 side. As on face 3, the extra point (0, 0, 0.28575) on its x = 0
                    ' edge is where faces 7 and 9 meet.
                    .numero_de_vertices = 5
                    .vertice(1).x = 1.143
                    .vertice(1).y = 0
                    .vertice(1).z = 0

                    .vertice(2).x = 0
                    .vertice(2).y = 0
                    .vertice(2).z = 0

                    .vertice(3).x = 0
                    .vertice(3).y = 0
                    .vertice(3).z = 0.28575

                    .vertice(4).x = 0
                    .vertice(4).y = 0
                    .vertice(4).z = 0.5715

                    .vertice(5).x = 1.143
                    .vertice(5).y = 0
                    .vertice(5).z = 0.5715
                End With

                'left
                With .cara(6)
                    ' The x = 1.143 side is one undivided rectangle, 1.143 in y by 0.5715 in z,
                    ' unlike the x = 0 side.
                    .numero_de_vertices = 4
                    .vertice(1).x = 1.143
                    .vertice(1).y = 1.143
                    .vertice(1).z = 0

                    .vertice(2).x = 1.143
                    .vertice(2).y = 0
                    .vertice(2).z = 0

                    .vertice(3).x = 1.143
                    .vertice(3).y = 0
                    .vertice(3).z = 0.5715

                    .vertice(4).x = 1.143
                    .vertice(4).y = 1.143
                    .vertice(4).z = 0.5715
                End With


                'bottom
                With .cara(7)
                    ' The band y 0 to 0.347502215281417, from z 0.28575 to 0.5715. Face 9 covers
                    ' the same band from z 0 to 0.28575.
                    .numero_de_vertices = 4
                    .vertice(1).x = 0
                    .vertice(1).y = 0
                    .vertice(1).z = 0.5715

                    .vertice(2).x = 0
                    .vertice(2).y = 0
                    .vertice(2).z = 0.28575

                    .vertice(3).x = 0
                    .vertice(3).y = 0.347502215281417
                    .vertice(3).z = 0.28575

                    .vertice(4).x = 0
                    .vertice(4).y = 0.347502215281417
                    .vertice(4).z = 0.5715
                End With

                'top

                With .cara(8)
                    ' The middle band, 0.80117608298961 − 0.347502215281417 = 0.453673867708193
                    ' wide, in the z 0.28575 to 0.5715 half.
                    .numero_de_vertices = 4
                    .vertice(1).x = 0
                    .vertice(1).y = 0.347502215281417
                    .vertice(1).z = 0.5715

                    .vertice(2).x = 0
                    .vertice(2).y = 0.347502215281417
                    .vertice(2).z = 0.28575

                    .vertice(3).x = 0
                    .vertice(3).y = 0.80117608298961
                    .vertice(3).z = 0.28575

                    .vertice(4).x = 0
                    .vertice(4).y = 0.80117608298961
                    .vertice(4).z = 0.5715

                End With

                'two
                With .cara(9)
                    ' The lower half of the 0 to 0.3475 band, under face 7. Its z = 0 edge runs
                    ' along face 1 from vertex 4 to vertex 5.
                    .numero_de_vertices = 4
                    .vertice(1).x = 0
                    .vertice(1).y = 0.347502215281417
                    .vertice(1).z = 0

                    .vertice(2).x = 0
                    .vertice(2).y = 0.347502215281417
                    .vertice(2).z = 0.28575

                    .vertice(3).x = 0
                    .vertice(3).y = 0
                    .vertice(3).z = 0.28575

                    .vertice(4).x = 0
                    .vertice(4).y = 0
                    .vertice(4).z = 0
                End With

                'three
                With .cara(10)
                    ' The lower half of the 0.80117608298961 to 1.143 band, under face 4. The band
                    ' is 1.143 − 0.80117608298961 = 0.34182391701039 wide.
                    .numero_de_vertices = 4
                    .vertice(1).x = 0
                    .vertice(1).y = 1.143
                    .vertice(1).z = 0

                    .vertice(2).x = 0
                    .vertice(2).y = 1.143
                    .vertice(2).z = 0.28575

                    .vertice(3).x = 0
                    .vertice(3).y = 0.80117608298961
                    .vertice(3).z = 0.28575

                    .vertice(4).x = 0
                    .vertice(4).y = 0.80117608298961
                    .vertice(4).z = 0

                End With

                'four
                With .cara(11)
                    ' The lower half of the middle band, under face 8. With it, the six faces
                    ' cover the x = 0 side completely, 1.143 in y by 0.5715 in z.
                    .numero_de_vertices = 4
                    .vertice(1).x = 0
                    .vertice(1).y = 0.80117608298961
                    .vertice(1).z = 0

                    .vertice(2).x = 0
                    .vertice(2).y = 0.80117608298961
                    .vertice(2).z = 0.28575

                    .vertice(3).x = 0
                    .vertice(3).y = 0.347502215281417
                    .vertice(3).z = 0.28575

                    .vertice(4).x = 0
                    .vertice(4).y = 0.347502215281417
                    .vertice(4).z = 0
                End With


            End With
            '------------------------------------------------------
            'ahora la pantalla

            With speakerModel(numero_de_modelos_speaker).forma
                ' This second pass sets the face count to 10 and assigns faces 1 to 10 with the
                ' same coordinates dbh218lc uses, so these are the faces the model holds when the
                ' Sub returns. Any cara entry past the count is left as it was.
                .numero_de_caras = 10
                'front
                With .cara(1)
                    ' From here every face copies the dbh218lc cabinet point for point, so a
                    ' change to that shape has to be made in both Subs for the two models to stay
                    ' alike.
                    .numero_de_vertices = 8
                    .vertice(1).x = 4.48687753733305E-17
                    .vertice(1).y = 0.203606544394605
                    .vertice(1).z = 0

                    .vertice(2).x = 0
                    .vertice(2).y = 0.57
                    .vertice(2).z = 0

                    .vertice(3).x = -1.14300000667572
                    .vertice(3).y = 0.57
                    .vertice(3).z = 0

                    .vertice(4).x = -1.14300000667572
                    .vertice(4).y = -0.57300000667572
                    .vertice(4).z = 0

                    .vertice(5).x = 1.39972507059411E-16
                    .vertice(5).y = -0.57300000667572
                    .vertice(5).z = 0

                    .vertice(6).x = 9.03435047305587E-17
                    .vertice(6).y = -0.146379445189416
                    .vertice(6).z = 0

                    .vertice(7).x = 8.77282820326711E-17
                    .vertice(7).y = -0.125023825975742
                    .vertice(7).z = 0

                    .vertice(8).x = 4.74839980712182E-17
                    .vertice(8).y = 0.182250925180931
                    .vertice(8).z = 0

                End With

                ' Vertex 1 here, (−1.143, 0.57), is vertex 3 of face 1. The rest follow face 1
                ' backwards, so vertex 8 here is vertex 4 of face 1.
                With .cara(2)
                    .numero_de_vertices = 8
                    .vertice(1).x = -1.14300000667572
                    .vertice(1).y = 0.57
                    .vertice(1).z = 0.57150000333786

                    .vertice(2).x = 0
                    .vertice(2).y = 0.57
                    .vertice(2).z = 0.57150000333786

                    .vertice(3).x = 4.48687753733305E-17
                    .vertice(3).y = 0.203606544394605
                    .vertice(3).z = 0.57150000333786

                    .vertice(4).x = 4.74839980712182E-17
                    .vertice(4).y = 0.182250925180931
                    .vertice(4).z = 0.57150000333786

                    .vertice(5).x = 8.77282820326711E-17
                    .vertice(5).y = -0.125023825975742
                    .vertice(5).z = 0.57150000333786

                    .vertice(6).x = 9.03435047305587E-17
                    .vertice(6).y = -0.146379445189416
                    .vertice(6).z = 0.57150000333786

                    .vertice(7).x = 1.39972507059411E-16
                    .vertice(7).y = -0.57300000667572
                    .vertice(7).z = 0.57150000333786

                    .vertice(8).x = -1.14300000667572
                    .vertice(8).y = -0.57300000667572
                    .vertice(8).z = 0.57150000333786
                End With

                ' The y = 0.57 rectangle again, 1.143 in x by 0.5715 in z, with its corners shared
                ' with faces 1 and 2.
                With .cara(3)
                    .numero_de_vertices = 4
                    .vertice(1).x = 0
                    .vertice(1).y = 0.57
                    .vertice(1).z = 0.57150000333786

                    .vertice(2).x = -1.14300000667572
                    .vertice(2).y = 0.57
                    .vertice(2).z = 0.57150000333786

                    .vertice(3).x = -1.14300000667572
                    .vertice(3).y = 0.57
                    .vertice(3).z = 0

                    .vertice(4).x = 0
                    .vertice(4).y = 0.57
                    .vertice(4).z = 0
                End With

                ' The y = −0.573 side. Its corners at x ≈ 1.4E-16 are vertex 5 of face 1 and
                ' vertex 7 of face 2.
                With .cara(4)
                    .numero_de_vertices = 4
                    .vertice(1).x = -1.14300000667572
                    .vertice(1).y = -0.57300000667572
                    .vertice(1).z = 0

                    .vertice(2).x = -1.14300000667572
                    .vertice(2).y = -0.57300000667572
                    .vertice(2).z = 0.57150000333786

                    .vertice(3).x = 1.39972507059411E-16
                    .vertice(3).y = -0.57300000667572
                    .vertice(3).z = 0.57150000333786

                    .vertice(4).x = 1.39972507059411E-16
                    .vertice(4).y = -0.57300000667572
                    .vertice(4).z = 0
                End With

                'one more
                With .cara(5)
                    ' The x = −1.143 side. Its four corners are vertices 3 and 4 of face 1 and
                    ' vertices 1 and 8 of face 2.
                    .numero_de_vertices = 4
                    .vertice(1).x = -1.14300000667572
                    .vertice(1).y = -0.57300000667572
                    .vertice(1).z = 0.57150000333786

                    .vertice(2).x = -1.14300000667572
                    .vertice(2).y = -0.57300000667572
                    .vertice(2).z = 0

                    .vertice(3).x = -1.14300000667572
                    .vertice(3).y = 0.57
                    .vertice(3).z = 0

                    .vertice(4).x = -1.14300000667572
                    .vertice(4).y = 0.57
                    .vertice(4).z = 0.57150000333786
                End With

                'one more
                With .cara(6)
                    ' The upper half of the y 0.182 to 0.2036 strip. Its z = 0.5715 corners are
                    ' taken from vertices 3 and 4 of face 2.
                    .numero_de_vertices = 4
                    .vertice(1).x = 4.48687753733305E-17
                    .vertice(1).y = 0.203606544394605
                    .vertice(1).z = 0.57150000333786

                    .vertice(2).x = 2.24343876866653E-17
                    .vertice(2).y = 0.203606544394605
                    .vertice(2).z = 0.28575000166893

                    .vertice(3).x = 2.37419990356091E-17
                    .vertice(3).y = 0.182250925180931
                    .vertice(3).z = 0.28575000166893

                    .vertice(4).x = 4.74839980712182E-17
                    .vertice(4).y = 0.182250925180931
                    .vertice(4).z = 0.57150000333786

                End With

                'one more
                With .cara(7)
                    ' The upper half of the y −0.146 to −0.125 strip. Its corners at z 0.28575 are
                    ' vertices 5 and 6 of face 10.
                    .numero_de_vertices = 4
                    .vertice(1).x = 8.77282820326711E-17
                    .vertice(1).y = -0.125023825975742
                    .vertice(1).z = 0.57150000333786

                    .vertice(2).x = 4.38641410163355E-17
                    .vertice(2).y = -0.125023825975742
                    .vertice(2).z = 0.28575000166893

                    .vertice(3).x = 4.51717523652794E-17
                    .vertice(3).y = -0.146379445189416
                    .vertice(3).z = 0.28575000166893

                    .vertice(4).x = 9.03435047305587E-17
                    .vertice(4).y = -0.146379445189416
                    .vertice(4).z = 0.57150000333786

                End With

                'left
                With .cara(8)
                    ' The lower half of the same strip as face 7, meeting it along z = 0.28575, so
                    ' the pair spans the full 0 to 0.5715 range in z.
                    .numero_de_vertices = 4
                    .vertice(1).x = 9.03435047305587E-17
                    .vertice(1).y = -0.146379445189416
                    .vertice(1).z = 0

                    .vertice(2).x = 4.51717523652794E-17
                    .vertice(2).y = -0.146379445189416
                    .vertice(2).z = 0.28575000166893

                    .vertice(3).x = 4.38641410163355E-17
                    .vertice(3).y = -0.125023825975742
                    .vertice(3).z = 0.28575000166893

                    .vertice(4).x = 8.77282820326711E-17
                    .vertice(4).y = -0.125023825975742
                    .vertice(4).z = 0


                End With

                'center post
                With .cara(9)
                    ' The lower half of the strip under face 6. Its z = 0 corners are vertices 8
                    ' and 1 of face 1.
                    .numero_de_vertices = 4
                    .vertice(1).x = 4.74839980712182E-17
                    .vertice(1).y = 0.182250925180931
                    .vertice(1).z = 0

                    .vertice(2).x = 2.37419990356091E-17
                    .vertice(2).y = 0.182250925180931
                    .vertice(2).z = 0.28575000166893

                    .vertice(3).x = 2.24343876866653E-17
                    .vertice(3).y = 0.203606544394605
                    .vertice(3).z = 0.28575000166893

                    .vertice(4).x = 4.48687753733305E-17
                    .vertice(4).y = 0.203606544394605
                    .vertice(4).z = 0

                End With

                'ala derecha

                With .cara(10)
                    ' Lies at z 0.28575 and reaches from x −0.45 to 0, so it covers 0.45 of the
                    ' box's 1.143 in x. Its edge at x = 0 passes through the mid-depth corners of
                    ' faces 6 to 9.
                    .numero_de_vertices = 8
                    .vertice(1).x = -0.45
                    .vertice(1).y = 0.553779244583864
                    .vertice(1).z = 0.28575000166893

                    .vertice(2).x = 0
                    .vertice(2).y = 0.553779244583864
                    .vertice(2).z = 0.28575000166893

                    .vertice(3).x = 2.24343876866653E-17
                    .vertice(3).y = 0.203606544394605
                    .vertice(3).z = 0.28575000166893

                    .vertice(4).x = 2.37419990356091E-17
                    .vertice(4).y = 0.182250925180931
                    .vertice(4).z = 0.28575000166893

                    .vertice(5).x = 4.38641410163355E-17
                    .vertice(5).y = -0.125023825975742
                    .vertice(5).z = 0.28575000166893

                    .vertice(6).x = 4.51717523652794E-17
                    .vertice(6).y = -0.146379445189416
                    .vertice(6).z = 0.28575000166893

                    .vertice(7).x = 0
                    .vertice(7).y = -0.546220755416136
                    .vertice(7).z = 0.28575000166893

                    .vertice(8).x = -0.45
                    .vertice(8).y = -0.546220755416136
                    .vertice(8).z = 0.28575000166893


                End With
            End With

        End With

    End Sub

End Class
