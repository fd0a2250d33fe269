' Registers the TH812 speaker in the shared speakerModel array and fills its data. It takes the
' next free slot and sets fixed ratings (max SPL, subwoofer radiator type, weight and power). It
' then reads the embedded th812 text resource into that slot through
' lee_txt_y_cargalo_a_modelo_caja_numero. After loading, it extends the frequency-reduction table
' and the directivity pattern downward in 6-unit steps, building on whatever values were already
' in the lower indices. Last, it builds an eight-face wireframe in the model's forma.
Partial Public Class Models

    Private Shared Sub th812()
        ' Each call advances the shared counter, so calling this twice registers TH812 in two
        ' slots; n serves both as the array index and as the list number stored on the model.
        numero_de_modelos_speaker = numero_de_modelos_speaker + 1
        Dim n As Integer = numero_de_modelos_speaker
        speakerModel(n) = New Model("TH812")
        speakerModel(n).numeroDeListaEnDirect = n
        speakerModel(n).setMaxSpl(152)
        speakerModel(n).setTipoRadiador(Model.TIPO_RADIADOR_SUBBAJO)
        ' The reader wraps the embedded text and is closed as soon as the loader has filled model
        ' n, so the loader must consume everything it needs before returning.
        Dim s As New System.IO.StringReader(My.Resources.th812)
        lee_txt_y_cargalo_a_modelo_caja_numero(s, n)
        s.Close()
        ' The stored weight is 584 multiplied by Constantes.factorLibrasKg.
        speakerModel(n).setPesoKg(Constantes.factorLibrasKg * 584)
        speakerModel(n).setPowerRating(8000)

        With speakerModel(n)
            Dim i As Integer
            ' Each entry from 14 to 31 is 6 below the one before it, chained from whatever index
            ' 13 already holds. The loop must run upward because each step reads the value written
            ' just before it. For example, if index 13 is -20, index 14 becomes -26 and index 31
            ' becomes -20 - 18*6 = -128.
            For i = 14 To 31
                .reduccion_frecuencia(i) = .reduccion_frecuencia(i - 1) - 6
            Next

            Dim j, k As Integer
            ' The same chaining covers pattern slices 25 to 31 across the full 37 by 73 grid,
            ' copying slice 24 downward, so slice 31 ends 7*6 = 42 below slice 24 at every grid
            ' point.
            For i = 25 To 31
                For j = 0 To 36
                    For k = 0 To 72
                        .patron(i, j, k) = .patron(i - 1, j, k) - 6
                    Next
                Next
            Next
        End With

        Dim rf As Wireframe = speakerModel(n).forma
        ' The face count comes first, and each face's vertex count is set before its vertices,
        ' which are numbered from 1.
        rf.numero_de_caras = 8
        ' Faces 1 to 5 and 8 close a box spanning x from -0.7112 to 0, y from -0.75 to 0.774 and z
        ' from 0 to 1.524. Face 1 is the z = 1.524 side, face 2 is z = 0, face 3 is y = 0.774 and
        ' face 4 is y = -0.75.
        rf.cara(1).numero_de_vertices = 4
        rf.cara(1).vertice(1).x = -0.711199998855591
        rf.cara(1).vertice(1).y = 0.77400004863739
        rf.cara(1).vertice(1).z = 1.52400004863739
        rf.cara(1).vertice(2).x = -0.711199998855591
        rf.cara(1).vertice(2).y = -0.75
        rf.cara(1).vertice(2).z = 1.52400004863739
        rf.cara(1).vertice(3).x = 0
        rf.cara(1).vertice(3).y = -0.75
        rf.cara(1).vertice(3).z = 1.52400004863739
        rf.cara(1).vertice(4).x = 0
        rf.cara(1).vertice(4).y = 0.77400004863739
        rf.cara(1).vertice(4).z = 1.52400004863739
        rf.cara(2).numero_de_vertices = 4
        rf.cara(2).vertice(1).x = -0.711199998855591
        rf.cara(2).vertice(1).y = 0.77400004863739
        rf.cara(2).vertice(1).z = 0
        rf.cara(2).vertice(2).x = 0
        rf.cara(2).vertice(2).y = 0.77400004863739
        rf.cara(2).vertice(2).z = 0
        rf.cara(2).vertice(3).x = 0
        rf.cara(2).vertice(3).y = -0.75
        rf.cara(2).vertice(3).z = 0
        rf.cara(2).vertice(4).x = -0.711199998855591
        rf.cara(2).vertice(4).y = -0.75
        rf.cara(2).vertice(4).z = 0
        rf.cara(3).numero_de_vertices = 4
        rf.cara(3).vertice(1).x = 0
        rf.cara(3).vertice(1).y = 0.77400004863739
        rf.cara(3).vertice(1).z = 0
        rf.cara(3).vertice(2).x = -0.711199998855591
        rf.cara(3).vertice(2).y = 0.77400004863739
        rf.cara(3).vertice(2).z = 0
        rf.cara(3).vertice(3).x = -0.711199998855591
        rf.cara(3).vertice(3).y = 0.77400004863739
        rf.cara(3).vertice(3).z = 1.52400004863739
        rf.cara(3).vertice(4).x = 0
        rf.cara(3).vertice(4).y = 0.77400004863739
        rf.cara(3).vertice(4).z = 1.52400004863739
        rf.cara(4).numero_de_vertices = 4
        rf.cara(4).vertice(1).x = 0
        rf.cara(4).vertice(1).y = -0.75
        rf.cara(4).vertice(1).z = 1.52400004863739
        rf.cara(4).vertice(2).x = -0.711199998855591
        rf.cara(4).vertice(2).y = -0.75
        rf.cara(4).vertice(2).z = 1.52400004863739
        rf.cara(4).vertice(3).x = -0.711199998855591
        rf.cara(4).vertice(3).y = -0.75
        rf.cara(4).vertice(3).z = 0
        rf.cara(4).vertice(4).x = 0
        rf.cara(4).vertice(4).y = -0.75
        rf.cara(4).vertice(4).z = 0
        ' Face 5 lies in the x = 0 plane.
        rf.cara(5).numero_de_vertices = 4
        rf.cara(5).vertice(1).x = 0
        rf.cara(5).vertice(1).y = 0.77400004863739
        rf.cara(5).vertice(1).z = 1.52400004863739
        rf.cara(5).vertice(2).x = 0
        rf.cara(5).vertice(2).y = -0.75
        rf.cara(5).vertice(2).z = 1.52400004863739
        rf.cara(5).vertice(3).x = 0
        rf.cara(5).vertice(3).y = -0.75
        rf.cara(5).vertice(3).z = 0
        rf.cara(5).vertice(4).x = 0
        rf.cara(5).vertice(4).y = 0.77400004863739
        rf.cara(5).vertice(4).z = 0
        ' Faces 6 and 7 are five-vertex polygons at constant x slightly above 0 (about 0.0201 and
        ' 0.0216), so they sit just outside face 5. Their y values nearly mirror each other about
        ' y = 0, with face 6 on the positive side.
        rf.cara(6).numero_de_vertices = 5
        rf.cara(6).vertice(1).x = 0.020137506127357
        rf.cara(6).vertice(1).y = 0.22790002822876
        rf.cara(6).vertice(1).z = 0.54610002040863
        rf.cara(6).vertice(2).x = 0.020137506127357
        rf.cara(6).vertice(2).y = 0.71938860416412
        rf.cara(6).vertice(2).z = 0.417636036872864
        rf.cara(6).vertice(3).x = 0.020137506127357
        rf.cara(6).vertice(3).y = 0.67763781547546
        rf.cara(6).vertice(3).z = 0.257902234792709
        rf.cara(6).vertice(4).x = 0.020137506127357
        rf.cara(6).vertice(4).y = 0.46633744239807
        rf.cara(6).vertice(4).z = 0.0835324674844742
        rf.cara(6).vertice(5).x = 0.020137506127357
        rf.cara(6).vertice(5).y = 0.129974961280823
        rf.cara(6).vertice(5).z = 0.17145000398159
        rf.cara(7).numero_de_vertices = 5
        rf.cara(7).vertice(1).x = 0.0215749990940094
        rf.cara(7).vertice(1).y = -0.214813768863678
        rf.cara(7).vertice(1).z = 0.555706322193146
        rf.cara(7).vertice(2).x = 0.0215749990940094
        rf.cara(7).vertice(2).y = -0.706302348524332
        rf.cara(7).vertice(2).z = 0.427242338657379
        rf.cara(7).vertice(3).x = 0.0215749990940094
        rf.cara(7).vertice(3).y = -0.664551556110382
        rf.cara(7).vertice(3).z = 0.267508566379547
        rf.cara(7).vertice(4).x = 0.0215749990940094
        rf.cara(7).vertice(4).y = -0.453251242637634
        rf.cara(7).vertice(4).z = 0.0931387841701508
        rf.cara(7).vertice(5).x = 0.0215749990940094
        rf.cara(7).vertice(5).y = -0.116888761520386
        rf.cara(7).vertice(5).z = 0.181056320667267
        ' Face 8 closes the box at x = -0.7112, opposite face 5.
        rf.cara(8).numero_de_vertices = 4
        rf.cara(8).vertice(1).x = -0.711199998855591
        rf.cara(8).vertice(1).y = -0.75
        rf.cara(8).vertice(1).z = 1.52400004863739
        rf.cara(8).vertice(2).x = -0.711199998855591
        rf.cara(8).vertice(2).y = 0.77400004863739
        rf.cara(8).vertice(2).z = 1.52400004863739
        rf.cara(8).vertice(3).x = -0.711199998855591
        rf.cara(8).vertice(3).y = 0.77400004863739
        rf.cara(8).vertice(3).z = 0
        rf.cara(8).vertice(4).x = -0.711199998855591
        rf.cara(8).vertice(4).y = -0.75
        rf.cara(8).vertice(4).z = 0
    End Sub


End Class
