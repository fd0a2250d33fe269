' Registers two speaker models, BC218 and BC412, in the shared speakerModel table. Each routine
' claims the next slot by incrementing numero_de_modelos_speaker and sets the catalogue values. It
' then reads an embedded text resource through a loader that receives the slot index, and
' afterwards adjusts the model's frequency data. Last, it fills the model's Wireframe with polygon
' faces that outline the cabinet. BC218's faces are written in one frame and then turned and
' shifted in place, while BC412's faces are used as written.
Imports System.IO

Partial Public Class  Models


    ''' <summary>
    ''' Adds the BC218 entry: catalogue values, data from the bc218 resource, a cut at the 250 band
    ''' and a 19-face outline that is rotated at the end.
    ''' </summary>
    Private Shared Sub bc218()
        ' The counter is raised before it is read, so the new model takes the slot just after the
        ' last registered one, and the counter always equals the highest slot in use.
        numero_de_modelos_speaker = numero_de_modelos_speaker + 1

        Dim n As Integer = numero_de_modelos_speaker
        speakerModel(n) = New Model("BC218")
        speakerModel(n).setUrlInfo("http://www.subwoofermaker.example/products/subwoofers/bc-horns/bc218/")
        ' Stores the slot number on the model itself so it can be found again in speakerModel.
        speakerModel(n).numeroDeListaEnDirect = n

        speakerModel(n).setMaxSpl(148)
        speakerModel(n).setTipoRadiador(speakerModel(n).TIPO_RADIADOR_SUBBAJO)

        ' The weight is 511 scaled by Constantes.factorLibrasKg rather than a literal, unlike
        ' BC412 which passes its weight directly.
        speakerModel(n).setPesoKg(Constantes.factorLibrasKg * 511)

        speakerModel(n).setPowerRating(3400)

        ' The resource text is wrapped in a StringReader so the loader can read it line by line,
        ' and it is closed once the loader returns.
        Dim lector As New StringReader(My.Resources.bc218)
        ' Uses the VERSION2_SPL loader, a different reader from the one BC412 uses, so the
        ' resource layout must match this loader.
        Call lee_txt_y_cargalo_a_modelo_caja_numeroVERSION2_SPL(lector, n)
        lector.Close()


        ' Lowers the reduccion_frecuencia entry at the index returned for 250 by 20; an entry of 0
        ' becomes -20. It comes after the load, so it adjusts the loaded value rather than one the
        ' load could overwrite.
        speakerModel(n).reduccion_frecuencia(Constantes.get_numero_de_frecuencia_iso(250)) = _
        speakerModel(n).reduccion_frecuencia(Constantes.get_numero_de_frecuencia_iso(250)) - 20

        Dim m As Model = speakerModel(n)
        Dim w As Wireframe = speakerModel(n).forma

        ' Faces are indexed from 1, and exactly cara(1) through cara(19) are filled below; the
        ' count also bounds the transform loop at the end, so it must match the faces written.
        w.numero_de_caras = 19


        ' Top face at y = 1.524, spanning x from -0.762 to 0.762 and z from -0.762 to 0. Values
        ' such as 0.761999999999999 are near-equal copies of 0.762, so shared corners match only
        ' approximately.
        With w.cara(1)
            .numero_de_vertices = 4
            .vertice(1).x = 0.762000000000001
            .vertice(1).y = 1.524
            .vertice(1).z = -0.761999999999999
            .vertice(2).x = 0.762
            .vertice(2).y = 1.524
            .vertice(2).z = 0
            .vertice(3).x = -0.761999999999999
            .vertice(3).y = 1.524
            .vertice(3).z = 1.39870337534376E-15
            .vertice(4).x = -0.762
            .vertice(4).y = 1.524
            .vertice(4).z = -0.762
        End With

        ' Cross-section in the plane z = -0.2016125. It runs straight along y = 0 from x = -0.762
        ' to 0.762, then climbs through ten points to a peak at (0, 0.6096) and back down. The
        ' shape is mirror-symmetric in x, and closing vertex 13 back to vertex 1 completes the
        ' outline.
        With w.cara(2)
            .numero_de_vertices = 13
            .vertice(1).x = -0.762
            .vertice(1).y = 0
            .vertice(1).z = -0.2016125
            .vertice(2).x = 0.762000000000001
            .vertice(2).y = 0
            .vertice(2).z = -0.2016125
            .vertice(3).x = 0.704570633696332
            .vertice(3).y = 0.165624657357609
            .vertice(3).z = -0.2016125
            .vertice(4).x = 0.611649746612321
            .vertice(4).y = 0.314269764853236
            .vertice(4).z = -0.2016125
            .vertice(5).x = 0.487918066892384
            .vertice(5).y = 0.43844758361548
            .vertice(5).z = -0.201612499999999
            .vertice(6).x = 0.339608362795574
            .vertice(6).y = 0.531902871906636
            .vertice(6).z = -0.2016125
            .vertice(7).x = 0.174191477830179
            .vertice(7).y = 0.589927982050532
            .vertice(7).z = -0.2016125
            .vertice(8).x = 1.7483792191797E-16
            .vertice(8).y = 0.609600000000001
            .vertice(8).z = -0.2016125
            .vertice(9).x = -0.174191477830179
            .vertice(9).y = 0.589927982050532
            .vertice(9).z = -0.2016125
            .vertice(10).x = -0.339608362795574
            .vertice(10).y = 0.531902871906635
            .vertice(10).z = -0.201612499999999
            .vertice(11).x = -0.487918066892383
            .vertice(11).y = 0.43844758361548
            .vertice(11).z = -0.201612499999999
            .vertice(12).x = -0.611649746612322
            .vertice(12).y = 0.314269764853236
            .vertice(12).z = -0.2016125
            .vertice(13).x = -0.704570633696332
            .vertice(13).y = 0.165624657357609
            .vertice(13).z = -0.2016125
        End With

        ' Front face at z = 0, the full 1.524 by 1.524 square.
        With w.cara(3)
            .numero_de_vertices = 4
            .vertice(1).x = 0.762
            .vertice(1).y = 1.524
            .vertice(1).z = 0
            .vertice(2).x = 0.762
            .vertice(2).y = 0
            .vertice(2).z = 0
            .vertice(3).x = -0.761999999999999
            .vertice(3).y = 0
            .vertice(3).z = 1.39870337534376E-15
            .vertice(4).x = -0.761999999999999
            .vertice(4).y = 1.524
            .vertice(4).z = 1.39870337534376E-15
        End With

        ' Floor strip at y = 0 between z = -0.2016125 and z = 0, in front of the curved section.
        With w.cara(4)
            .numero_de_vertices = 4
            .vertice(1).x = 0.762
            .vertice(1).y = 0
            .vertice(1).z = 0
            .vertice(2).x = 0.762000000000001
            .vertice(2).y = 0
            .vertice(2).z = -0.2016125
            .vertice(3).x = -0.762
            .vertice(3).y = 0
            .vertice(3).z = -0.2016125
            .vertice(4).x = -0.761999999999999
            .vertice(4).y = 0
            .vertice(4).z = 1.39870337534376E-15
        End With

        ' Faces 5 to 15 and face 19 are quads joining each pair of neighbouring curve points of
        ' face 2 at z = -0.2016125 to the same pair at z = -0.762. Together they form the curved
        ' surface. This one covers the segment from (0.762, 0) to (0.7046, 0.1656).
        With w.cara(5)
            .numero_de_vertices = 4
            .vertice(1).x = 0.762000000000001
            .vertice(1).y = 0
            .vertice(1).z = -0.761999999999999
            .vertice(2).x = 0.704570633696332
            .vertice(2).y = 0.165624657357609
            .vertice(2).z = -0.761999999999999
            .vertice(3).x = 0.704570633696332
            .vertice(3).y = 0.165624657357609
            .vertice(3).z = -0.2016125
            .vertice(4).x = 0.762000000000001
            .vertice(4).y = 0
            .vertice(4).z = -0.2016125
        End With

        With w.cara(6)
            .numero_de_vertices = 4
            .vertice(1).x = 0.704570633696332
            .vertice(1).y = 0.165624657357609
            .vertice(1).z = -0.761999999999999
            .vertice(2).x = 0.611649746612322
            .vertice(2).y = 0.314269764853236
            .vertice(2).z = -0.761999999999999
            .vertice(3).x = 0.611649746612321
            .vertice(3).y = 0.314269764853236
            .vertice(3).z = -0.2016125
            .vertice(4).x = 0.704570633696332
            .vertice(4).y = 0.165624657357609
            .vertice(4).z = -0.2016125
        End With

        With w.cara(7)
            .numero_de_vertices = 4
            .vertice(1).x = 0.611649746612322
            .vertice(1).y = 0.314269764853236
            .vertice(1).z = -0.761999999999999
            .vertice(2).x = 0.487918066892383
            .vertice(2).y = 0.43844758361548
            .vertice(2).z = -0.761999999999999
            .vertice(3).x = 0.487918066892384
            .vertice(3).y = 0.43844758361548
            .vertice(3).z = -0.201612499999999
            .vertice(4).x = 0.611649746612321
            .vertice(4).y = 0.314269764853236
            .vertice(4).z = -0.2016125
        End With

        With w.cara(8)
            .numero_de_vertices = 4
            .vertice(1).x = 0.487918066892383
            .vertice(1).y = 0.43844758361548
            .vertice(1).z = -0.761999999999999
            .vertice(2).x = 0.339608362795574
            .vertice(2).y = 0.531902871906636
            .vertice(2).z = -0.761999999999999
            .vertice(3).x = 0.339608362795574
            .vertice(3).y = 0.531902871906636
            .vertice(3).z = -0.2016125
            .vertice(4).x = 0.487918066892384
            .vertice(4).y = 0.43844758361548
            .vertice(4).z = -0.201612499999999
        End With

        With w.cara(9)
            .numero_de_vertices = 4
            .vertice(1).x = 0.339608362795574
            .vertice(1).y = 0.531902871906636
            .vertice(1).z = -0.761999999999999
            .vertice(2).x = 0.174191477830179
            .vertice(2).y = 0.589927982050532
            .vertice(2).z = -0.762
            .vertice(3).x = 0.174191477830179
            .vertice(3).y = 0.589927982050532
            .vertice(3).z = -0.2016125
            .vertice(4).x = 0.339608362795574
            .vertice(4).y = 0.531902871906636
            .vertice(4).z = -0.2016125
        End With

        ' The segment reaching the peak at x = 0; the tiny x values are near-zero and stand for
        ' the centre line.
        With w.cara(10)
            .numero_de_vertices = 4
            .vertice(1).x = 0.174191477830179
            .vertice(1).y = 0.589927982050532
            .vertice(1).z = -0.762
            .vertice(2).x = -2.03037586743449E-16
            .vertice(2).y = 0.609600000000001
            .vertice(2).z = -0.761999999999999
            .vertice(3).x = 1.7483792191797E-16
            .vertice(3).y = 0.609600000000001
            .vertice(3).z = -0.2016125
            .vertice(4).x = 0.174191477830179
            .vertice(4).y = 0.589927982050532
            .vertice(4).z = -0.2016125
        End With

        With w.cara(11)
            .numero_de_vertices = 4
            .vertice(1).x = -2.03037586743449E-16
            .vertice(1).y = 0.609600000000001
            .vertice(1).z = -0.761999999999999
            .vertice(2).x = -0.174191477830179
            .vertice(2).y = 0.589927982050532
            .vertice(2).z = -0.761999999999999
            .vertice(3).x = -0.174191477830179
            .vertice(3).y = 0.589927982050532
            .vertice(3).z = -0.2016125
            .vertice(4).x = 1.7483792191797E-16
            .vertice(4).y = 0.609600000000001
            .vertice(4).z = -0.2016125
        End With

        With w.cara(12)
            .numero_de_vertices = 4
            .vertice(1).x = -0.174191477830179
            .vertice(1).y = 0.589927982050532
            .vertice(1).z = -0.761999999999999
            .vertice(2).x = -0.339608362795574
            .vertice(2).y = 0.531902871906635
            .vertice(2).z = -0.761999999999999
            .vertice(3).x = -0.339608362795574
            .vertice(3).y = 0.531902871906635
            .vertice(3).z = -0.201612499999999
            .vertice(4).x = -0.174191477830179
            .vertice(4).y = 0.589927982050532
            .vertice(4).z = -0.2016125
        End With

        With w.cara(13)
            .numero_de_vertices = 4
            .vertice(1).x = -0.339608362795574
            .vertice(1).y = 0.531902871906635
            .vertice(1).z = -0.761999999999999
            .vertice(2).x = -0.487918066892382
            .vertice(2).y = 0.43844758361548
            .vertice(2).z = -0.761999999999999
            .vertice(3).x = -0.487918066892383
            .vertice(3).y = 0.43844758361548
            .vertice(3).z = -0.201612499999999
            .vertice(4).x = -0.339608362795574
            .vertice(4).y = 0.531902871906635
            .vertice(4).z = -0.201612499999999
        End With

        With w.cara(14)
            .numero_de_vertices = 4
            .vertice(1).x = -0.487918066892382
            .vertice(1).y = 0.43844758361548
            .vertice(1).z = -0.761999999999999
            .vertice(2).x = -0.611649746612322
            .vertice(2).y = 0.314269764853236
            .vertice(2).z = -0.762
            .vertice(3).x = -0.611649746612322
            .vertice(3).y = 0.314269764853236
            .vertice(3).z = -0.2016125
            .vertice(4).x = -0.487918066892383
            .vertice(4).y = 0.43844758361548
            .vertice(4).z = -0.201612499999999
        End With

        With w.cara(15)
            .numero_de_vertices = 4
            .vertice(1).x = -0.611649746612322
            .vertice(1).y = 0.314269764853236
            .vertice(1).z = -0.762
            .vertice(2).x = -0.704570633696331
            .vertice(2).y = 0.165624657357609
            .vertice(2).z = -0.761999999999999
            .vertice(3).x = -0.704570633696332
            .vertice(3).y = 0.165624657357609
            .vertice(3).z = -0.2016125
            .vertice(4).x = -0.611649746612322
            .vertice(4).y = 0.314269764853236
            .vertice(4).z = -0.2016125
        End With

        ' Back face at z = -0.762 with 15 vertices. It goes down the left edge, along the same
        ' curve points as face 2 and up the right edge, so each curved quad shares an edge with
        ' it.
        With w.cara(16)
            .numero_de_vertices = 15
            .vertice(1).x = -0.762
            .vertice(1).y = 1.524
            .vertice(1).z = -0.762
            .vertice(2).x = -0.762
            .vertice(2).y = 0
            .vertice(2).z = -0.762
            .vertice(3).x = -0.704570633696331
            .vertice(3).y = 0.165624657357609
            .vertice(3).z = -0.761999999999999
            .vertice(4).x = -0.611649746612322
            .vertice(4).y = 0.314269764853236
            .vertice(4).z = -0.762
            .vertice(5).x = -0.487918066892382
            .vertice(5).y = 0.43844758361548
            .vertice(5).z = -0.761999999999999
            .vertice(6).x = -0.339608362795574
            .vertice(6).y = 0.531902871906635
            .vertice(6).z = -0.761999999999999
            .vertice(7).x = -0.174191477830179
            .vertice(7).y = 0.589927982050532
            .vertice(7).z = -0.761999999999999
            .vertice(8).x = -2.03037586743449E-16
            .vertice(8).y = 0.609600000000001
            .vertice(8).z = -0.761999999999999
            .vertice(9).x = 0.174191477830179
            .vertice(9).y = 0.589927982050532
            .vertice(9).z = -0.762
            .vertice(10).x = 0.339608362795574
            .vertice(10).y = 0.531902871906636
            .vertice(10).z = -0.761999999999999
            .vertice(11).x = 0.487918066892383
            .vertice(11).y = 0.43844758361548
            .vertice(11).z = -0.761999999999999
            .vertice(12).x = 0.611649746612322
            .vertice(12).y = 0.314269764853236
            .vertice(12).z = -0.761999999999999
            .vertice(13).x = 0.704570633696332
            .vertice(13).y = 0.165624657357609
            .vertice(13).z = -0.761999999999999
            .vertice(14).x = 0.762000000000001
            .vertice(14).y = 0
            .vertice(14).z = -0.761999999999999
            .vertice(15).x = 0.762000000000001
            .vertice(15).y = 1.524
            .vertice(15).z = -0.761999999999999
        End With

        ' Right side at x = 0.762. It has five vertices because of the corner at (0.762, 0,
        ' -0.2016125) where the floor strip meets the curved section.
        With w.cara(17)
            .numero_de_vertices = 5
            .vertice(1).x = 0.762000000000001
            .vertice(1).y = 0
            .vertice(1).z = -0.2016125
            .vertice(2).x = 0.762
            .vertice(2).y = 0
            .vertice(2).z = 0
            .vertice(3).x = 0.762
            .vertice(3).y = 1.524
            .vertice(3).z = 0
            .vertice(4).x = 0.762000000000001
            .vertice(4).y = 1.524
            .vertice(4).z = -0.761999999999999
            .vertice(5).x = 0.762000000000001
            .vertice(5).y = 0
            .vertice(5).z = -0.761999999999999
        End With

        ' Left side at x = -0.762, the mirror of face 17, with the same extra corner at z =
        ' -0.2016125.
        With w.cara(18)
            .numero_de_vertices = 5
            .vertice(1).x = -0.761999999999999
            .vertice(1).y = 1.524
            .vertice(1).z = 1.39870337534376E-15
            .vertice(2).x = -0.761999999999999
            .vertice(2).y = 0
            .vertice(2).z = 1.39870337534376E-15
            .vertice(3).x = -0.762
            .vertice(3).y = 0
            .vertice(3).z = -0.2016125
            .vertice(4).x = -0.762
            .vertice(4).y = 0
            .vertice(4).z = -0.762
            .vertice(5).x = -0.762
            .vertice(5).y = 1.524
            .vertice(5).z = -0.762
        End With

        ' The last curved quad, covering the left-hand segment from (-0.762, 0) to (-0.7046,
        ' 0.1656), which faces 5 to 15 do not include.
        With w.cara(19)
            .numero_de_vertices = 4
            .vertice(1).x = -0.762
            .vertice(1).y = 0
            .vertice(1).z = -0.762
            .vertice(2).x = -0.762
            .vertice(2).y = 0
            .vertice(2).z = -0.2016125
            .vertice(3).x = -0.704570633696332
            .vertice(3).y = 0.165624657357609
            .vertice(3).z = -0.2016125
            .vertice(4).x = -0.704570633696331
            .vertice(4).y = 0.165624657357609
            .vertice(4).z = -0.761999999999999
        End With

        ' The loop below maps every vertex (x, y, z) to (-y, x, z + 0.762): a quarter turn about
        ' the z axis plus a shift along z.
        Dim k As Integer = 1
        Dim x, y As Double
        Dim l As Integer
        ' n, which held the model's slot, is reused here as the face counter, so after this loop
        ' it no longer names the slot.
        For n = k To w.numero_de_caras
            For l = 1 To w.cara(n).numero_de_vertices
                ' Both coordinates are copied out before either is written; writing x first would
                ' lose the old x needed for y.
                x = w.cara(n).vertice(l).x
                y = w.cara(n).vertice(l).y
                w.cara(n).vertice(l).x = y
                w.cara(n).vertice(l).y = x
                ' After the swap, x is negated, giving (-y, x). For example, the top corner
                ' (0.762, 1.524, 0) becomes (-1.524, 0.762, 0.762).
                w.cara(n).vertice(l).x = -w.cara(n).vertice(l).x
                ' Moves z from the range -0.762..0 to about 0..0.762, so the front face at z = 0
                ' ends at z ≈ 0.762 and the back face at z ≈ 0.
                w.cara(n).vertice(l).z = w.cara(n).vertice(l).z + 0.761999999999999
            Next
        Next


    End Sub

    ''' <summary>
    ''' Adds the BC412 entry: catalogue values, data from the bc412 resource, a steady roll-off in
    ''' the upper bands and in the pattern, and a seven-face box outline.
    ''' </summary>
    Private Shared Sub bc412()
        ' Same slot-claiming step as BC218: increment first, then use the new count as the index.
        numero_de_modelos_speaker = numero_de_modelos_speaker + 1

        Dim n As Integer = numero_de_modelos_speaker
        speakerModel(n) = New Model("BC412")
        speakerModel(n).setUrlInfo("http://www.subwoofermaker.example/products/subwoofers/bc-horns/bc412/")
        speakerModel(n).numeroDeListaEnDirect = n

        speakerModel(n).setMaxSpl(148)
        speakerModel(n).setTipoRadiador(speakerModel(n).TIPO_RADIADOR_SUBBAJO)

        ' Weight is given directly in the unit setPesoKg takes, with no conversion factor.
        speakerModel(n).setPesoKg(125.64443)

        speakerModel(n).setPowerRating(4000)

        ' This resource is read by lee_txt_y_cargalo_a_modelo_caja_numero, not the VERSION2_SPL
        ' loader used for BC218.
        Dim lector As New StringReader(My.Resources.bc412)
        Call lee_txt_y_cargalo_a_modelo_caja_numero(lector, n)
        lector.Close()


        ' m is a short alias for the new entry, used by the two adjustment loops below.
        Dim m As Model = speakerModel(n)
        Dim w As Wireframe = speakerModel(n).forma

        Dim ff As Integer

        ' Each band from 14 to 31 is set 6 below the band before it, using the value just written.
        ' The loop must run upward. If band 13 is 0, band 14 becomes -6, band 15 becomes -12 and
        ' band 31 becomes -108.
        For ff = 14 To 31
            m.reduccion_frecuencia(ff) = m.reduccion_frecuencia(ff - 1) - 6
        Next

        ' The same cascade applied to every (j, z) cell of patron for indices 25 to 31, each
        ' starting from index 24. If a cell at 24 is 0, it becomes -6 at 25 and -42 at 31. The j
        ' range 0..36 and z range 0..72 must stay within the array's bounds.
        For i As Integer = 25 To 31
            For j As Integer = 0 To 36
                For z As Integer = 0 To 72
                    m.patron(i, j, z) = m.patron(i - 1, j, z) - 6
                Next
            Next
        Next


        ' The box spans x from -0.4572 to 0 and y and z from -0.635 to 0.635. Face 5 is an extra
        ' outline drawn just in front of it.
        w.numero_de_caras = 7
        ' Face at z = -0.635. Values such as 0.63499998092651 and 0.457199990749359 are near-equal
        ' copies of 0.635 and 0.4572.
        With w.cara(1)
            .numero_de_vertices = 4
            .vertice(1).x = 0.0000000000000000388812511499225
            .vertice(1).y = -0.635
            .vertice(1).z = -0.635
            .vertice(2).x = -0.457199990749359
            .vertice(2).y = -0.635
            .vertice(2).z = -0.635
            .vertice(3).x = -0.457199990749359
            .vertice(3).y = 0.63499998092651
            .vertice(3).z = -0.635
            .vertice(4).x = 0
            .vertice(4).y = 0.63499998092651
            .vertice(4).z = -0.635
        End With
        ' Face at y = -0.635.
        With w.cara(2)
            .numero_de_vertices = 4
            .vertice(1).x = -0.457199990749359
            .vertice(1).y = -0.635
            .vertice(1).z = -0.635
            .vertice(2).x = 0.0000000000000000388812511499225
            .vertice(2).y = -0.635
            .vertice(2).z = -0.635
            .vertice(3).x = 0.0000000000000000777625022998451
            .vertice(3).y = -0.635
            .vertice(3).z = 0.63499998092651
            .vertice(4).x = -0.457199990749359
            .vertice(4).y = -0.635
            .vertice(4).z = 0.63499998092651
        End With
        ' Face at z = 0.635.
        With w.cara(3)
            .numero_de_vertices = 4
            .vertice(1).x = 0.0000000000000000777625022998451
            .vertice(1).y = 0.63499998092651
            .vertice(1).z = 0.63499998092651
            .vertice(2).x = -0.457199990749359
            .vertice(2).y = 0.63499998092651
            .vertice(2).z = 0.63499998092651
            .vertice(3).x = -0.457199990749359
            .vertice(3).y = -0.635
            .vertice(3).z = 0.63499998092651
            .vertice(4).x = 0.0000000000000000777625022998451
            .vertice(4).y = -0.635
            .vertice(4).z = 0.63499998092651
        End With
        ' Face at y = 0.635.
        With w.cara(4)
            .numero_de_vertices = 4
            .vertice(1).x = -0.457199990749359
            .vertice(1).y = 0.63499998092651
            .vertice(1).z = 0.63499998092651
            .vertice(2).x = 0.0000000000000000777625022998451
            .vertice(2).y = 0.63499998092651
            .vertice(2).z = 0.63499998092651
            .vertice(3).x = 0
            .vertice(3).y = 0.63499998092651
            .vertice(3).z = -0.635
            .vertice(4).x = -0.457199990749359
            .vertice(4).y = 0.63499998092651
            .vertice(4).z = -0.635
        End With

        ' Eight-sided outline in the plane x = 0.02, just in front of the x ≈ 0 face. It spans y
        ' from about -0.200 to 0.206 and z from about -0.258 to 0.264, and the small offset keeps
        ' it from lying in the same plane as face 6.
        With w.cara(5)
            .numero_de_vertices = 8
            .vertice(1).x = 0.0200000000000001
            .vertice(1).y = 0.087378253936768
            .vertice(1).z = 0.263983240127563
            .vertice(2).x = 0.0200000000000001
            .vertice(2).y = 0.206329216957092
            .vertice(2).z = 0.204983344078064
            .vertice(3).x = 0.02
            .vertice(3).y = 0.206329216957092
            .vertice(3).z = -0.201416651010513
            .vertice(4).x = 0.02
            .vertice(4).y = 0.087378253936768
            .vertice(4).z = -0.257829765081406
            .vertice(5).x = 0.02
            .vertice(5).y = -0.070034155845642
            .vertice(5).z = -0.257829765081406
            .vertice(6).x = 0.02
            .vertice(6).y = -0.200070748329163
            .vertice(6).z = -0.201416651010513
            .vertice(7).x = 0.0200000000000001
            .vertice(7).y = -0.200070748329163
            .vertice(7).z = 0.204983344078064
            .vertice(8).x = 0.0200000000000001
            .vertice(8).y = -0.070034155845642
            .vertice(8).z = 0.263983240127563
        End With

        ' Face at x ≈ 0, the full 1.27 by 1.27 square that face 5 sits in front of.
        With w.cara(6)
            .numero_de_vertices = 4
            .vertice(1).x = 0.0000000000000000777625022998451
            .vertice(1).y = 0.63499998092651
            .vertice(1).z = 0.63499998092651
            .vertice(2).x = 0.0000000000000000777625022998451
            .vertice(2).y = -0.635
            .vertice(2).z = 0.63499998092651
            .vertice(3).x = 0.0000000000000000388812511499225
            .vertice(3).y = -0.635
            .vertice(3).z = -0.635
            .vertice(4).x = 0
            .vertice(4).y = 0.63499998092651
            .vertice(4).z = -0.635
        End With

        ' Face at x = -0.4572, opposite face 6. Unlike BC218, this outline is used as written with
        ' no final transform.
        With w.cara(7)
            .numero_de_vertices = 4
            .vertice(1).x = -0.457199990749359
            .vertice(1).y = -0.635
            .vertice(1).z = -0.635
            .vertice(2).x = -0.457199990749359
            .vertice(2).y = -0.635
            .vertice(2).z = 0.63499998092651
            .vertice(3).x = -0.457199990749359
            .vertice(3).y = 0.63499998092651
            .vertice(3).z = 0.63499998092651
            .vertice(4).x = -0.457199990749359
            .vertice(4).y = 0.63499998092651
            .vertice(4).z = -0.635
        End With
    End Sub


End Class
