' Registers four speaker models in the shared speakerModel table, one per private shared routine.
' Each routine increments numero_de_modelos_speaker, builds a Model at that index and sets its
' weight, power rating and maximum SPL. It then passes an embedded text resource through a
' StringReader to one of the loader routines. os80 and os90 then write a ten-face box shape by
' hand and shift it into place, while kendo and bajoBrataro1 set a radiator type and let
' autoCrearFormaLineArray_ancho_alto_profundidad_altoTrasero generate the shape. Because each
' routine takes the next free slot, the order in which callers run them decides each model's
' index.
Imports OpenTK
Imports QuickFont
Imports System.Drawing.Drawing2D

Imports System.Windows.Forms

Partial Public Class Models



    ''' <summary>
    ''' Registers the OS80 model: takes the next slot, sets its scalar ratings, loads its resource
    ''' data, then hand-builds ten quadrilateral faces in local coordinates and moves every vertex
    ''' with one final transform loop.
    ''' </summary>
    Private Shared Sub os80()

        ' The shared counter is incremented before it is read, so this model lands in the next
        ' free slot and the counter ends equal to the highest filled index; speakerModel must
        ' already be sized to hold it.
        numero_de_modelos_speaker += 1

        ' The counter value is copied once so every later write in this routine goes to the same
        ' slot.
        Dim altavoz_numero = numero_de_modelos_speaker

        speakerModel(altavoz_numero) = New Model("OS80")
        ' Weight is passed as 51 times Constantes.factorLibrasKg rather than as a literal kilogram
        ' value.
        speakerModel(altavoz_numero).setPesoKg(Constantes.factorLibrasKg * 51)
        speakerModel(altavoz_numero).setPowerRating(400)
        ' The model keeps its own slot index, so code holding only the Model can find its position
        ' in speakerModel.
        speakerModel(altavoz_numero).numeroDeListaEnDirect = altavoz_numero
        speakerModel(altavoz_numero).setMaxSpl(138)

        ' The resource text is wrapped in a reader that the loader parses into the model at
        ' altavoz_numero, and the reader is closed once the loader returns.
        Dim srdr As New System.IO.StringReader(My.Resources.os80)
        lee_txt_y_cargalo_a_modelo_caja_numero(srdr, altavoz_numero)
        srdr.Close()

        Dim Model As Model = speakerModel(altavoz_numero)
        ' All face and vertex writes below go through forma of the slot just filled, so this shape
        ' belongs only to this model.
        With speakerModel(altavoz_numero).forma
            ' The radiating vertex sits at the origin, which after the transform loop lies between
            ' the front slab faces near x = 0.
            .vertice_radiante.y = 0
            .vertice_radiante.x = 0
            .vertice_radiante.z = 0

            ' The transform loop below iterates from 1 to numero_de_caras, so this count must
            ' equal the number of faces filled in; any face added without raising it is never
            ' shifted.
            .numero_de_caras = 10

            ' Faces 1, 2, 8, 9 and 10 enclose a thin slab between x ≈ 0.0335 and x ≈ 0.067 that
            ' covers the full height y 0 to 0.6604 and depth z −0.369 to 0.450.
            .cara(1).numero_de_vertices = 4
            .cara(1).vertice(1).x = 0.0669702240317768
            .cara(1).vertice(1).y = 0
            .cara(1).vertice(1).z = -0.368993321021364
            .cara(1).vertice(2).x = 0.0334851120158883
            ' The y value 9.02389274415327E-17 is effectively zero, so these vertices line up with
            ' those at y = 0.
            .cara(1).vertice(2).y = 9.02389274415327E-17
            .cara(1).vertice(2).z = -0.368993321021364
            .cara(1).vertice(3).x = 0.0334851120158883
            .cara(1).vertice(3).y = 9.02389274415327E-17
            .cara(1).vertice(3).z = 0.450156678978637
            .cara(1).vertice(4).x = 0.0669702240317768
            .cara(1).vertice(4).y = 0
            .cara(1).vertice(4).z = 0.450156678978637

            .cara(2).numero_de_vertices = 4
            .cara(2).vertice(1).x = 0.0334851120158885
            .cara(2).vertice(1).y = 0.6604
            .cara(2).vertice(1).z = 0.450156678978637
            .cara(2).vertice(2).x = 0.0334851120158885
            .cara(2).vertice(2).y = 0.6604
            .cara(2).vertice(2).z = -0.368993321021364
            .cara(2).vertice(3).x = 0.0669702240317768
            .cara(2).vertice(3).y = 0.6604
            .cara(2).vertice(3).z = -0.368993321021364
            .cara(2).vertice(4).x = 0.0669702240317768
            .cara(2).vertice(4).y = 0.6604
            .cara(2).vertice(4).z = 0.450156678978637

            .cara(3).numero_de_vertices = 4
            ' Faces 3, 5, 6 and 7 taper from the full slab at x ≈ 0.067 back to x = 0.3683,
            ' narrowing in y to 0.178–0.484 and in z to −0.193–0.286.
            .cara(3).vertice(1).x = 0.3683
            .cara(3).vertice(1).y = 0.178473614710852
            .cara(3).vertice(1).z = 0.286314543882854
            .cara(3).vertice(2).x = 0.3683
            .cara(3).vertice(2).y = 0.178473614710852
            .cara(3).vertice(2).z = -0.192780821021363
            .cara(3).vertice(3).x = 0.0669702240317768
            .cara(3).vertice(3).y = 0
            .cara(3).vertice(3).z = -0.368993321021364
            .cara(3).vertice(4).x = 0.0669702240317768
            .cara(3).vertice(4).y = 0
            .cara(3).vertice(4).z = 0.450156678978637

            .cara(4).numero_de_vertices = 4
            ' Face 4 is the rear panel. All four of its vertices lie in the plane x = 0.3683 and
            ' outline the narrowed rectangle where the tapered faces end.
            .cara(4).vertice(1).x = 0.3683
            .cara(4).vertice(1).y = 0.484434259426158
            .cara(4).vertice(1).z = 0.286314543882854
            .cara(4).vertice(2).x = 0.3683
            .cara(4).vertice(2).y = 0.484434259426158
            .cara(4).vertice(2).z = -0.192780821021363
            .cara(4).vertice(3).x = 0.3683
            .cara(4).vertice(3).y = 0.178473614710852
            .cara(4).vertice(3).z = -0.192780821021363
            .cara(4).vertice(4).x = 0.3683
            .cara(4).vertice(4).y = 0.178473614710852
            .cara(4).vertice(4).z = 0.286314543882854

            .cara(5).numero_de_vertices = 4
            .cara(5).vertice(1).x = 0.0669702240317768
            .cara(5).vertice(1).y = 0.6604
            .cara(5).vertice(1).z = 0.450156678978637
            .cara(5).vertice(2).x = 0.0669702240317768
            .cara(5).vertice(2).y = 0.6604
            .cara(5).vertice(2).z = -0.368993321021364
            .cara(5).vertice(3).x = 0.3683
            .cara(5).vertice(3).y = 0.484434259426158
            .cara(5).vertice(3).z = -0.192780821021363
            .cara(5).vertice(4).x = 0.3683
            .cara(5).vertice(4).y = 0.484434259426158
            .cara(5).vertice(4).z = 0.286314543882854

            .cara(6).numero_de_vertices = 4
            .cara(6).vertice(1).x = 0.0669702240317768
            .cara(6).vertice(1).y = 0.6604
            .cara(6).vertice(1).z = -0.368993321021364
            .cara(6).vertice(2).x = 0.0669702240317768
            .cara(6).vertice(2).y = 0
            .cara(6).vertice(2).z = -0.368993321021364
            .cara(6).vertice(3).x = 0.3683
            .cara(6).vertice(3).y = 0.178473614710852
            .cara(6).vertice(3).z = -0.192780821021363
            .cara(6).vertice(4).x = 0.3683
            .cara(6).vertice(4).y = 0.484434259426158
            .cara(6).vertice(4).z = -0.192780821021363

            .cara(7).numero_de_vertices = 4
            .cara(7).vertice(1).x = 0.0669702240317768
            .cara(7).vertice(1).y = 0
            .cara(7).vertice(1).z = 0.450156678978637
            .cara(7).vertice(2).x = 0.0669702240317768
            .cara(7).vertice(2).y = 0.6604
            .cara(7).vertice(2).z = 0.450156678978637
            .cara(7).vertice(3).x = 0.3683
            .cara(7).vertice(3).y = 0.484434259426158
            .cara(7).vertice(3).z = 0.286314543882854
            .cara(7).vertice(4).x = 0.3683
            .cara(7).vertice(4).y = 0.178473614710852
            .cara(7).vertice(4).z = 0.286314543882854


            .cara(8).numero_de_vertices = 4
            .cara(8).vertice(1).x = 0.0334851120158885
            .cara(8).vertice(1).y = 0.6604
            .cara(8).vertice(1).z = -0.368993321021364
            .cara(8).vertice(2).x = 0.0334851120158883
            .cara(8).vertice(2).y = 9.02389274415327E-17
            .cara(8).vertice(2).z = -0.368993321021364
            .cara(8).vertice(3).x = 0.0669702240317768
            .cara(8).vertice(3).y = 0
            .cara(8).vertice(3).z = -0.368993321021364
            .cara(8).vertice(4).x = 0.0669702240317768
            .cara(8).vertice(4).y = 0.6604
            .cara(8).vertice(4).z = -0.368993321021364

            .cara(9).numero_de_vertices = 4
            .cara(9).vertice(1).x = 0.0334851120158885
            .cara(9).vertice(1).y = 0.6604
            .cara(9).vertice(1).z = 0.450156678978637
            .cara(9).vertice(2).x = 0.0334851120158883
            .cara(9).vertice(2).y = 9.02389274415327E-17
            .cara(9).vertice(2).z = 0.450156678978637
            .cara(9).vertice(3).x = 0.0334851120158883
            .cara(9).vertice(3).y = 9.02389274415327E-17
            .cara(9).vertice(3).z = -0.368993321021364
            .cara(9).vertice(4).x = 0.0334851120158885
            .cara(9).vertice(4).y = 0.6604
            .cara(9).vertice(4).z = -0.368993321021364

            .cara(10).numero_de_vertices = 4
            .cara(10).vertice(1).x = 0.0334851120158883
            .cara(10).vertice(1).y = 9.02389274415327E-17
            .cara(10).vertice(1).z = 0.450156678978637
            .cara(10).vertice(2).x = 0.0334851120158885
            .cara(10).vertice(2).y = 0.6604
            .cara(10).vertice(2).z = 0.450156678978637
            .cara(10).vertice(3).x = 0.0669702240317768
            .cara(10).vertice(3).y = 0.6604
            .cara(10).vertice(3).z = 0.450156678978637
            .cara(10).vertice(4).x = 0.0669702240317768
            .cara(10).vertice(4).y = 0
            .cara(10).vertice(4).z = 0.450156678978637


            ' Every vertex of every face is moved in place. Worked through for a rear corner (x
            ' 0.3683, y 0.6604 → 0.484434…): y becomes 0.484434 − 0.3302 = 0.154234, and x becomes
            ' −0.3683 + 0.05 = −0.3183.
            For i = 1 To .numero_de_caras Step 1
                For a = 1 To .cara(i).numero_de_vertices Step 1
                    ' Subtracting 0.3302, which is half of the 0.6604 span, maps y from 0..0.6604
                    ' onto −0.3302..0.3302, so the shape is vertically centred on the radiating
                    ' vertex.
                    .cara(i).vertice(a).y -= (0.3302)
                    ' The mirror must come before the offset. Adding 0.05 first would send x =
                    ' 0.3683 to −0.4183 instead of −0.3183, so swapping the two lines would shift
                    ' the whole shape.
                    .cara(i).vertice(a).x *= -1
                    .cara(i).vertice(a).x += 0.05
                Next
            Next

        End With


    End Sub


    ''' <summary>
    ''' Registers the OS90 model using exactly the same ten faces and transform as os80. Only the
    ''' name, the weight factor (50), the power rating (300) and the source resource differ.
    ''' </summary>
    Private Shared Sub os90()

        numero_de_modelos_speaker += 1

        Dim altavoz_numero = numero_de_modelos_speaker

        speakerModel(altavoz_numero) = New Model("OS90")
        speakerModel(altavoz_numero).setPesoKg(Constantes.factorLibrasKg * 50)
        speakerModel(altavoz_numero).setPowerRating(300)
        speakerModel(altavoz_numero).numeroDeListaEnDirect = altavoz_numero
        speakerModel(altavoz_numero).setMaxSpl(138)

     
        ' The reader is built over this model's own resource, so the table data loaded here is
        ' separate from the data loaded in os80 even though the geometry is the same.
        Dim srdr As New System.IO.StringReader(My.Resources.os90)
        lee_txt_y_cargalo_a_modelo_caja_numero(srdr, altavoz_numero)
        srdr.Close()

        Dim Model As Model = speakerModel(altavoz_numero)
        With speakerModel(altavoz_numero).forma
            .vertice_radiante.y = 0
            .vertice_radiante.x = 0
            .vertice_radiante.z = 0

            ' This count must match the ten faces below for the transform loop to reach all of
            ' them.
            .numero_de_caras = 10

            .cara(1).numero_de_vertices = 4
            .cara(1).vertice(1).x = 0.0669702240317768
            .cara(1).vertice(1).y = 0
            .cara(1).vertice(1).z = -0.368993321021364
            .cara(1).vertice(2).x = 0.0334851120158883
            .cara(1).vertice(2).y = 9.02389274415327E-17
            .cara(1).vertice(2).z = -0.368993321021364
            .cara(1).vertice(3).x = 0.0334851120158883
            .cara(1).vertice(3).y = 9.02389274415327E-17
            .cara(1).vertice(3).z = 0.450156678978637
            .cara(1).vertice(4).x = 0.0669702240317768
            .cara(1).vertice(4).y = 0
            .cara(1).vertice(4).z = 0.450156678978637

            .cara(2).numero_de_vertices = 4
            .cara(2).vertice(1).x = 0.0334851120158885
            .cara(2).vertice(1).y = 0.6604
            .cara(2).vertice(1).z = 0.450156678978637
            .cara(2).vertice(2).x = 0.0334851120158885
            .cara(2).vertice(2).y = 0.6604
            .cara(2).vertice(2).z = -0.368993321021364
            .cara(2).vertice(3).x = 0.0669702240317768
            .cara(2).vertice(3).y = 0.6604
            .cara(2).vertice(3).z = -0.368993321021364
            .cara(2).vertice(4).x = 0.0669702240317768
            .cara(2).vertice(4).y = 0.6604
            .cara(2).vertice(4).z = 0.450156678978637

            .cara(3).numero_de_vertices = 4
            .cara(3).vertice(1).x = 0.3683
            .cara(3).vertice(1).y = 0.178473614710852
            .cara(3).vertice(1).z = 0.286314543882854
            .cara(3).vertice(2).x = 0.3683
            .cara(3).vertice(2).y = 0.178473614710852
            .cara(3).vertice(2).z = -0.192780821021363
            .cara(3).vertice(3).x = 0.0669702240317768
            .cara(3).vertice(3).y = 0
            .cara(3).vertice(3).z = -0.368993321021364
            .cara(3).vertice(4).x = 0.0669702240317768
            .cara(3).vertice(4).y = 0
            .cara(3).vertice(4).z = 0.450156678978637

            .cara(4).numero_de_vertices = 4
            .cara(4).vertice(1).x = 0.3683
            .cara(4).vertice(1).y = 0.484434259426158
            .cara(4).vertice(1).z = 0.286314543882854
            .cara(4).vertice(2).x = 0.3683
            .cara(4).vertice(2).y = 0.484434259426158
            .cara(4).vertice(2).z = -0.192780821021363
            .cara(4).vertice(3).x = 0.3683
            .cara(4).vertice(3).y = 0.178473614710852
            .cara(4).vertice(3).z = -0.192780821021363
            .cara(4).vertice(4).x = 0.3683
            .cara(4).vertice(4).y = 0.178473614710852
            .cara(4).vertice(4).z = 0.286314543882854

            .cara(5).numero_de_vertices = 4
            .cara(5).vertice(1).x = 0.0669702240317768
            .cara(5).vertice(1).y = 0.6604
            .cara(5).vertice(1).z = 0.450156678978637
            .cara(5).vertice(2).x = 0.0669702240317768
            .cara(5).vertice(2).y = 0.6604
            .cara(5).vertice(2).z = -0.368993321021364
            .cara(5).vertice(3).x = 0.3683
            .cara(5).vertice(3).y = 0.484434259426158
            .cara(5).vertice(3).z = -0.192780821021363
            .cara(5).vertice(4).x = 0.3683
            .cara(5).vertice(4).y = 0.484434259426158
            .cara(5).vertice(4).z = 0.286314543882854

            .cara(6).numero_de_vertices = 4
            .cara(6).vertice(1).x = 0.0669702240317768
            .cara(6).vertice(1).y = 0.6604
            .cara(6).vertice(1).z = -0.368993321021364
            .cara(6).vertice(2).x = 0.0669702240317768
            .cara(6).vertice(2).y = 0
            .cara(6).vertice(2).z = -0.368993321021364
            .cara(6).vertice(3).x = 0.3683
            .cara(6).vertice(3).y = 0.178473614710852
            .cara(6).vertice(3).z = -0.192780821021363
            .cara(6).vertice(4).x = 0.3683
            .cara(6).vertice(4).y = 0.484434259426158
            .cara(6).vertice(4).z = -0.192780821021363

            .cara(7).numero_de_vertices = 4
            .cara(7).vertice(1).x = 0.0669702240317768
            .cara(7).vertice(1).y = 0
            .cara(7).vertice(1).z = 0.450156678978637
            .cara(7).vertice(2).x = 0.0669702240317768
            .cara(7).vertice(2).y = 0.6604
            .cara(7).vertice(2).z = 0.450156678978637
            .cara(7).vertice(3).x = 0.3683
            .cara(7).vertice(3).y = 0.484434259426158
            .cara(7).vertice(3).z = 0.286314543882854
            .cara(7).vertice(4).x = 0.3683
            .cara(7).vertice(4).y = 0.178473614710852
            .cara(7).vertice(4).z = 0.286314543882854


            .cara(8).numero_de_vertices = 4
            .cara(8).vertice(1).x = 0.0334851120158885
            .cara(8).vertice(1).y = 0.6604
            .cara(8).vertice(1).z = -0.368993321021364
            .cara(8).vertice(2).x = 0.0334851120158883
            .cara(8).vertice(2).y = 9.02389274415327E-17
            .cara(8).vertice(2).z = -0.368993321021364
            .cara(8).vertice(3).x = 0.0669702240317768
            .cara(8).vertice(3).y = 0
            .cara(8).vertice(3).z = -0.368993321021364
            .cara(8).vertice(4).x = 0.0669702240317768
            .cara(8).vertice(4).y = 0.6604
            .cara(8).vertice(4).z = -0.368993321021364

            .cara(9).numero_de_vertices = 4
            .cara(9).vertice(1).x = 0.0334851120158885
            .cara(9).vertice(1).y = 0.6604
            .cara(9).vertice(1).z = 0.450156678978637
            .cara(9).vertice(2).x = 0.0334851120158883
            .cara(9).vertice(2).y = 9.02389274415327E-17
            .cara(9).vertice(2).z = 0.450156678978637
            .cara(9).vertice(3).x = 0.0334851120158883
            .cara(9).vertice(3).y = 9.02389274415327E-17
            .cara(9).vertice(3).z = -0.368993321021364
            .cara(9).vertice(4).x = 0.0334851120158885
            .cara(9).vertice(4).y = 0.6604
            .cara(9).vertice(4).z = -0.368993321021364

            .cara(10).numero_de_vertices = 4
            .cara(10).vertice(1).x = 0.0334851120158883
            .cara(10).vertice(1).y = 9.02389274415327E-17
            .cara(10).vertice(1).z = 0.450156678978637
            .cara(10).vertice(2).x = 0.0334851120158885
            .cara(10).vertice(2).y = 0.6604
            .cara(10).vertice(2).z = 0.450156678978637
            .cara(10).vertice(3).x = 0.0669702240317768
            .cara(10).vertice(3).y = 0.6604
            .cara(10).vertice(3).z = 0.450156678978637
            .cara(10).vertice(4).x = 0.0669702240317768
            .cara(10).vertice(4).y = 0
            .cara(10).vertice(4).z = 0.450156678978637


            ' The same y centring, x mirror and 0.05 offset as os80 are applied, so the two shapes
            ' end up at identical coordinates.
            For i = 1 To .numero_de_caras Step 1
                For a = 1 To .cara(i).numero_de_vertices Step 1
                    .cara(i).vertice(a).y -= (0.3302)
                    .cara(i).vertice(a).x *= -1
                    .cara(i).vertice(a).x += 0.05
                Next
            Next

        End With


    End Sub


    ''' <summary>
    ''' Registers the KENDO model. Unlike the boxes above, it takes its shape from the line-array
    ''' generator and adds overhang points and an angle table.
    ''' </summary>
    Private Shared Sub kendo()

        numero_de_modelos_speaker += 1

        Dim altavoz_numero = numero_de_modelos_speaker
        speakerModel(altavoz_numero) = New Model("KENDO")
        ' Within this file, marca is assigned only here and in bajoBrataro1; os80 and os90 leave
        ' it at whatever Model sets by default.
        speakerModel(altavoz_numero).marca = "dalnomex"
        speakerModel(altavoz_numero).setPesoKg(Constantes.factorLibrasKg * 50)
        speakerModel(altavoz_numero).setPowerRating(300)
        speakerModel(altavoz_numero).numeroDeListaEnDirect = altavoz_numero
        ' The resource is parsed with the VERSION2_SPL loader variant rather than
        ' lee_txt_y_cargalo_a_modelo_caja_numero, so it is read in that routine's format.
        Dim srdr As New System.IO.StringReader(My.Resources.kendo2)
        lee_txt_y_cargalo_a_modelo_caja_numeroVERSION2_SPL(srdr, altavoz_numero)
        srdr.Close()
        ' Here the maximum SPL (119) is set after the loader runs, while os80 and os90 set theirs
        ' before loading.
        speakerModel(altavoz_numero).setMaxSpl(119)


        Dim Model As Model = speakerModel(altavoz_numero)
        With speakerModel(altavoz_numero).forma

            ' The radiator type is set before the shape generator and angle table below are used,
            ' marking this model as a line array.
            speakerModel(altavoz_numero).setTipoRadiador(Model.TIPO_RADIADOR_LINEARRAY)

            .vertice_radiante.y = 0
            .vertice_radiante.x = 0
            .vertice_radiante.z = 0

            ' Arguments follow the order in the method name (ancho, alto, profundidad,
            ' altoTrasero): 0.93, 0.36, 0.63, 0.36. Front and rear heights are equal, so the
            ' generated profile does not taper front to back.
            Model.autoCrearFormaLineArray_ancho_alto_profundidad_altoTrasero(0.93, 0.36, 0.63, 0.36)

            ' The overhang vertices sit at z = ±0.18, which is half of the 0.36 height, so they
            ' are centred on the radiating vertex.
            .verticeSuperiorDeVolado.z = 0.18
            .verticeInferiorDeVolado.z = -0.18

            ' Both overhang vertices share x = −0.69 and differ only in z, placing them one above
            ' the other in the same vertical line.
            .verticeSuperiorDeVolado.x = -0.69
            .verticeInferiorDeVolado.x = -0.69

            ' The count 8 matches the entries filled below, starting at index 1. The angles step
            ' down by 1 from 0 to −6, and the last step is 1.5, reaching −7.5.
            Model.numeroDeAngulamientos = 8
            Model.angulacionLineArray(1) = 0
            Model.angulacionLineArray(2) = -1
            Model.angulacionLineArray(3) = -2
            Model.angulacionLineArray(4) = -3
            Model.angulacionLineArray(5) = -4
            Model.angulacionLineArray(6) = -5
            Model.angulacionLineArray(7) = -6
            Model.angulacionLineArray(8) = -7.5

        End With


    End Sub


    ''' <summary>
    ''' Registers the model named M-SUB28 as a sub-bass radiator. It loads the th118 resource,
    ''' writes a 31-entry frequency table and generates its shape with the line-array generator.
    ''' </summary>
    Private Shared Sub bajoBrataro1()

        numero_de_modelos_speaker += 1

        Dim altavoz_numero = numero_de_modelos_speaker

        speakerModel(altavoz_numero) = New Model("M-SUB28")
        speakerModel(altavoz_numero).marca = "dalnomex"
        speakerModel(altavoz_numero).setPesoKg(Constantes.factorLibrasKg * 50)
        speakerModel(altavoz_numero).setPowerRating(300)
        speakerModel(altavoz_numero).numeroDeListaEnDirect = altavoz_numero

        speakerModel(altavoz_numero).setMaxSpl(120)
        ' An information link is stored on the model through setUrlInfo, separate from the numeric
        ' ratings set above.
        speakerModel(altavoz_numero).setUrlInfo("https://www.facebook.com/ExampleAudioBrand/")


        ' This model reads the th118 resource with the first loader variant, so its data comes
        ' from a resource whose name differs from the routine's name.
        Dim srdr As New System.IO.StringReader(My.Resources.th118)
        lee_txt_y_cargalo_a_modelo_caja_numero(srdr, altavoz_numero)
        srdr.Close()


        Dim Model As Model = speakerModel(altavoz_numero)
        With speakerModel(altavoz_numero).forma

            ' The radiator type is set to sub-bass before the frequency table and shape below are
            ' filled in.
            speakerModel(altavoz_numero).setTipoRadiador(Model.TIPO_RADIADOR_SUBBAJO)

            ' reduccion_frecuencia is filled for indices 1 to 31. Values rise from −30 to a peak
            ' of 4.854 at index 5, fall to −58.358 at index 14, and are held at −100 from index 15
            ' through 31.
            Model.reduccion_frecuencia(1) = -30
            Model.reduccion_frecuencia(2) = -22.488
            Model.reduccion_frecuencia(3) = -6.5964
            Model.reduccion_frecuencia(4) = 4.686
            Model.reduccion_frecuencia(5) = 4.854
            Model.reduccion_frecuencia(6) = 1.45528
            Model.reduccion_frecuencia(7) = -2.3664
            Model.reduccion_frecuencia(8) = -8.256001
            Model.reduccion_frecuencia(9) = -16.57
            Model.reduccion_frecuencia(10) = -23.9696
            Model.reduccion_frecuencia(11) = -32.95
            Model.reduccion_frecuencia(12) = -45.07
            Model.reduccion_frecuencia(13) = -51.0396
            Model.reduccion_frecuencia(14) = -58.358
            ' From this index on, every entry is −100, the lowest value in the table, so all bands
            ' at and above index 15 share one floor value.
            Model.reduccion_frecuencia(15) = -100
            Model.reduccion_frecuencia(16) = -100
            Model.reduccion_frecuencia(17) = -100
            Model.reduccion_frecuencia(18) = -100
            Model.reduccion_frecuencia(19) = -100
            Model.reduccion_frecuencia(20) = -100
            Model.reduccion_frecuencia(21) = -100
            Model.reduccion_frecuencia(22) = -100
            Model.reduccion_frecuencia(23) = -100
            Model.reduccion_frecuencia(24) = -100
            Model.reduccion_frecuencia(25) = -100
            Model.reduccion_frecuencia(26) = -100
            Model.reduccion_frecuencia(27) = -100
            Model.reduccion_frecuencia(28) = -100
            Model.reduccion_frecuencia(29) = -100
            Model.reduccion_frecuencia(30) = -100
            Model.reduccion_frecuencia(31) = -100

            ' The radiating vertex is set to the origin before the shape generator runs, as in
            ' kendo.
            .vertice_radiante.y = 0
            .vertice_radiante.x = 0
            .vertice_radiante.z = 0

            ' The generator receives 1.2, 0.54, 0.74, 0.54. As with kendo, front and rear heights
            ' are equal, and unlike os80 and os90 no transform loop follows.
            Model.autoCrearFormaLineArray_ancho_alto_profundidad_altoTrasero(1.2, 0.54, 0.74, 0.54)

        End With

    End Sub

End Class
