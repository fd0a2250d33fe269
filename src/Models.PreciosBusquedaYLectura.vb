' Keeps a shared, 1-based table of speaker models (speakerModel, counted by
' numero_de_modelos_speaker) and works on it in several ways. It fills in the models' data by
' reading plain text one value per line, adds a built-in "Omni" entry, and shifts each model's
' geometry along x. It then assigns prices through a name lookup. That lookup maps a few alias
' names and, when a name is not found, falls back to the first model. Models must be loaded before
' ingresarPrecios runs, or every lookup fails over to model 1.
Partial Public Class Models

    ''' <summary>
    ''' Each price is set through getModelByName, so a name that is not loaded raises the "Error
    ''' 101" box and writes that price onto model 1 instead. Because getModelByName has no declared
    ''' return type, setPrecio is a late-bound call on Object.
    ''' </summary>
    Public Shared Sub ingresarPrecios()
        getModelByName("SH50").setPrecio(4669)
        getModelByName("SH60").setPrecio(4676.0)
        getModelByName("SH96").setPrecio(8707.0)
        getModelByName("SH96HO").setPrecio(10242.0)
        getModelByName("SH64").setPrecio(8188.0)
        getModelByName("SH46").setPrecio(5380.0)
        getModelByName("SH95").setPrecio(2975.0)
        getModelByName("SH95HO").setPrecio(3500.0)
        getModelByName("SH69").setPrecio(4872.0)
        getModelByName("SH25").setPrecio(6930.0)
        getModelByName("SH62").setPrecio(8500.0)

        getModelByName("SH MICRO").setPrecio(1240.0)
        getModelByName("SH MINI").setPrecio(1189.0)
        getModelByName("SH DFA").setPrecio(2792.0)

        getModelByName("J1").setPrecio(40000.0)
        getModelByName("J2").setPrecio(35000.0)
        getModelByName("J3").setPrecio(27000.0)
        getModelByName("J3-94").setPrecio(27555.0)
        getModelByName("J4").setPrecio(51000.0)
        getModelByName("J5 Caleb").setPrecio(150000.0)
        getModelByName("J6").setPrecio(33000.0)

        getModelByName("SBH10").setPrecio(5995.0)
        getModelByName("SBH20").setPrecio(3341.0)
        getModelByName("SBH20LF").setPrecio(4218.0)

        getModelByName("OS80").setPrecio(2150.0)
        getModelByName("OS90").setPrecio(1800.0)
        getModelByName("OS100").setPrecio(1578.0)
        getModelByName("OS115").setPrecio(1700.0)

        getModelByName("GO2 8CX").setPrecio(999.0)

        getModelByName("SM100").setPrecio(2034.0)
        getModelByName("SM100B").setPrecio(4036.0)

        getModelByName("SM60F").setPrecio(3056.0)
        getModelByName("SM60M").setPrecio(2541.0)
        getModelByName("SM80").setPrecio(3264.0)
        getModelByName("SM80F").setPrecio(6400.0)
        getModelByName("SM96").setPrecio(3425.0)

        getModelByName("GH60").setPrecio(10260.0)

        ' The two- and three-unit SH60 entries equal the single SH60 price times 2 and 3: 4676 * 2
        ' = 9352 and 4676 * 3 = 14028.
        getModelByName("SH60 2").setPrecio(9352.0)
        getModelByName("SH60 3").setPrecio(14028.0)

        ' Multi-unit prices are computed from the single-unit price, for example 4669 * 2 = 9338
        ' for "SH50 2".
        getModelByName("SH50 2").setPrecio((4669.0 * 2))
        getModelByName("SH50 3").setPrecio((4669.0 * 3))

        getModelByName("SH69 2").setPrecio((4872.0 * 2))
        getModelByName("SH69 3").setPrecio((4872.0 * 3))

        getModelByName("SH46 2").setPrecio((5380.0 * 2))
        getModelByName("SH46 3").setPrecio((5380.0 * 3))

        getModelByName("SH25 2").setPrecio((6930.0 * 2))
        getModelByName("SH25 3").setPrecio((6930.0 * 3))

        getModelByName("SM60_2").setPrecio((3056.0 * 2))
        getModelByName("SM60_3").setPrecio((3056.0 * 3))

        getModelByName("TH50").setPrecio(4280.0)

        getModelByName("TH115 MINI").setPrecio(1170.0)
        getModelByName("TH115").setPrecio(2770.0)
        getModelByName("TH118").setPrecio(3568.0)
        getModelByName("TH812").setPrecio(12715.0)
        getModelByName("TH412").setPrecio(8620.0)
        getModelByName("TH112").setPrecio(2147.0)
        getModelByName("TH212 End").setPrecio(3540.0)
        getModelByName("TH212 Side").setPrecio(3540.0)
        getModelByName("TH MINI").setPrecio(1616.0)

        getModelByName("DBH218").setPrecio(6747.0)

        getModelByName("BC412").setPrecio(8129.0)
        getModelByName("BC415").setPrecio(13302.0)

        getModelByName("BC218").setPrecio(15781.0)
        getModelByName("BC418").setPrecio(31562.0)
    End Sub

    Public Shared Sub ingresarUrls()
        Dim modelo As Model

    End Sub

    ''' <summary>
    ''' For each model, finds the largest vertex x over all faces, then subtracts it from the vertex
    ''' coordinates and from vector_laser. After this the largest x becomes 0 and every other vertex
    ''' sits behind it. For example, vertex x values of 0.2 and 0.5 become -0.3 and 0.
    ''' </summary>
    Public Shared Sub tirar_cajas_para_atras()
        Dim i As Integer
        Dim e1 As Integer
        Dim j As Integer
        Dim maximo_abscisa As Double
        For i = 1 To numero_de_modelos_speaker
            maximo_abscisa = -100.0
            With speakerModel(i).forma
                For j = 1 To .numero_de_caras
                    For e1 = 1 To .cara(j).numero_de_vertices
                        If .cara(j).vertice(e1).x > maximo_abscisa Then
                            maximo_abscisa = .cara(j).vertice(e1).x
                        End If
                    Next
                Next
                For j = 1 To .numero_de_caras
                    For e1 = 0 To .cara(j).numero_de_vertices
                        .cara(j).vertice(e1).x = .cara(j).vertice(e1).x - maximo_abscisa
                    Next
                Next
                .vector_laser.x = .vector_laser.x - maximo_abscisa
            End With
        Next i
    End Sub

    ''' <summary>
    ''' Comparison uses String.Equals, so it is case-sensitive and exact. The alias checks run first
    ''' so that alternative spellings resolve to the stored model names; "SM60", for instance,
    ''' resolves to "SM60F". The search is linear over entries 1 to numero_de_modelos_speaker.
    ''' </summary>
    Public Shared Function getModelByName(nombre As String)


        Dim i As Integer
        If nombre.Equals("Caleb P.") Then
            nombre = "J5 Caleb"
        End If
        If nombre.Equals("SBH20 P.") Then
            nombre = "SBH20"
        End If
        If nombre.Equals("SBH10 P.") Then
            nombre = "SBH10"
        End If
        If nombre.Equals("SM60") Then
            nombre = "SM60F"
        End If

        For i = 1 To numero_de_modelos_speaker
            If nombre.Equals(speakerModel(i).getName()) Then
                Return speakerModel(i)
            End If
        Next

        ' On a miss the method never returns Nothing. It shows a message box and hands back model
        ' 1, so callers keep running but act on the wrong model.
        MsgBox("Error 101. Missing model name: " & nombre)

        Return speakerModel(1)
    End Function

    Public Shared Function getModelByName_OLD_DDT(nombre As String)

        Return Nothing

    End Function

    ''' <summary>
    ''' Reads the full record for one model from the reader, one numeric value per line, in this
    ''' fixed order: max SPL, radiator type, weight, power rating, 31 frequency reductions, and
    ''' 31*37*73 = 83731 pattern values. One line is then skipped before the shape data follows. Any
    ''' extra or missing line shifts every later value.
    ''' </summary>
    Private Shared Sub lee_txt_VERSION_COMPLETA(ByVal lector As System.IO.StringReader, ByVal numero As Integer)
        Dim e0 As Integer
        Dim e1 As Integer
        Dim e2 As Integer
        With speakerModel(numero)
            .setMaxSpl(Val(lector.ReadLine))
            .setTipoRadiador(CInt(Val(lector.ReadLine)))
            .setPesoKg(Val(lector.ReadLine))
            .setPowerRating(Val(lector.ReadLine))

            For e1 = 1 To 31
                .reduccion_frecuencia(e1) = Val(lector.ReadLine)
            Next
            For e0 = 1 To 31
                For e1 = 0 To 36
                    For e2 = 0 To 72
                        .patron(e0, e1, e2) = Val(lector.ReadLine)
                    Next
                Next
            Next
            ' Discards one line between the pattern block and the geometry block.
            lector.ReadLine()
            speakerModel(numero).forma.vertice_radiante.x = Val(lector.ReadLine)
            speakerModel(numero).forma.vertice_radiante.y = Val(lector.ReadLine)
            speakerModel(numero).forma.vertice_radiante.z = Val(lector.ReadLine)
            ' The face count controls how many vertex-count lines follow. Each face is then read
            ' as its vertex count followed by x, y, z triplets, with vertices numbered from 1.
            speakerModel(numero).forma.numero_de_caras = CInt(Val(lector.ReadLine))
            For e1 = 1 To speakerModel(numero).forma.numero_de_caras
                speakerModel(numero).forma.cara(e1).numero_de_vertices = CInt(Val(lector.ReadLine))
                For e2 = 1 To speakerModel(numero).forma.cara(e1).numero_de_vertices
                    speakerModel(numero).forma.cara(e1).vertice(e2).x = Val(lector.ReadLine)
                    speakerModel(numero).forma.cara(e1).vertice(e2).y = Val(lector.ReadLine)
                    speakerModel(numero).forma.cara(e1).vertice(e2).z = Val(lector.ReadLine)
                Next e2
            Next e1
        End With
    End Sub
    ''' <summary>
    ''' Reads only the 31 frequency reductions and the 83731 pattern values, with no header values
    ''' and no geometry, so the text must start directly with the reductions.
    ''' </summary>
    Private Shared Sub lee_txt_y_cargalo_a_modelo_caja_numero(ByVal lector As System.IO.StringReader, ByVal numero As Integer)

        Dim e0 As Integer
        Dim e1 As Integer
        Dim e2 As Integer

        For e1 = 1 To 31
            speakerModel(numero).reduccion_frecuencia(e1) = Val(lector.ReadLine)
        Next

        For e0 = 1 To 31
            For e1 = 0 To 36
                For e2 = 0 To 72
                    speakerModel(numero).patron(e0, e1, e2) = Val(lector.ReadLine)
                Next
            Next
        Next
    End Sub

    ''' <summary>
    ''' Reads only the pattern block of 83731 lines; the first index runs 1 to 31, the same count as
    ''' the frequency reductions.
    ''' </summary>
    Private Shared Sub lee_txt_y_cargalo_a_modelo_caja_numeroVERSION3_SIMPLE(ByVal lector As System.IO.StringReader, ByVal numero As Integer)

        Dim e0 As Integer
        Dim e1 As Integer
        Dim e2 As Integer

        For e0 = 1 To 31
            For e1 = 0 To 36
                For e2 = 0 To 72
                    speakerModel(numero).patron(e0, e1, e2) = Val(lector.ReadLine)
                Next
            Next
        Next
    End Sub

    ''' <summary>
    ''' Reads the same layout as lee_txt_y_cargalo_a_modelo_caja_numero but with one max SPL line in
    ''' front.
    ''' </summary>
    Private Shared Sub lee_txt_y_cargalo_a_modelo_caja_numeroVERSION2_SPL(ByVal lector As System.IO.StringReader, ByVal numero As Integer)

        Dim e0 As Integer
        Dim e1 As Integer
        Dim e2 As Integer

        speakerModel(numero).setMaxSpl(Val(lector.ReadLine))
        For e1 = 1 To 31
            speakerModel(numero).reduccion_frecuencia(e1) = Val(lector.ReadLine)
        Next

        For e0 = 1 To 31
            For e1 = 0 To 36
                For e2 = 0 To 72
                    speakerModel(numero).patron(e0, e1, e2) = Val(lector.ReadLine)
                Next
            Next
        Next
    End Sub

    ''' <summary>
    ''' Appends a new model at the next free index and records that index in numeroDeListaEnDirect.
    ''' Only max SPL (130) and radiator type (0) are set; no pattern, frequency data or geometry is
    ''' read for it.
    ''' </summary>
    Private Shared Sub omni()    'Creacion de la caja
        numero_de_modelos_speaker = numero_de_modelos_speaker + 1
        Dim numero As Integer = numero_de_modelos_speaker
        speakerModel(numero) = New Model("Omni")
        speakerModel(numero).numeroDeListaEnDirect = numero

        speakerModel(numero).setMaxSpl(130.0)
        speakerModel(numero).setTipoRadiador(0)
    End Sub

End Class
