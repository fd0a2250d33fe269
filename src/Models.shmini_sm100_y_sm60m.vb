' Registers three loudspeaker entries in the shared speakerModel table. Each entry comes from its
' own private routine, which appends a new Model, sets its ratings, fills it from a text resource
' and then describes its cabinet as flat polygons. Every routine runs the same steps in order:
' raise the shared counter numero_de_modelos_speaker, create the Model at that index and set
' numeroDeListaEnDirect to the same index. It then applies SPL, weight and power, runs a loader
' over a StringReader wrapping the embedded resource, closes the reader, and finally writes forma.
' The loader receives the index rather than the Model, so the entry must already exist in
' speakerModel when it runs. Geometry is numero_de_caras faces, each with numero_de_vertices
' corners carrying x, y and z, with one face lying at x close to 0 and the body extending toward
' negative x.
Partial Public Class Models

    ''' <summary>
    ''' Adds the SH MINI entry. Its shape is a box 0.254 across in y and z and 0.27178 deep toward
    ''' negative x, with one rear edge cut off along a slant, described by seven faces.
    ''' </summary>
    Private Shared Sub shmini()

        ' The counter is raised before it is used, so it names the slot this routine fills.
        ' Calling a routine a second time adds another entry in the next slot rather than
        ' replacing the first.
        numero_de_modelos_speaker += 1

        speakerModel(numero_de_modelos_speaker) = New Model("SH MINI")

        With speakerModel(numero_de_modelos_speaker)

            ' Stores the table index on the Model; it is the same value passed to the loader
            ' below, so the two always agree.
            .numeroDeListaEnDirect = numero_de_modelos_speaker
            .setMaxSpl(129)

            ' Weight is Constantes.factorLibrasKg times 23; the other two routines use the same
            ' pattern with 45, so only the multiplier changes between models.
            .setPesoKg(Constantes.factorLibrasKg * 23)
            .setPowerRating(200)
            ' The resource text is wrapped in a StringReader so the loader can consume it through
            ' a reader; the reader is closed after the loader returns.
            Dim myStringReader As New IO.StringReader(My.Resources.shmini)

            ' Fills the entry at this index from the resource text. SM60M calls a different
            ' loader, so a model's resource text has to suit whichever loader its routine calls.
            lee_txt_y_cargalo_a_modelo_caja_numero(myStringReader, numero_de_modelos_speaker)
            'ESTE MODELO SE DIBUJO EN PROFE 2, Y LUEGO SE LE CAMBIO
            'LA MAGNTIUD DE SPL A 129
            myStringReader.Close()
        End With

        ' Geometry is written after loading has finished and the reader is closed, into the same
        ' table entry.
        With speakerModel(numero_de_modelos_speaker)
            With .forma
                ' Seven faces: the slanted cut replaces one rear edge, so the two faces at y =
                ' ±0.127 are pentagons and the rest are quadrilaterals.
                .numero_de_caras = 7


                ' First pentagon, in the plane y = -0.127. In (x, z) it runs (0,-0.127),
                ' (-0.27178,-0.127), (-0.27178,0), (-0.13589,0.127), (0,0.127), so the corner at
                ' (-0.27178, 0.127) is cut away.
                .cara(1).numero_de_vertices = 5


                .cara(1).vertice(1).x = 0
                .cara(1).vertice(1).y = -0.127000004053116
                .cara(1).vertice(1).z = -0.127000004053116
                .cara(1).vertice(2).x = -0.271780014038086
                .cara(1).vertice(2).y = -0.127000004053116
                .cara(1).vertice(2).z = -0.127000004053116
                .cara(1).vertice(3).x = -0.271780014038086
                .cara(1).vertice(3).y = -0.127000004053116
                .cara(1).vertice(3).z = 0
                ' -0.13589 is half of -0.27178, so the cut starts midway along the depth on the z
                ' = 0.127 side and ends at z = 0 on the rear face.
                .cara(1).vertice(4).x = -0.135890007019043
                .cara(1).vertice(4).y = -0.127000004053116
                .cara(1).vertice(4).z = 0.127000004053116
                .cara(1).vertice(5).x = 0
                .cara(1).vertice(5).y = -0.127000004053116
                .cara(1).vertice(5).z = 0.127000004053116

                ' Full side at z = -0.127, spanning the whole depth from x = 0 to -0.27178 and y
                ' from -0.127 to 0.127.
                .cara(2).numero_de_vertices = 4

                .cara(2).vertice(1).x = -0.271780014038086
                .cara(2).vertice(1).y = -0.127000004053116
                .cara(2).vertice(1).z = -0.127000004053116
                .cara(2).vertice(2).x = 0
                .cara(2).vertice(2).y = -0.127000004053116
                .cara(2).vertice(2).z = -0.127000004053116
                .cara(2).vertice(3).x = 0
                .cara(2).vertice(3).y = 0.127000004053116
                .cara(2).vertice(3).z = -0.127000004053116
                .cara(2).vertice(4).x = -0.271780014038086
                .cara(2).vertice(4).y = 0.127000004053116
                .cara(2).vertice(4).z = -0.127000004053116

                ' Face in the plane x = 0, the full 0.254 by 0.254 square.
                .cara(3).numero_de_vertices = 4

                .cara(3).vertice(1).x = 0
                .cara(3).vertice(1).y = -0.127000004053116
                .cara(3).vertice(1).z = 0.127000004053116
                .cara(3).vertice(2).x = 0
                .cara(3).vertice(2).y = 0.127000004053116
                .cara(3).vertice(2).z = 0.127000004053116
                .cara(3).vertice(3).x = 0
                .cara(3).vertice(3).y = 0.127000004053116
                .cara(3).vertice(3).z = -0.127000004053116
                .cara(3).vertice(4).x = 0
                .cara(3).vertice(4).y = -0.127000004053116
                .cara(3).vertice(4).z = -0.127000004053116

                ' Side at z = 0.127. It is only half as deep as the opposite side because it stops
                ' where the slanted cut begins, at x = -0.13589.
                .cara(4).numero_de_vertices = 4

                .cara(4).vertice(1).x = 0
                .cara(4).vertice(1).y = 0.127000004053116
                .cara(4).vertice(1).z = 0.127000004053116
                .cara(4).vertice(2).x = 0
                .cara(4).vertice(2).y = -0.127000004053116
                .cara(4).vertice(2).z = 0.127000004053116
                .cara(4).vertice(3).x = -0.135890007019043
                .cara(4).vertice(3).y = -0.127000004053116
                .cara(4).vertice(3).z = 0.127000004053116
                .cara(4).vertice(4).x = -0.135890007019043
                .cara(4).vertice(4).y = 0.127000004053116
                .cara(4).vertice(4).z = 0.127000004053116

                ' Copy of face 1 in the plane y = 0.127, with the same cut corner; faces 1 and 5
                ' bound the solid in y.
                .cara(5).numero_de_vertices = 5

                .cara(5).vertice(1).x = -0.135890007019043
                .cara(5).vertice(1).y = 0.127000004053116
                .cara(5).vertice(1).z = 0.127000004053116
                .cara(5).vertice(2).x = -0.271780014038086
                .cara(5).vertice(2).y = 0.127000004053116
                .cara(5).vertice(2).z = 0
                .cara(5).vertice(3).x = -0.271780014038086
                .cara(5).vertice(3).y = 0.127000004053116
                .cara(5).vertice(3).z = -0.127000004053116
                .cara(5).vertice(4).x = 0
                .cara(5).vertice(4).y = 0.127000004053116
                .cara(5).vertice(4).z = -0.127000004053116
                .cara(5).vertice(5).x = 0
                .cara(5).vertice(5).y = 0.127000004053116
                .cara(5).vertice(5).z = 0.127000004053116

                ' Slanted face joining the cut corners of faces 1 and 5. It runs from (x -0.27178,
                ' z 0) to (x -0.13589, z 0.127) across the full height in y.
                .cara(6).numero_de_vertices = 4

                .cara(6).vertice(1).x = -0.271780014038086
                .cara(6).vertice(1).y = 0.127000004053116
                .cara(6).vertice(1).z = 0
                .cara(6).vertice(2).x = -0.135890007019043
                .cara(6).vertice(2).y = 0.127000004053116
                .cara(6).vertice(2).z = 0.127000004053116
                .cara(6).vertice(3).x = -0.135890007019043
                .cara(6).vertice(3).y = -0.127000004053116
                .cara(6).vertice(3).z = 0.127000004053116
                .cara(6).vertice(4).x = -0.271780014038086
                .cara(6).vertice(4).y = -0.127000004053116
                .cara(6).vertice(4).z = 0

                ' Rear face at x = -0.27178, covering z from -0.127 to 0 only. The other half of
                ' the rear is taken by the slanted face.
                .cara(7).numero_de_vertices = 4

                .cara(7).vertice(1).x = -0.271780014038086
                .cara(7).vertice(1).y = -0.127000004053116
                .cara(7).vertice(1).z = 0
                .cara(7).vertice(2).x = -0.271780014038086
                .cara(7).vertice(2).y = -0.127000004053116
                .cara(7).vertice(2).z = -0.127000004053116
                .cara(7).vertice(3).x = -0.271780014038086
                .cara(7).vertice(3).y = 0.127000004053116
                .cara(7).vertice(3).z = -0.127000004053116
                .cara(7).vertice(4).x = -0.271780014038086
                .cara(7).vertice(4).y = 0.127000004053116
                .cara(7).vertice(4).z = 0
            End With
        End With
    End Sub

    ''' <summary>
    ''' Adds the SM100 entry: a rectangular box plus a separate 16-sided flat polygon just in front
    ''' of it.
    ''' </summary>
    Private Shared Sub sm100()

        ' Same append pattern as SH MINI; the slot SM100 lands in depends on how many entries were
        ' added before this routine ran.
        numero_de_modelos_speaker += 1

        speakerModel(numero_de_modelos_speaker) = New Model("SM100")

        With speakerModel(numero_de_modelos_speaker)

            .numeroDeListaEnDirect = numero_de_modelos_speaker
            .setMaxSpl(130)
            ' Same multiplier as SM60M, so these two entries get the same weight.
            .setPesoKg(Constantes.factorLibrasKg * 45)
            .setPowerRating(300)
            ' Uses the same loader as SH MINI, so the sm100 resource is read the same way.
            Dim myStringReader As New IO.StringReader(My.Resources.sm100)
            lee_txt_y_cargalo_a_modelo_caja_numero(myStringReader, numero_de_modelos_speaker)

            myStringReader.Close()
        End With

        With speakerModel(numero_de_modelos_speaker)
            With .forma
                ' Face 1 is the 16-sided polygon standing in front of the box, and faces 2 to 7
                ' are the six sides of the box itself.
                .numero_de_caras = 7


                ' The 16 corners lie on a circle of radius about 0.2436 in the plane x = 0.01,
                ' spaced every 22.5 degrees. For example, (0.09322, 0.2251) gives sqrt(0.00869 +
                ' 0.05067) ≈ 0.2436, and (0.1723, 0.1723) gives 0.1723 × √2 ≈ 0.2437.
                .cara(1).numero_de_vertices = 16


                ' The disk sits 0.01 ahead of the box front at x ≈ 0. Its radius 0.2436 is below
                ' the box half-width 0.265, so seen along x it lies inside the front square
                ' without reaching its edges.
                .cara(1).vertice(1).x = 0.0100000017881393
                .cara(1).vertice(1).y = 0.09322
                .cara(1).vertice(1).z = 0.2251
                .cara(1).vertice(2).x = 0.0100000017881393
                .cara(1).vertice(2).y = 0.1723
                .cara(1).vertice(2).z = 0.1723
                .cara(1).vertice(3).x = 0.0100000017881393
                .cara(1).vertice(3).y = 0.2251
                .cara(1).vertice(3).z = 0.09322
                .cara(1).vertice(4).x = 0.0100000017881393
                .cara(1).vertice(4).y = 0.2436
                .cara(1).vertice(4).z = 0
                .cara(1).vertice(5).x = 0.0100000017881393
                .cara(1).vertice(5).y = 0.2251
                .cara(1).vertice(5).z = -0.09322
                .cara(1).vertice(6).x = 0.0100000017881393
                .cara(1).vertice(6).y = 0.1723
                .cara(1).vertice(6).z = -0.1723
                .cara(1).vertice(7).x = 0.0100000017881393
                .cara(1).vertice(7).y = 0.09322
                .cara(1).vertice(7).z = -0.2251
                .cara(1).vertice(8).x = 0.0100000017881393
                .cara(1).vertice(8).y = 0
                .cara(1).vertice(8).z = -0.2436
                .cara(1).vertice(9).x = 0.0100000017881393
                .cara(1).vertice(9).y = -0.09322
                .cara(1).vertice(9).z = -0.2251
                .cara(1).vertice(10).x = 0.0100000017881393
                .cara(1).vertice(10).y = -0.1723
                .cara(1).vertice(10).z = -0.1723
                .cara(1).vertice(11).x = 0.0100000017881393
                .cara(1).vertice(11).y = -0.2251
                .cara(1).vertice(11).z = -0.09322
                .cara(1).vertice(12).x = 0.0100000017881393
                .cara(1).vertice(12).y = -0.2436
                .cara(1).vertice(12).z = 0
                .cara(1).vertice(13).x = 0.0100000017881393
                .cara(1).vertice(13).y = -0.2251
                .cara(1).vertice(13).z = 0.09322
                .cara(1).vertice(14).x = 0.0100000017881393
                .cara(1).vertice(14).y = -0.1723
                .cara(1).vertice(14).z = 0.1723
                .cara(1).vertice(15).x = 0.0100000017881393
                .cara(1).vertice(15).y = -0.09322
                .cara(1).vertice(15).z = 0.2251
                .cara(1).vertice(16).x = 0.0100000017881393
                .cara(1).vertice(16).y = 0
                .cara(1).vertice(16).z = 0.2436

                .cara(2).numero_de_vertices = 4

                ' Rear face at x = -0.23; with the front near x = 0, the box is 0.23 deep and 0.53
                ' square in y and z.
                .cara(2).vertice(1).x = -0.229999998211861
                .cara(2).vertice(1).y = 0.265
                .cara(2).vertice(1).z = -0.265
                .cara(2).vertice(2).x = -0.229999998211861
                .cara(2).vertice(2).y = 0.265
                .cara(2).vertice(2).z = 0.265
                .cara(2).vertice(3).x = -0.229999998211861
                .cara(2).vertice(3).y = -0.265
                .cara(2).vertice(3).z = 0.265
                .cara(2).vertice(4).x = -0.229999998211861
                .cara(2).vertice(4).y = -0.265
                .cara(2).vertice(4).z = -0.265

                ' Bottom face at y = -0.265, spanning the full depth.
                .cara(3).numero_de_vertices = 4

                ' These x values are of order 1E-9, so the corners lie in the front plane for
                ' practical purposes. Two slightly different tiny values appear, differing only
                ' beyond the ninth decimal.
                .cara(3).vertice(1).x = (1.78813934492705E-09)
                .cara(3).vertice(1).y = -0.265
                .cara(3).vertice(1).z = 0.265
                .cara(3).vertice(2).x = (1.78813934788025E-09)
                .cara(3).vertice(2).y = -0.265
                .cara(3).vertice(2).z = -0.265
                .cara(3).vertice(3).x = -0.229999998211861
                .cara(3).vertice(3).y = -0.265
                .cara(3).vertice(3).z = -0.265
                .cara(3).vertice(4).x = -0.229999998211861
                .cara(3).vertice(4).y = -0.265
                .cara(3).vertice(4).z = 0.265

                ' Side face at z = 0.265.
                .cara(4).numero_de_vertices = 4

                .cara(4).vertice(1).x = (1.78813934788025E-09)
                .cara(4).vertice(1).y = 0.265
                .cara(4).vertice(1).z = 0.265
                .cara(4).vertice(2).x = (1.78813934492705E-09)
                .cara(4).vertice(2).y = -0.265
                .cara(4).vertice(2).z = 0.265
                .cara(4).vertice(3).x = -0.229999998211861
                .cara(4).vertice(3).y = -0.265
                .cara(4).vertice(3).z = 0.265
                .cara(4).vertice(4).x = -0.229999998211861
                .cara(4).vertice(4).y = 0.265
                .cara(4).vertice(4).z = 0.265

                ' Top face at y = 0.265.
                .cara(5).numero_de_vertices = 4

                .cara(5).vertice(1).x = (1.78813934788025E-09)
                .cara(5).vertice(1).y = 0.265
                .cara(5).vertice(1).z = -0.265
                .cara(5).vertice(2).x = (1.78813934788025E-09)
                .cara(5).vertice(2).y = 0.265
                .cara(5).vertice(2).z = 0.265
                .cara(5).vertice(3).x = -0.229999998211861
                .cara(5).vertice(3).y = 0.265
                .cara(5).vertice(3).z = 0.265
                .cara(5).vertice(4).x = -0.229999998211861
                .cara(5).vertice(4).y = 0.265
                .cara(5).vertice(4).z = -0.265

                ' Side face at z = -0.265.
                .cara(6).numero_de_vertices = 4

                .cara(6).vertice(1).x = (1.78813934788025E-09)
                .cara(6).vertice(1).y = -0.265
                .cara(6).vertice(1).z = -0.265
                .cara(6).vertice(2).x = (1.78813934788025E-09)
                .cara(6).vertice(2).y = 0.265
                .cara(6).vertice(2).z = -0.265
                .cara(6).vertice(3).x = -0.229999998211861
                .cara(6).vertice(3).y = 0.265
                .cara(6).vertice(3).z = -0.265
                .cara(6).vertice(4).x = -0.229999998211861
                .cara(6).vertice(4).y = -0.265
                .cara(6).vertice(4).z = -0.265

                ' Front face at x ≈ 0, the square the 16-sided polygon stands in front of.
                .cara(7).numero_de_vertices = 4

                .cara(7).vertice(1).x = (1.78813934788025E-09)
                .cara(7).vertice(1).y = 0.265
                .cara(7).vertice(1).z = -0.265
                .cara(7).vertice(2).x = (1.78813934788025E-09)
                .cara(7).vertice(2).y = -0.265
                .cara(7).vertice(2).z = -0.265
                .cara(7).vertice(3).x = (1.78813934492705E-09)
                .cara(7).vertice(3).y = -0.265
                .cara(7).vertice(3).z = 0.265
                .cara(7).vertice(4).x = (1.78813934788025E-09)
                .cara(7).vertice(4).y = 0.265
                .cara(7).vertice(4).z = 0.265
            End With
        End With
    End Sub

    ''' <summary>
    ''' Adds the SM60M entry. The cabinet keeps a full 0.53 square for its first 0.05 of depth;
    ''' after that, top and bottom taper inward to a narrower rear face at x = -0.39. This routine
    ''' also sets forma.vertice_radiante.
    ''' </summary>
    Private Shared Sub sm60m()

        numero_de_modelos_speaker += 1

        speakerModel(numero_de_modelos_speaker) = New Model("SM60M")

        With speakerModel(numero_de_modelos_speaker)


            .numeroDeListaEnDirect = numero_de_modelos_speaker
            .setMaxSpl(137)
            ' Same weight multiplier as SM100.
            .setPesoKg(Constantes.factorLibrasKg * 45)
            .setPowerRating(250)
            Dim myStringReader As New IO.StringReader(My.Resources.sm60m)
            ' Unlike the other two routines, this one calls the VERSION2_SPL loader, so the sm60m
            ' resource is read by that loader instead.
            lee_txt_y_cargalo_a_modelo_caja_numeroVERSION2_SPL(myStringReader, numero_de_modelos_speaker)

            myStringReader.Close()
        End With

        With speakerModel(numero_de_modelos_speaker)
            With .forma
                ' Of the three routines, only this one sets vertice_radiante. It lies on the axis
                ' (y = 0, z = 0) at x = -0.52, which is 0.13 behind the rear face at x = -0.39.
                .vertice_radiante.y = 0
                ' Extending the upper tapered wall from (x -0.05, y 0.265) to (x -0.39, y 0.075)
                ' gives a slope of 0.19 / 0.34 ≈ 0.559. It reaches y = 0 at x ≈ -0.05 - 0.265 /
                ' 0.559 ≈ -0.524. The lower wall is symmetric, so both extended walls meet close
                ' to this x = -0.52.
                .vertice_radiante.x = -0.519999993443489
                .vertice_radiante.z = (0)

                ' Ten faces: front, rear, two tapered walls, short top and bottom strips along the
                ' straight front section, and four polygons covering the two sides at z = ±0.265.
                .numero_de_caras = 10


                ' Side polygon at z = 0.265, tracing the outline in (x, y). It runs up the front
                ' edge from y -0.265 to 0.265, along the upper taper, through a small step at
                ' (-0.3893, 0.07378) and (-0.39, 0.0742), then down the rear to y = -0.075.
                .cara(1).numero_de_vertices = 7
                .cara(1).vertice(1).x = -0.0499999934434891
                .cara(1).vertice(1).y = -0.265
                .cara(1).vertice(1).z = 0.265
                .cara(1).vertice(2).x = (6.55651091752141E-09)
                .cara(1).vertice(2).y = -0.265
                .cara(1).vertice(2).z = 0.265
                .cara(1).vertice(3).x = (6.55651091752141E-09)
                .cara(1).vertice(3).y = 0.265
                .cara(1).vertice(3).z = 0.265
                .cara(1).vertice(4).x = -0.0499999934434891
                .cara(1).vertice(4).y = 0.265
                .cara(1).vertice(4).z = 0.265
                ' These two corners sit just below the line of the upper taper, which passes y ≈
                ' 0.0753 at x = -0.3893. Face 7 covers the sliver between them and the taper.
                .cara(1).vertice(5).x = -0.389299993443489
                .cara(1).vertice(5).y = 0.07378
                .cara(1).vertice(5).z = 0.265
                .cara(1).vertice(6).x = -0.389999993443489
                .cara(1).vertice(6).y = 0.0742
                .cara(1).vertice(6).z = 0.265
                .cara(1).vertice(7).x = -0.389999993443489
                .cara(1).vertice(7).y = -0.075
                .cara(1).vertice(7).z = 0.265

                ' Bottom strip at y = -0.265, covering only the straight front section from x ≈ 0
                ' to -0.05.
                .cara(2).numero_de_vertices = 4
                .cara(2).vertice(1).x = (6.55651091752141E-09)
                .cara(2).vertice(1).y = -0.265
                .cara(2).vertice(1).z = 0.265
                .cara(2).vertice(2).x = -0.0499999934434891
                .cara(2).vertice(2).y = -0.265
                .cara(2).vertice(2).z = 0.265
                .cara(2).vertice(3).x = -0.0499999934434891
                .cara(2).vertice(3).y = -0.265
                .cara(2).vertice(3).z = -0.265
                .cara(2).vertice(4).x = (6.55651091752141E-09)
                .cara(2).vertice(4).y = -0.265
                .cara(2).vertice(4).z = -0.265

                ' Lower tapered wall, from (x -0.05, y -0.265) to (x -0.39, y -0.075), across the
                ' full z range.
                .cara(3).numero_de_vertices = 4
                .cara(3).vertice(1).x = -0.389999993443489
                .cara(3).vertice(1).y = -0.075
                .cara(3).vertice(1).z = -0.265
                .cara(3).vertice(2).x = -0.0499999934434891
                .cara(3).vertice(2).y = -0.265
                .cara(3).vertice(2).z = -0.265
                .cara(3).vertice(3).x = -0.0499999934434891
                .cara(3).vertice(3).y = -0.265
                .cara(3).vertice(3).z = 0.265
                .cara(3).vertice(4).x = -0.389999993443489
                .cara(3).vertice(4).y = -0.075
                .cara(3).vertice(4).z = 0.265

                ' Small triangle on the side z = -0.265, covering the thin strip between the rear
                ' edge x = -0.39 and the corner at x = -0.3893.
                .cara(4).numero_de_vertices = 3
                .cara(4).vertice(1).x = -0.389999993443489
                .cara(4).vertice(1).y = 0.0742
                .cara(4).vertice(1).z = -0.265
                .cara(4).vertice(2).x = -0.389299993443489
                .cara(4).vertice(2).y = 0.07378
                .cara(4).vertice(2).z = -0.265
                .cara(4).vertice(3).x = -0.389999993443489
                .cara(4).vertice(3).y = -0.075
                .cara(4).vertice(3).z = -0.265

                ' Main side polygon at z = -0.265. It covers the front edge and both tapers and
                ' ends at the same near-rear corner (-0.3893, 0.07378) used on the opposite side.
                .cara(5).numero_de_vertices = 6
                .cara(5).vertice(1).x = -0.0499999934434891
                .cara(5).vertice(1).y = -0.265
                .cara(5).vertice(1).z = -0.265
                .cara(5).vertice(2).x = -0.389999993443489
                .cara(5).vertice(2).y = -0.075
                .cara(5).vertice(2).z = -0.265
                .cara(5).vertice(3).x = -0.389299993443489
                .cara(5).vertice(3).y = 0.07378
                .cara(5).vertice(3).z = -0.265
                .cara(5).vertice(4).x = -0.0499999934434891
                .cara(5).vertice(4).y = 0.265
                .cara(5).vertice(4).z = -0.265
                .cara(5).vertice(5).x = (6.55651091752141E-09)
                .cara(5).vertice(5).y = 0.265
                .cara(5).vertice(5).z = -0.265
                .cara(5).vertice(6).x = (6.55651091752141E-09)
                .cara(5).vertice(6).y = -0.265
                .cara(5).vertice(6).z = -0.265

                ' Rear face at x = -0.39, from y -0.075 to 0.075. Its corner list includes the
                ' point y = 0.0742 on both sides, so its outline is a rectangle listed with six
                ' corners.
                .cara(6).numero_de_vertices = 6
                .cara(6).vertice(1).x = -0.389999993443489
                .cara(6).vertice(1).y = 0.0742
                .cara(6).vertice(1).z = -0.265
                .cara(6).vertice(2).x = -0.389999993443489
                .cara(6).vertice(2).y = -0.075
                .cara(6).vertice(2).z = -0.265
                .cara(6).vertice(3).x = -0.389999993443489
                .cara(6).vertice(3).y = -0.075
                .cara(6).vertice(3).z = 0.265
                .cara(6).vertice(4).x = -0.389999993443489
                .cara(6).vertice(4).y = 0.0742
                .cara(6).vertice(4).z = 0.265
                .cara(6).vertice(5).x = -0.389999993443489
                .cara(6).vertice(5).y = 0.075
                .cara(6).vertice(5).z = 0.265
                .cara(6).vertice(6).x = -0.389999993443489
                .cara(6).vertice(6).y = 0.075
                .cara(6).vertice(6).z = -0.265

                ' Fills the thin gap on the z = 0.265 side between face 1's near-rear corners and
                ' the end of the upper taper at y = 0.075.
                .cara(7).numero_de_vertices = 4
                .cara(7).vertice(1).x = -0.0499999934434891
                .cara(7).vertice(1).y = 0.265
                .cara(7).vertice(1).z = 0.265
                .cara(7).vertice(2).x = -0.389999993443489
                .cara(7).vertice(2).y = 0.075
                .cara(7).vertice(2).z = 0.265
                .cara(7).vertice(3).x = -0.389999993443489
                .cara(7).vertice(3).y = 0.0742
                .cara(7).vertice(3).z = 0.265
                .cara(7).vertice(4).x = -0.389299993443489
                .cara(7).vertice(4).y = 0.07378
                .cara(7).vertice(4).z = 0.265

                ' Upper tapered wall, the counterpart of face 3 in y: from (x -0.05, y 0.265) to
                ' (x -0.39, y 0.075).
                .cara(8).numero_de_vertices = 4
                .cara(8).vertice(1).x = -0.389999993443489
                .cara(8).vertice(1).y = 0.075
                .cara(8).vertice(1).z = 0.265
                .cara(8).vertice(2).x = -0.0499999934434891
                .cara(8).vertice(2).y = 0.265
                .cara(8).vertice(2).z = 0.265
                .cara(8).vertice(3).x = -0.0499999934434891
                .cara(8).vertice(3).y = 0.265
                .cara(8).vertice(3).z = -0.265
                .cara(8).vertice(4).x = -0.389999993443489
                .cara(8).vertice(4).y = 0.075
                .cara(8).vertice(4).z = -0.265
                ' Top strip at y = 0.265 over the straight front section, matching face 2 below.
                .cara(9).numero_de_vertices = 4
                .cara(9).vertice(1).x = (6.55651091752141E-09)
                .cara(9).vertice(1).y = 0.265
                .cara(9).vertice(1).z = -0.265
                .cara(9).vertice(2).x = -0.0499999934434891
                .cara(9).vertice(2).y = 0.265
                .cara(9).vertice(2).z = -0.265
                .cara(9).vertice(3).x = -0.0499999934434891
                .cara(9).vertice(3).y = 0.265
                .cara(9).vertice(3).z = 0.265
                .cara(9).vertice(4).x = (6.55651091752141E-09)
                .cara(9).vertice(4).y = 0.265
                .cara(9).vertice(4).z = 0.265

                ' Front face at x ≈ 0, covering the full 0.53 square.
                .cara(10).numero_de_vertices = 4
                .cara(10).vertice(1).x = (6.55651091752141E-09)
                .cara(10).vertice(1).y = -0.265
                .cara(10).vertice(1).z = -0.265
                .cara(10).vertice(2).x = (6.55651091752141E-09)
                .cara(10).vertice(2).y = 0.265
                .cara(10).vertice(2).z = -0.265
                .cara(10).vertice(3).x = (6.55651091752141E-09)
                .cara(10).vertice(3).y = 0.265
                .cara(10).vertice(3).z = 0.265
                .cara(10).vertice(4).x = (6.55651091752141E-09)
                .cara(10).vertice(4).y = -0.265
                .cara(10).vertice(4).z = 0.265
            End With
        End With
    End Sub


End Class
