' Registers four loudspeaker box models in the shared speakerModel array, one private shared
' routine per model. Each routine claims the next slot by bumping numero_de_modelos_speaker, sets
' scalar ratings, feeds an embedded text resource through a loader routine, and then writes the
' enclosure outline by hand as planar polygon faces in forma. The order is the same every time:
' create the Model, set its fields, load the resource, then write faces, so the hand-written
' geometry is applied after the loader has run. The SH96 and XD96 routines write identical ratings
' and shapes and differ only in the resource and the loader they call. TH115 MINI also sets a
' radiator type and calls two shape routines once its faces are filled; faces and vertices are
' indexed from 1 throughout.
Partial Public Class Models

#Region "GENERIC"
    ''' <summary>
    ''' Builds the SH95HO entry: a box 0.381 deep in x (from -0.381 to 0), 0.6096 wide in y
    ''' (±0.3048) and 0.3683 tall in z (±0.18415), with one edge cut off by a slanted face. Unlike
    ''' the other three routines, it never calls setMaxSpl, so that value stays at whatever the
    ''' Model constructor or the loader leaves.
    ''' </summary>
    Private Shared Sub sh95HO()
        ' The counter is incremented before use, so after this line it equals the index of the
        ' slot being filled. speakerModel must already be sized to hold it. Calling the routine
        ' twice adds a second, duplicate entry instead of replacing the first.
        numero_de_modelos_speaker += 1
        speakerModel(numero_de_modelos_speaker) = New Model("SH95HO")
        ' The model keeps its own array index, which is the same number the counter holds right
        ' now.
        speakerModel(numero_de_modelos_speaker).numeroDeListaEnDirect = numero_de_modelos_speaker
        ' The weight passed is 58 scaled by Constantes.factorLibrasKg, not a literal kilogram
        ' figure.
        speakerModel(numero_de_modelos_speaker).setPesoKg(Constantes.factorLibrasKg * 58)
        speakerModel(numero_de_modelos_speaker).setPowerRating(600)


        ' The resource text is read line by line through a StringReader. The reader is closed only
        ' after the loader has consumed it.
        Dim lector As New IO.StringReader(My.Resources.sh95ho)
        ' Loads the resource data into the model at this index, using the VERSION2_SPL loader,
        ' which XD96 and TH115 MINI also call. SH96 uses a different loader.
        lee_txt_y_cargalo_a_modelo_caja_numeroVERSION2_SPL(lector, numero_de_modelos_speaker)
        lector.Close()

        With speakerModel(numero_de_modelos_speaker)
            With .forma
                ' Seven faces close the solid. Faces 2 and 5 are the two y-side panels and need
                ' five vertices each, because the bevel clips one corner of each panel.
                .numero_de_caras = 7

                ' Back face at z = -0.18415, listed corner by corner around the rectangle x ∈
                ' [-0.381, 0], y ∈ [-0.3048, 0.3048].
                .cara(1).numero_de_vertices = 4
                .cara(1).vertice(1).x = -0.381000012159348R
                .cara(1).vertice(1).y = -0.304800003767014R
                .cara(1).vertice(1).z = -0.184149995446205R
                .cara(1).vertice(2).x = 0.0R
                .cara(1).vertice(2).y = -0.304800003767014R
                .cara(1).vertice(2).z = -0.184149995446205R
                .cara(1).vertice(3).x = 0.0R
                .cara(1).vertice(3).y = 0.304800003767014R
                .cara(1).vertice(3).z = -0.184149995446205R
                .cara(1).vertice(4).x = -0.381000012159348R
                .cara(1).vertice(4).y = 0.304800003767014R
                .cara(1).vertice(4).z = -0.184149995446205R
                ' Side panel in the plane y = -0.3048. Its fifth corner comes from the bevel,
                ' which runs from (x -0.381, z 0.040132) to (x -0.127, z 0.18415), so the panel is
                ' a rectangle with its top-back corner cut away.
                .cara(2).numero_de_vertices = 5
                .cara(2).vertice(1).x = 0.0R
                .cara(2).vertice(1).y = -0.304800003767014R
                .cara(2).vertice(1).z = -0.184149995446205R
                .cara(2).vertice(2).x = -0.381000012159348R
                .cara(2).vertice(2).y = -0.304800003767014R
                .cara(2).vertice(2).z = -0.184149995446205R
                .cara(2).vertice(3).x = -0.381000012159348R
                .cara(2).vertice(3).y = -0.304800003767014R
                .cara(2).vertice(3).z = 0.040132001042366R
                .cara(2).vertice(4).x = -0.127000004053116R
                .cara(2).vertice(4).y = -0.304800003767014R
                .cara(2).vertice(4).z = 0.184149995446205R
                .cara(2).vertice(5).x = 0.0R
                .cara(2).vertice(5).y = -0.304800003767014R
                .cara(2).vertice(5).z = 0.184149995446205R
                ' Full face in the plane x = 0, spanning the whole y and z extent of the box.
                .cara(3).numero_de_vertices = 4
                .cara(3).vertice(1).x = 0.0R
                .cara(3).vertice(1).y = -0.304800003767014R
                .cara(3).vertice(1).z = 0.184149995446205R
                .cara(3).vertice(2).x = 0.0R
                .cara(3).vertice(2).y = 0.304800003767014R
                .cara(3).vertice(2).z = 0.184149995446205R
                .cara(3).vertice(3).x = 0.0R
                .cara(3).vertice(3).y = 0.304800003767014R
                .cara(3).vertice(3).z = -0.184149995446205R
                .cara(3).vertice(4).x = 0.0R
                .cara(3).vertice(4).y = -0.304800003767014R
                .cara(3).vertice(4).z = -0.184149995446205R
                ' Top face at z = 0.18415. It covers only x from -0.127 to 0, because the bevel
                ' takes over behind x = -0.127.
                .cara(4).numero_de_vertices = 4
                .cara(4).vertice(1).x = 0.0R
                .cara(4).vertice(1).y = 0.304800003767014R
                .cara(4).vertice(1).z = 0.184149995446205R
                .cara(4).vertice(2).x = 0.0R
                .cara(4).vertice(2).y = -0.304800003767014R
                .cara(4).vertice(2).z = 0.184149995446205R
                .cara(4).vertice(3).x = -0.127000004053116R
                .cara(4).vertice(3).y = -0.304800003767014R
                .cara(4).vertice(3).z = 0.184149995446205R
                .cara(4).vertice(4).x = -0.127000004053116R
                .cara(4).vertice(4).y = 0.304800003767014R
                .cara(4).vertice(4).z = 0.184149995446205R
                ' Mirror of face 2 in the plane y = +0.3048. It has the same five corners, listed
                ' in a different order around the outline.
                .cara(5).numero_de_vertices = 5
                .cara(5).vertice(1).x = -0.127000004053116R
                .cara(5).vertice(1).y = 0.304800003767014R
                .cara(5).vertice(1).z = 0.184149995446205R
                .cara(5).vertice(2).x = -0.381000012159348R
                .cara(5).vertice(2).y = 0.304800003767014R
                .cara(5).vertice(2).z = 0.040132001042366R
                .cara(5).vertice(3).x = -0.381000012159348R
                .cara(5).vertice(3).y = 0.304800003767014R
                .cara(5).vertice(3).z = -0.184149995446205R
                .cara(5).vertice(4).x = 0.0R
                .cara(5).vertice(4).y = 0.304800003767014R
                .cara(5).vertice(4).z = -0.184149995446205R
                .cara(5).vertice(5).x = 0.0R
                .cara(5).vertice(5).y = 0.304800003767014R
                .cara(5).vertice(5).z = 0.184149995446205R
                ' Slanted bevel face joining the top face to the x = -0.381 face. Across the bevel
                ' x changes by 0.254 (-0.381 to -0.127) and z changes by 0.144018 (0.040132 to
                ' 0.18415). Its edges match the cut corners of faces 2 and 5.
                .cara(6).numero_de_vertices = 4
                .cara(6).vertice(1).x = -0.381000012159348R
                .cara(6).vertice(1).y = 0.304800003767014R
                .cara(6).vertice(1).z = 0.040132001042366R
                .cara(6).vertice(2).x = -0.127000004053116R
                .cara(6).vertice(2).y = 0.304800003767014R
                .cara(6).vertice(2).z = 0.184149995446205R
                .cara(6).vertice(3).x = -0.127000004053116R
                .cara(6).vertice(3).y = -0.304800003767014R
                .cara(6).vertice(3).z = 0.184149995446205R
                .cara(6).vertice(4).x = -0.381000012159348R
                .cara(6).vertice(4).y = -0.304800003767014R
                .cara(6).vertice(4).z = 0.040132001042366R
                ' Face in the plane x = -0.381. It stops at z = 0.040132, where the bevel begins,
                ' instead of reaching the top at 0.18415.
                .cara(7).numero_de_vertices = 4
                .cara(7).vertice(1).x = -0.381000012159348R
                .cara(7).vertice(1).y = 0.304800003767014R
                .cara(7).vertice(1).z = 0.040132001042366R
                .cara(7).vertice(2).x = -0.381000012159348R
                .cara(7).vertice(2).y = -0.304800003767014R
                .cara(7).vertice(2).z = 0.040132001042366R
                .cara(7).vertice(3).x = -0.381000012159348R
                .cara(7).vertice(3).y = -0.304800003767014R
                .cara(7).vertice(3).z = -0.184149995446205R
                .cara(7).vertice(4).x = -0.381000012159348R
                .cara(7).vertice(4).y = 0.304800003767014R
                .cara(7).vertice(4).z = -0.184149995446205R
            End With


        End With
    End Sub
    ''' <summary>
    ''' Builds the SH96 entry with the same ratings and shape as XD96. The two routines differ only
    ''' in the resource text and the loader routine used.
    ''' </summary>
    Private Shared Sub sh96()
        numero_de_modelos_speaker += 1
        speakerModel(numero_de_modelos_speaker) = New Model("SH96")
        speakerModel(numero_de_modelos_speaker).numeroDeListaEnDirect = numero_de_modelos_speaker
        ' Max SPL is set to 142 here. SH95HO skips this call.
        speakerModel(numero_de_modelos_speaker).setMaxSpl(142)
        speakerModel(numero_de_modelos_speaker).setPesoKg(Constantes.factorLibrasKg * 215)
        speakerModel(numero_de_modelos_speaker).setPowerRating(1400)

        Dim lector As New IO.StringReader(My.Resources.sh96)
        ' SH96 is the only model in this group loaded with this loader; the other three call the
        ' VERSION2_SPL loader. Swapping the two changes how the resource text is parsed.
        lee_txt_y_cargalo_a_modelo_caja_numero(lector, numero_de_modelos_speaker)
        lector.Close()

        With speakerModel(numero_de_modelos_speaker)
            With .forma

                ' Nine faces make up the shape. Faces 1–4 are triangles meeting at one apex, and
                ' faces 5–9 are the rectangles of a box spanning x from -0.64 to about 0, y
                ' ±0.5725 and z ±0.3375.
                .numero_de_caras = 9

                ' The radiating point sits at x = -0.8084, on the y = 0, z = 0 axis. That is
                ' 0.1684 behind the box's back face at x = -0.64.
                .vertice_radiante.y = 0
                .vertice_radiante.x = -0.808399996757507R
                .vertice_radiante.z = 0

                ' Triangles 1–4 share the apex (-0.45, 0, 0). Their bases are the four edges of
                ' the front rectangle at x ≈ 0, so the front is a four-sided pyramid sunk 0.45
                ' into a box that is 0.64 deep. No flat face covers x ≈ 0.
                .cara(1).numero_de_vertices = 3
                ' The front corners use an x of about 1.2e-8 rather than 0.0. They lie in
                ' effectively the same plane as the pyramid bases and the front edges of faces 5,
                ' 6, 8 and 9.
                .cara(1).vertice(1).x = 0.0000000119209289661804
                .cara(1).vertice(1).y = -0.5725
                .cara(1).vertice(1).z = 0.3375

                .cara(1).vertice(2).x = -0.449999988079071R
                .cara(1).vertice(2).y = 0.0R
                .cara(1).vertice(2).z = 0.0R

                .cara(1).vertice(3).x = 0.0000000119209289661804
                .cara(1).vertice(3).y = 0.5725
                .cara(1).vertice(3).z = 0.3375

                ' Bottom triangle of the pyramid, on the y = -0.5725 edge of the front rectangle.
                ' Its base is the edge from z +0.3375 to -0.3375.
                .cara(2).numero_de_vertices = 3
                .cara(2).vertice(1).x = -0.449999988079071R
                .cara(2).vertice(1).y = 0.0R
                .cara(2).vertice(1).z = 0.0R

                .cara(2).vertice(2).x = 0.0000000119209289661804
                .cara(2).vertice(2).y = -0.5725
                .cara(2).vertice(2).z = 0.3375

                .cara(2).vertice(3).x = 0.0000000119209289661804
                .cara(2).vertice(3).y = -0.5725
                .cara(2).vertice(3).z = -0.3375

                ' Opposite triangle on the y = +0.5725 edge. Together with faces 1 and 4, it
                ' completes the four sides around the apex.
                .cara(3).numero_de_vertices = 3
                .cara(3).vertice(1).x = -0.449999988079071R
                .cara(3).vertice(1).y = 0.0R
                .cara(3).vertice(1).z = 0.0R

                .cara(3).vertice(2).x = 0.0000000119209289661804
                .cara(3).vertice(2).y = 0.5725
                .cara(3).vertice(2).z = -0.3375

                .cara(3).vertice(3).x = 0.0000000119209289661804
                .cara(3).vertice(3).y = 0.5725
                .cara(3).vertice(3).z = 0.3375

                .cara(4).numero_de_vertices = 3
                .cara(4).vertice(1).x = 0.0000000119209289661804
                .cara(4).vertice(1).y = 0.5725
                .cara(4).vertice(1).z = -0.3375

                .cara(4).vertice(2).x = -0.449999988079071R
                .cara(4).vertice(2).y = 0.0R
                .cara(4).vertice(2).z = 0.0R

                .cara(4).vertice(3).x = 0.0000000119209289661804
                .cara(4).vertice(3).y = -0.5725
                .cara(4).vertice(3).z = -0.3375

                ' Side wall in the plane y = -0.5725, running from the front at x ≈ 0 back to x =
                ' -0.64.
                .cara(5).numero_de_vertices = 4
                .cara(5).vertice(1).x = 0.0000000119209289661804
                .cara(5).vertice(1).y = -0.5725
                .cara(5).vertice(1).z = 0.3375

                .cara(5).vertice(2).x = -0.639999988079071R
                .cara(5).vertice(2).y = -0.5725
                .cara(5).vertice(2).z = 0.3375

                .cara(5).vertice(3).x = -0.639999988079071R
                .cara(5).vertice(3).y = -0.5725
                .cara(5).vertice(3).z = -0.3375

                .cara(5).vertice(4).x = 0.0000000119209289661804
                .cara(5).vertice(4).y = -0.5725
                .cara(5).vertice(4).z = -0.3375

                ' Top wall in the plane z = +0.3375, with the same x and y span as the box.
                .cara(6).numero_de_vertices = 4
                .cara(6).vertice(1).x = -0.639999988079071R
                .cara(6).vertice(1).y = -0.5725
                .cara(6).vertice(1).z = 0.3375

                .cara(6).vertice(2).x = 0.0000000119209289661804
                .cara(6).vertice(2).y = -0.5725
                .cara(6).vertice(2).z = 0.3375

                .cara(6).vertice(3).x = 0.0000000119209289661804
                .cara(6).vertice(3).y = 0.5725
                .cara(6).vertice(3).z = 0.3375

                .cara(6).vertice(4).x = -0.639999988079071R
                .cara(6).vertice(4).y = 0.5725
                .cara(6).vertice(4).z = 0.3375

                ' Back wall in the plane x = -0.64, the full ±0.5725 by ±0.3375 rectangle.
                .cara(7).numero_de_vertices = 4
                .cara(7).vertice(1).x = -0.639999988079071R
                .cara(7).vertice(1).y = 0.5725
                .cara(7).vertice(1).z = 0.3375

                .cara(7).vertice(2).x = -0.639999988079071R
                .cara(7).vertice(2).y = 0.5725
                .cara(7).vertice(2).z = -0.3375

                .cara(7).vertice(3).x = -0.639999988079071R
                .cara(7).vertice(3).y = -0.5725
                .cara(7).vertice(3).z = -0.3375

                .cara(7).vertice(4).x = -0.639999988079071R
                .cara(7).vertice(4).y = -0.5725
                .cara(7).vertice(4).z = 0.3375

                ' Side wall in the plane y = +0.5725, mirroring face 5.
                .cara(8).numero_de_vertices = 4
                .cara(8).vertice(1).x = -0.639999988079071R
                .cara(8).vertice(1).y = 0.5725
                .cara(8).vertice(1).z = -0.3375

                .cara(8).vertice(2).x = -0.639999988079071R
                .cara(8).vertice(2).y = 0.5725
                .cara(8).vertice(2).z = 0.3375

                .cara(8).vertice(3).x = 0.0000000119209289661804
                .cara(8).vertice(3).y = 0.5725
                .cara(8).vertice(3).z = 0.3375

                .cara(8).vertice(4).x = 0.0000000119209289661804
                .cara(8).vertice(4).y = 0.5725
                .cara(8).vertice(4).z = -0.3375

                ' Bottom wall in the plane z = -0.3375. Together with faces 5–8, it wraps the box
                ' behind the pyramid front.
                .cara(9).numero_de_vertices = 4
                .cara(9).vertice(1).x = -0.639999988079071R
                .cara(9).vertice(1).y = -0.5725
                .cara(9).vertice(1).z = -0.3375

                .cara(9).vertice(2).x = -0.639999988079071R
                .cara(9).vertice(2).y = 0.5725
                .cara(9).vertice(2).z = -0.3375

                .cara(9).vertice(3).x = 0.0000000119209289661804
                .cara(9).vertice(3).y = 0.5725
                .cara(9).vertice(3).z = -0.3375

                .cara(9).vertice(4).x = 0.0000000119209289661804
                .cara(9).vertice(4).y = -0.5725
                .cara(9).vertice(4).z = -0.3375

            End With


        End With

    End Sub
    ''' <summary>
    ''' Builds the XD96 entry. Its ratings, radiating point and nine faces match SH96 value for
    ''' value, but it reads the xd96 resource through the VERSION2_SPL loader. A change to one shape
    ''' has to be made in both routines to keep them alike.
    ''' </summary>
    Private Shared Sub xd96()
        numero_de_modelos_speaker += 1
        speakerModel(numero_de_modelos_speaker) = New Model("XD96")
        speakerModel(numero_de_modelos_speaker).numeroDeListaEnDirect = numero_de_modelos_speaker
        speakerModel(numero_de_modelos_speaker).setMaxSpl(142)
        speakerModel(numero_de_modelos_speaker).setPesoKg(Constantes.factorLibrasKg * 215)
        speakerModel(numero_de_modelos_speaker).setPowerRating(1400)


        Dim lector As New IO.StringReader(My.Resources.xd96)
        ' Same loader as SH95HO and TH115 MINI, unlike SH96 above.
        lee_txt_y_cargalo_a_modelo_caja_numeroVERSION2_SPL(lector, numero_de_modelos_speaker)
        lector.Close()

        With speakerModel(numero_de_modelos_speaker)
            With .forma

                ' Same nine-face layout as SH96: a pyramid sunk to x = -0.45 inside a box 0.64
                ' deep.
                .numero_de_caras = 9

                .vertice_radiante.y = 0
                ' The radiating point is 0.1684 behind the back face at x = -0.64, exactly as in
                ' SH96.
                .vertice_radiante.x = -0.808399996757507R
                .vertice_radiante.z = 0

                .cara(1).numero_de_vertices = 3
                .cara(1).vertice(1).x = 0.0000000119209289661804
                .cara(1).vertice(1).y = -0.5725
                .cara(1).vertice(1).z = 0.3375

                .cara(1).vertice(2).x = -0.449999988079071R
                .cara(1).vertice(2).y = 0.0R
                .cara(1).vertice(2).z = 0.0R

                .cara(1).vertice(3).x = 0.0000000119209289661804
                .cara(1).vertice(3).y = 0.5725
                .cara(1).vertice(3).z = 0.3375

                .cara(2).numero_de_vertices = 3
                .cara(2).vertice(1).x = -0.449999988079071R
                .cara(2).vertice(1).y = 0.0R
                .cara(2).vertice(1).z = 0.0R

                .cara(2).vertice(2).x = 0.0000000119209289661804
                .cara(2).vertice(2).y = -0.5725
                .cara(2).vertice(2).z = 0.3375

                .cara(2).vertice(3).x = 0.0000000119209289661804
                .cara(2).vertice(3).y = -0.5725
                .cara(2).vertice(3).z = -0.3375

                .cara(3).numero_de_vertices = 3
                .cara(3).vertice(1).x = -0.449999988079071R
                .cara(3).vertice(1).y = 0.0R
                .cara(3).vertice(1).z = 0.0R

                .cara(3).vertice(2).x = 0.0000000119209289661804
                .cara(3).vertice(2).y = 0.5725
                .cara(3).vertice(2).z = -0.3375

                .cara(3).vertice(3).x = 0.0000000119209289661804
                .cara(3).vertice(3).y = 0.5725
                .cara(3).vertice(3).z = 0.3375

                .cara(4).numero_de_vertices = 3
                .cara(4).vertice(1).x = 0.0000000119209289661804
                .cara(4).vertice(1).y = 0.5725
                .cara(4).vertice(1).z = -0.3375

                .cara(4).vertice(2).x = -0.449999988079071R
                .cara(4).vertice(2).y = 0.0R
                .cara(4).vertice(2).z = 0.0R

                .cara(4).vertice(3).x = 0.0000000119209289661804
                .cara(4).vertice(3).y = -0.5725
                .cara(4).vertice(3).z = -0.3375

                .cara(5).numero_de_vertices = 4
                .cara(5).vertice(1).x = 0.0000000119209289661804
                .cara(5).vertice(1).y = -0.5725
                .cara(5).vertice(1).z = 0.3375

                .cara(5).vertice(2).x = -0.639999988079071R
                .cara(5).vertice(2).y = -0.5725
                .cara(5).vertice(2).z = 0.3375

                .cara(5).vertice(3).x = -0.639999988079071R
                .cara(5).vertice(3).y = -0.5725
                .cara(5).vertice(3).z = -0.3375

                .cara(5).vertice(4).x = 0.0000000119209289661804
                .cara(5).vertice(4).y = -0.5725
                .cara(5).vertice(4).z = -0.3375

                .cara(6).numero_de_vertices = 4
                .cara(6).vertice(1).x = -0.639999988079071R
                .cara(6).vertice(1).y = -0.5725
                .cara(6).vertice(1).z = 0.3375

                .cara(6).vertice(2).x = 0.0000000119209289661804
                .cara(6).vertice(2).y = -0.5725
                .cara(6).vertice(2).z = 0.3375

                .cara(6).vertice(3).x = 0.0000000119209289661804
                .cara(6).vertice(3).y = 0.5725
                .cara(6).vertice(3).z = 0.3375

                .cara(6).vertice(4).x = -0.639999988079071R
                .cara(6).vertice(4).y = 0.5725
                .cara(6).vertice(4).z = 0.3375

                .cara(7).numero_de_vertices = 4
                .cara(7).vertice(1).x = -0.639999988079071R
                .cara(7).vertice(1).y = 0.5725
                .cara(7).vertice(1).z = 0.3375

                .cara(7).vertice(2).x = -0.639999988079071R
                .cara(7).vertice(2).y = 0.5725
                .cara(7).vertice(2).z = -0.3375

                .cara(7).vertice(3).x = -0.639999988079071R
                .cara(7).vertice(3).y = -0.5725
                .cara(7).vertice(3).z = -0.3375

                .cara(7).vertice(4).x = -0.639999988079071R
                .cara(7).vertice(4).y = -0.5725
                .cara(7).vertice(4).z = 0.3375

                .cara(8).numero_de_vertices = 4
                .cara(8).vertice(1).x = -0.639999988079071R
                .cara(8).vertice(1).y = 0.5725
                .cara(8).vertice(1).z = -0.3375

                .cara(8).vertice(2).x = -0.639999988079071R
                .cara(8).vertice(2).y = 0.5725
                .cara(8).vertice(2).z = 0.3375

                .cara(8).vertice(3).x = 0.0000000119209289661804
                .cara(8).vertice(3).y = 0.5725
                .cara(8).vertice(3).z = 0.3375

                .cara(8).vertice(4).x = 0.0000000119209289661804
                .cara(8).vertice(4).y = 0.5725
                .cara(8).vertice(4).z = -0.3375

                .cara(9).numero_de_vertices = 4
                .cara(9).vertice(1).x = -0.639999988079071R
                .cara(9).vertice(1).y = -0.5725
                .cara(9).vertice(1).z = -0.3375

                .cara(9).vertice(2).x = -0.639999988079071R
                .cara(9).vertice(2).y = 0.5725
                .cara(9).vertice(2).z = -0.3375

                .cara(9).vertice(3).x = 0.0000000119209289661804
                .cara(9).vertice(3).y = 0.5725
                .cara(9).vertice(3).z = -0.3375

                .cara(9).vertice(4).x = 0.0000000119209289661804
                .cara(9).vertice(4).y = -0.5725
                .cara(9).vertice(4).z = -0.3375

            End With


        End With

    End Sub
#End Region

#Region "TH115 MINI"
    ''' <summary>
    ''' Builds the TH115 MINI entry: a box spanning x 0–0.5207, y 0–0.3683 and z 0–0.6731. Part of
    ''' its x = 0 face is a frame around a recessed opening. The faces are written in this local
    ''' frame and then passed through two shape routines.
    ''' </summary>
    Private Shared Sub th115mini()
        numero_de_modelos_speaker += 1
        speakerModel(numero_de_modelos_speaker) = New Model("TH115 MINI")
        speakerModel(numero_de_modelos_speaker).numeroDeListaEnDirect = numero_de_modelos_speaker
        speakerModel(numero_de_modelos_speaker).setMaxSpl(142)
        ' The weight passed is 100 scaled by Constantes.factorLibrasKg.
        speakerModel(numero_de_modelos_speaker).setPesoKg(Constantes.factorLibrasKg * 100)
        speakerModel(numero_de_modelos_speaker).setPowerRating(1000)


        Dim lector As New IO.StringReader(My.Resources.THmini115)
        lee_txt_y_cargalo_a_modelo_caja_numeroVERSION2_SPL(lector, numero_de_modelos_speaker)
        lector.Close()
        ' The radiator type is set after the loader has run, so this value replaces anything the
        ' loader set for it.
        speakerModel(numero_de_modelos_speaker).setTipoRadiador(Model.TIPO_RADIADOR_SUBBAJO)

        With speakerModel(numero_de_modelos_speaker)
            With .forma

                ' Twelve faces. Faces 1–6 form the outer box, with the x = 0 side split at z =
                ' 0.397764. Faces 7–11 line a recess 0.0127 deep, and face 12 is the frame that
                ' surrounds the recess.
                .numero_de_caras = 12

                ' Faces 1–3 are the plain rectangles at z = 0, z = 0.6731 and x = 0.5207, each
                ' with four corners going around the edge.
                .cara(1).numero_de_vertices = 4
                .cara(1).vertice(1).x = 0.5207R
                .cara(1).vertice(1).y = 0.0R
                .cara(1).vertice(1).z = 0.0R

                .cara(1).vertice(2).x = 0.5207R
                .cara(1).vertice(2).y = 0.3683R
                .cara(1).vertice(2).z = 0.0R

                .cara(1).vertice(3).x = 0.0R
                .cara(1).vertice(3).y = 0.3683R
                .cara(1).vertice(3).z = 0.0R

                .cara(1).vertice(4).x = 0.0R
                .cara(1).vertice(4).y = 0.0R
                .cara(1).vertice(4).z = 0.0R

                .cara(2).numero_de_vertices = 4
                .cara(2).vertice(1).x = 0.5207R
                .cara(2).vertice(1).y = 0.3683R
                .cara(2).vertice(1).z = 0.6731R

                .cara(2).vertice(2).x = 0.5207R
                .cara(2).vertice(2).y = 0.0R
                .cara(2).vertice(2).z = 0.6731R

                .cara(2).vertice(3).x = 0.0R
                .cara(2).vertice(3).y = 0.0R
                .cara(2).vertice(3).z = 0.6731R

                .cara(2).vertice(4).x = 0.0R
                .cara(2).vertice(4).y = 0.3683R
                .cara(2).vertice(4).z = 0.6731R

                .cara(3).numero_de_vertices = 4
                .cara(3).vertice(1).x = 0.5207R
                .cara(3).vertice(1).y = 0.3683R
                .cara(3).vertice(1).z = 0.0R

                .cara(3).vertice(2).x = 0.5207R
                .cara(3).vertice(2).y = 0.0R
                .cara(3).vertice(2).z = 0.0R

                .cara(3).vertice(3).x = 0.5207R
                .cara(3).vertice(3).y = 0.0R
                .cara(3).vertice(3).z = 0.6731R

                .cara(3).vertice(4).x = 0.5207R
                .cara(3).vertice(4).y = 0.3683R
                .cara(3).vertice(4).z = 0.6731R

                ' Side face at y = 0.3683. Its fifth vertex, (0, 0.3683, 0.397764), lies on the
                ' straight x = 0 edge. It adds no corner but splits that edge where faces 5 and 12
                ' meet, so neighbouring faces share the vertex.
                .cara(4).numero_de_vertices = 5
                .cara(4).vertice(1).x = 0.0R
                .cara(4).vertice(1).y = 0.3683R
                .cara(4).vertice(1).z = 0.0R

                .cara(4).vertice(2).x = 0.5207R
                .cara(4).vertice(2).y = 0.3683R
                .cara(4).vertice(2).z = 0.0R

                .cara(4).vertice(3).x = 0.5207R
                .cara(4).vertice(3).y = 0.3683R
                .cara(4).vertice(3).z = 0.6731R

                .cara(4).vertice(4).x = 0.0R
                .cara(4).vertice(4).y = 0.3683R
                .cara(4).vertice(4).z = 0.6731R

                .cara(4).vertice(5).x = 0.0R
                .cara(4).vertice(5).y = 0.3683R
                .cara(4).vertice(5).z = 0.397764R

                ' Upper part of the x = 0 face, from z = 0.397764 to 0.6731. It has no opening;
                ' the lower part is face 12.
                .cara(5).numero_de_vertices = 4
                .cara(5).vertice(1).x = 0.0R
                .cara(5).vertice(1).y = 0.0R
                .cara(5).vertice(1).z = 0.6731R

                .cara(5).vertice(2).x = 0.0R
                .cara(5).vertice(2).y = 0.0R
                .cara(5).vertice(2).z = 0.397764R

                .cara(5).vertice(3).x = 0.0R
                .cara(5).vertice(3).y = 0.3683R
                .cara(5).vertice(3).z = 0.397764R

                .cara(5).vertice(4).x = 0.0R
                .cara(5).vertice(4).y = 0.3683R
                .cara(5).vertice(4).z = 0.6731R

                ' Side face at y = 0, split at z = 0.397764 the same way as face 4.
                .cara(6).numero_de_vertices = 5
                .cara(6).vertice(1).x = 0.5207R
                .cara(6).vertice(1).y = 0.0R
                .cara(6).vertice(1).z = 0.0R

                .cara(6).vertice(2).x = 0.0R
                .cara(6).vertice(2).y = 0.0R
                .cara(6).vertice(2).z = 0.0R

                .cara(6).vertice(3).x = 0.0R
                .cara(6).vertice(3).y = 0.0R
                .cara(6).vertice(3).z = 0.397764R

                .cara(6).vertice(4).x = 0.0R
                .cara(6).vertice(4).y = 0.0R
                .cara(6).vertice(4).z = 0.6731R

                .cara(6).vertice(5).x = 0.5207R
                .cara(6).vertice(5).y = 0.0R
                .cara(6).vertice(5).z = 0.6731R

                ' Back of the recess, set in at x = 0.0127. The inset is 0.0126774 from each side
                ' of the lower x = 0 panel: y runs 0.0126774 to 0.3683 − 0.0126774 = 0.3556226,
                ' and z runs 0.0126774 to 0.397764 − 0.0126774 = 0.3850866.
                .cara(7).numero_de_vertices = 4
                .cara(7).vertice(1).x = 0.0127R
                .cara(7).vertice(1).y = 0.0126774039039869R
                .cara(7).vertice(1).z = 0.385086596096013R

                .cara(7).vertice(2).x = 0.0127R
                .cara(7).vertice(2).y = 0.0126774039039869R
                .cara(7).vertice(2).z = 0.0126774039039869R

                .cara(7).vertice(3).x = 0.0127R
                .cara(7).vertice(3).y = 0.355622596096013R
                .cara(7).vertice(3).z = 0.0126774039039869R

                .cara(7).vertice(4).x = 0.0127R
                .cara(7).vertice(4).y = 0.355622596096013R
                .cara(7).vertice(4).z = 0.385086596096013R

                ' Faces 8–11 are the four walls of the recess. Each runs from x = 0 to x = 0.0127
                ' along one edge of the inner rectangle. Face 8 is at y = 0.0126774, face 9 at z =
                ' 0.0126774, face 10 at y = 0.3556226 and face 11 at z = 0.3850866.
                .cara(8).numero_de_vertices = 4
                .cara(8).vertice(1).x = 0.0R
                .cara(8).vertice(1).y = 0.0126774039039869R
                .cara(8).vertice(1).z = 0.385086596096013R

                .cara(8).vertice(2).x = 0.0R
                .cara(8).vertice(2).y = 0.0126774039039869R
                .cara(8).vertice(2).z = 0.0126774039039869R

                .cara(8).vertice(3).x = 0.0127R
                .cara(8).vertice(3).y = 0.0126774039039869R
                .cara(8).vertice(3).z = 0.0126774039039869R

                .cara(8).vertice(4).x = 0.0127R
                .cara(8).vertice(4).y = 0.0126774039039869R
                .cara(8).vertice(4).z = 0.385086596096013R

                .cara(9).numero_de_vertices = 4
                .cara(9).vertice(1).x = 0.0R
                .cara(9).vertice(1).y = 0.0126774039039869R
                .cara(9).vertice(1).z = 0.0126774039039869R

                .cara(9).vertice(2).x = 0.0R
                .cara(9).vertice(2).y = 0.355622596096013R
                .cara(9).vertice(2).z = 0.0126774039039869R

                .cara(9).vertice(3).x = 0.0127R
                .cara(9).vertice(3).y = 0.355622596096013R
                .cara(9).vertice(3).z = 0.0126774039039869R

                .cara(9).vertice(4).x = 0.0127R
                .cara(9).vertice(4).y = 0.0126774039039869R
                .cara(9).vertice(4).z = 0.0126774039039869R

                .cara(10).numero_de_vertices = 4
                .cara(10).vertice(1).x = 0.0R
                .cara(10).vertice(1).y = 0.355622596096013R
                .cara(10).vertice(1).z = 0.0126774039039869R

                .cara(10).vertice(2).x = 0.0R
                .cara(10).vertice(2).y = 0.355622596096013R
                .cara(10).vertice(2).z = 0.385086596096013R

                .cara(10).vertice(3).x = 0.0127R
                .cara(10).vertice(3).y = 0.355622596096013R
                .cara(10).vertice(3).z = 0.385086596096013R

                .cara(10).vertice(4).x = 0.0127R
                .cara(10).vertice(4).y = 0.355622596096013R
                .cara(10).vertice(4).z = 0.0126774039039869R

                .cara(11).numero_de_vertices = 4
                .cara(11).vertice(1).x = 0.0R
                .cara(11).vertice(1).y = 0.355622596096013R
                .cara(11).vertice(1).z = 0.385086596096013R

                .cara(11).vertice(2).x = 0.0R
                .cara(11).vertice(2).y = 0.0126774039039869R
                .cara(11).vertice(2).z = 0.385086596096013R

                .cara(11).vertice(3).x = 0.0127R
                .cara(11).vertice(3).y = 0.0126774039039869R
                .cara(11).vertice(3).z = 0.385086596096013R

                .cara(11).vertice(4).x = 0.0127R
                .cara(11).vertice(4).y = 0.355622596096013R
                .cara(11).vertice(4).z = 0.385086596096013R

                ' Frame face at x = 0 with eight vertices. Vertices 1–4 trace the outer rectangle
                ' (y 0–0.3683, z 0–0.397764). Vertices 5–8 then trace the inner opening whose
                ' edges meet faces 8–11, so the polygon encloses a hole. Changing the inset means
                ' editing these four vertices together with faces 7–11.
                .cara(12).numero_de_vertices = 8
                .cara(12).vertice(1).x = 0.0R
                .cara(12).vertice(1).y = 0.3683R
                .cara(12).vertice(1).z = 0.0R

                .cara(12).vertice(2).x = 0.0R
                .cara(12).vertice(2).y = 0.3683R
                .cara(12).vertice(2).z = 0.397764R

                .cara(12).vertice(3).x = 0.0R
                .cara(12).vertice(3).y = 0.0R
                .cara(12).vertice(3).z = 0.397764R

                .cara(12).vertice(4).x = 0.0R
                .cara(12).vertice(4).y = 0.0R
                .cara(12).vertice(4).z = 0.0R

                .cara(12).vertice(5).x = 0.0R
                .cara(12).vertice(5).y = 0.0126774039039869R
                .cara(12).vertice(5).z = 0.0126774039039869R

                .cara(12).vertice(6).x = 0.0R
                .cara(12).vertice(6).y = 0.0126774039039869R
                .cara(12).vertice(6).z = 0.385086596096013R

                .cara(12).vertice(7).x = 0.0R
                .cara(12).vertice(7).y = 0.355622596096013R
                .cara(12).vertice(7).z = 0.385086596096013R

                .cara(12).vertice(8).x = 0.0R
                .cara(12).vertice(8).y = 0.355622596096013R
                .cara(12).vertice(8).z = 0.0126774039039869R

                ' Both calls come after all twelve faces have been written, so they act on the
                ' complete shape as built in the local frame above, not on part of it.
                .invertirCajaEnX()
                .centrar_caja_en_Y()

            End With


        End With
    End Sub
#End Region


End Class
