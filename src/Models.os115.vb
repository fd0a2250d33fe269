' Registers one speaker model with the TIPO_RADIADOR_SUBBAJO radiator type in the shared
' speakerModel table. It claims the next slot by incrementing the shared counter
' numero_de_modelos_speaker and creates a Model there. It sets the weight, power rating, list
' index and maximum SPL, then passes the slot number to lee_txt_y_cargalo_a_modelo_caja_numero so
' that routine can fill the same model from an embedded text resource. It then writes a ten-face
' cabinet wireframe by hand and shifts and mirrors every face vertex in a final loop. The order
' matters: the counter must be bumped before any write, and the Model must exist before the loader
' is handed its index.
Partial Public Class Models


    Private Shared Sub os115()

        ' Pre-increment so the slot is new; every later line addresses the model through this same
        ' counter value, so it must not change again before the method ends.
        numero_de_modelos_speaker = numero_de_modelos_speaker + 1
        speakerModel(numero_de_modelos_speaker) = New Model("OS115")
        ' 80 is multiplied by the shared factorLibrasKg rather than stored directly, so the figure
        ' setPesoKg receives depends on that factor.
        speakerModel(numero_de_modelos_speaker).setTipoRadiador(Model.TIPO_RADIADOR_SUBBAJO)
        speakerModel(numero_de_modelos_speaker).setPesoKg(factorLibrasKg * 80) 'http://www.primacoustic.com/os115/os115.htm
        ' Of the two figures quoted beside this line, the peak one is what gets stored.
        speakerModel(numero_de_modelos_speaker).setPowerRating(1000) '("Continuous power handling capacity: 500W   Peak power handling capacity: 1000W")
        ' Records the model's own slot index on the model, so it still knows its position in the
        ' table after the counter moves on for the next model.
        speakerModel(numero_de_modelos_speaker).numeroDeListaEnDirect = numero_de_modelos_speaker

        speakerModel(numero_de_modelos_speaker).setMaxSpl(138) 'Max SPL at mic 1 metre: 138 dB

        ' The resource text is read through a StringReader; it is closed right after the loader
        ' returns.
        Dim source As New IO.StringReader(My.Resources.os115)
        lee_txt_y_cargalo_a_modelo_caja_numero(source, numero_de_modelos_speaker)
        source.Close()

        Dim forma As Wireframe

        ' All geometry edits below go through this reference to the model's wireframe.
        forma = speakerModel(numero_de_modelos_speaker).forma

        ' The radiating vertex is set to the origin here, and the loop at the end moves only face
        ' vertices, so it stays at (0, 0, 0).
        forma.vertice_radiante.y = 0
        forma.vertice_radiante.x = 0
        forma.vertice_radiante.z = 0

        ' Only faces 1 to 10 are filled and later transformed, since the loop bound comes from
        ' this count.
        forma.numero_de_caras = 10

        ' Faces 1, 2, 8, 9 and 10 bound a thin slab between x ≈ 0.0335 and x ≈ 0.067, spanning y 0
        ' to 0.6604 and z −0.369 to 0.450. The y of 9.02E-17 differs from 0 only by floating-point
        ' residue.
        forma.cara(1).numero_de_vertices = 4
        forma.cara(1).vertice(1).x = 0.0669702240317768
        forma.cara(1).vertice(1).y = 0
        forma.cara(1).vertice(1).z = -0.368993321021364
        forma.cara(1).vertice(2).x = 0.0334851120158883
        forma.cara(1).vertice(2).y = 9.02389274415327E-17
        forma.cara(1).vertice(2).z = -0.368993321021364
        forma.cara(1).vertice(3).x = 0.0334851120158883
        forma.cara(1).vertice(3).y = 9.02389274415327E-17
        forma.cara(1).vertice(3).z = 0.450156678978637
        forma.cara(1).vertice(4).x = 0.0669702240317768
        forma.cara(1).vertice(4).y = 0
        forma.cara(1).vertice(4).z = 0.450156678978637
        forma.cara(2).numero_de_vertices = 4
        forma.cara(2).vertice(1).x = 0.0334851120158885
        forma.cara(2).vertice(1).y = 0.6604
        forma.cara(2).vertice(1).z = 0.450156678978637
        forma.cara(2).vertice(2).x = 0.0334851120158885
        forma.cara(2).vertice(2).y = 0.6604
        forma.cara(2).vertice(2).z = -0.368993321021364
        forma.cara(2).vertice(3).x = 0.0669702240317768
        forma.cara(2).vertice(3).y = 0.6604
        forma.cara(2).vertice(3).z = -0.368993321021364
        forma.cara(2).vertice(4).x = 0.0669702240317768
        forma.cara(2).vertice(4).y = 0.6604
        forma.cara(2).vertice(4).z = 0.450156678978637
        forma.cara(3).numero_de_vertices = 4
        ' Faces 3 to 7 form a tapered shell. It runs from the slab's outer plane at x ≈ 0.067 to a
        ' smaller rectangle at x = 0.3683, with y 0.178 to 0.484 and z −0.193 to 0.286.
        forma.cara(3).vertice(1).x = 0.3683
        forma.cara(3).vertice(1).y = 0.178473614710852
        forma.cara(3).vertice(1).z = 0.286314543882854
        forma.cara(3).vertice(2).x = 0.3683
        forma.cara(3).vertice(2).y = 0.178473614710852
        forma.cara(3).vertice(2).z = -0.192780821021363
        forma.cara(3).vertice(3).x = 0.0669702240317768
        forma.cara(3).vertice(3).y = 0
        forma.cara(3).vertice(3).z = -0.368993321021364
        forma.cara(3).vertice(4).x = 0.0669702240317768
        forma.cara(3).vertice(4).y = 0
        forma.cara(3).vertice(4).z = 0.450156678978637
        ' Face 4 is the only face lying wholly in the plane x = 0.3683.
        forma.cara(4).numero_de_vertices = 4
        forma.cara(4).vertice(1).x = 0.3683
        forma.cara(4).vertice(1).y = 0.484434259426158
        forma.cara(4).vertice(1).z = 0.286314543882854
        forma.cara(4).vertice(2).x = 0.3683
        forma.cara(4).vertice(2).y = 0.484434259426158
        forma.cara(4).vertice(2).z = -0.192780821021363
        forma.cara(4).vertice(3).x = 0.3683
        forma.cara(4).vertice(3).y = 0.178473614710852
        forma.cara(4).vertice(3).z = -0.192780821021363
        forma.cara(4).vertice(4).x = 0.3683
        forma.cara(4).vertice(4).y = 0.178473614710852
        forma.cara(4).vertice(4).z = 0.286314543882854
        forma.cara(5).numero_de_vertices = 4
        forma.cara(5).vertice(1).x = 0.0669702240317768
        forma.cara(5).vertice(1).y = 0.6604
        forma.cara(5).vertice(1).z = 0.450156678978637
        forma.cara(5).vertice(2).x = 0.0669702240317768
        forma.cara(5).vertice(2).y = 0.6604
        forma.cara(5).vertice(2).z = -0.368993321021364
        forma.cara(5).vertice(3).x = 0.3683
        forma.cara(5).vertice(3).y = 0.484434259426158
        forma.cara(5).vertice(3).z = -0.192780821021363
        forma.cara(5).vertice(4).x = 0.3683
        forma.cara(5).vertice(4).y = 0.484434259426158
        forma.cara(5).vertice(4).z = 0.286314543882854
        forma.cara(6).numero_de_vertices = 4
        forma.cara(6).vertice(1).x = 0.0669702240317768
        forma.cara(6).vertice(1).y = 0.6604
        forma.cara(6).vertice(1).z = -0.368993321021364
        forma.cara(6).vertice(2).x = 0.0669702240317768
        forma.cara(6).vertice(2).y = 0
        forma.cara(6).vertice(2).z = -0.368993321021364
        forma.cara(6).vertice(3).x = 0.3683
        forma.cara(6).vertice(3).y = 0.178473614710852
        forma.cara(6).vertice(3).z = -0.192780821021363
        forma.cara(6).vertice(4).x = 0.3683
        forma.cara(6).vertice(4).y = 0.484434259426158
        forma.cara(6).vertice(4).z = -0.192780821021363
        forma.cara(7).numero_de_vertices = 4
        forma.cara(7).vertice(1).x = 0.0669702240317768
        forma.cara(7).vertice(1).y = 0
        forma.cara(7).vertice(1).z = 0.450156678978637
        forma.cara(7).vertice(2).x = 0.0669702240317768
        forma.cara(7).vertice(2).y = 0.6604
        forma.cara(7).vertice(2).z = 0.450156678978637
        forma.cara(7).vertice(3).x = 0.3683
        forma.cara(7).vertice(3).y = 0.484434259426158
        forma.cara(7).vertice(3).z = 0.286314543882854
        forma.cara(7).vertice(4).x = 0.3683
        forma.cara(7).vertice(4).y = 0.178473614710852
        forma.cara(7).vertice(4).z = 0.286314543882854
        forma.cara(8).numero_de_vertices = 4
        forma.cara(8).vertice(1).x = 0.0334851120158885
        forma.cara(8).vertice(1).y = 0.6604
        forma.cara(8).vertice(1).z = -0.368993321021364
        forma.cara(8).vertice(2).x = 0.0334851120158883
        forma.cara(8).vertice(2).y = 9.02389274415327E-17
        forma.cara(8).vertice(2).z = -0.368993321021364
        forma.cara(8).vertice(3).x = 0.0669702240317768
        forma.cara(8).vertice(3).y = 0
        forma.cara(8).vertice(3).z = -0.368993321021364
        forma.cara(8).vertice(4).x = 0.0669702240317768
        forma.cara(8).vertice(4).y = 0.6604
        forma.cara(8).vertice(4).z = -0.368993321021364
        forma.cara(9).numero_de_vertices = 4
        forma.cara(9).vertice(1).x = 0.0334851120158885
        forma.cara(9).vertice(1).y = 0.6604
        forma.cara(9).vertice(1).z = 0.450156678978637
        forma.cara(9).vertice(2).x = 0.0334851120158883
        forma.cara(9).vertice(2).y = 9.02389274415327E-17
        forma.cara(9).vertice(2).z = 0.450156678978637
        forma.cara(9).vertice(3).x = 0.0334851120158883
        forma.cara(9).vertice(3).y = 9.02389274415327E-17
        forma.cara(9).vertice(3).z = -0.368993321021364
        forma.cara(9).vertice(4).x = 0.0334851120158885
        forma.cara(9).vertice(4).y = 0.6604
        forma.cara(9).vertice(4).z = -0.368993321021364
        forma.cara(10).numero_de_vertices = 4
        forma.cara(10).vertice(1).x = 0.0334851120158883
        forma.cara(10).vertice(1).y = 9.02389274415327E-17
        forma.cara(10).vertice(1).z = 0.450156678978637
        forma.cara(10).vertice(2).x = 0.0334851120158885
        forma.cara(10).vertice(2).y = 0.6604
        forma.cara(10).vertice(2).z = 0.450156678978637
        forma.cara(10).vertice(3).x = 0.0669702240317768
        forma.cara(10).vertice(3).y = 0.6604
        forma.cara(10).vertice(3).z = 0.450156678978637
        forma.cara(10).vertice(4).x = 0.0669702240317768
        forma.cara(10).vertice(4).y = 0
        forma.cara(10).vertice(4).z = 0.450156678978637

        ' After this loop, x spans about −0.3183 to 0.0165 and y spans −0.3302 to 0.3302, while z
        ' is untouched.
        For i As Integer = 1 To forma.numero_de_caras
            For imve As Integer = 1 To forma.cara(i).numero_de_vertices
                ' 0.3302 is half of the 0.6604 height, so y is centred on zero. For example,
                ' 0.178473614710852 becomes −0.151726385289148.
                forma.cara(i).vertice(imve).y = forma.cara(i).vertice(imve).y - 0.3302
                ' Mirrors x and then shifts it by 0.05. For example, 0.3683 becomes −0.3183, and
                ' 0.0334851120158885 becomes 0.0165148879841115. The order matters: adding first
                ' and then negating would give −0.4183 instead.
                forma.cara(i).vertice(imve).x = forma.cara(i).vertice(imve).x * -1
                forma.cara(i).vertice(imve).x = forma.cara(i).vertice(imve).x + 0.05
            Next
        Next


    End Sub


End Class
