' Builds two speaker entries in the shared speakerModel table and replaces each one's enclosure
' geometry with polygon faces entered by hand. Both builders follow the same order. They claim the
' next slot by incrementing numero_de_modelos_speaker, create the Model and set its ratings, and
' pass a text resource to lee_txt_y_cargalo_a_modelo_caja_numeroVERSION2_SPL. They then fetch the
' resulting forma Wireframe and overwrite its faces. The face edits read forma only after that
' loader call, so they depend on it having run. Each builder ends by re-mapping axes on every
' vertex, so the literal coordinates are in a frame that exists only before those final passes.
Partial Public Class Models

    ''' <summary>
    ''' Registers the OS100 model and rebuilds its box as 11 quadrilaterals. The body is a
    ''' rectangular block spanning x 0 to 0.66421, y 0.137922 to 0.309372 and z -0.137922 to
    ''' 0.682498. On top sits a raised section whose flat top is at y 0.41021, joined to the body by
    ''' four sloped faces. After entering the faces, the method swaps x and y, then applies fixed
    ''' offsets that centre the box on y and z.
    ''' </summary>
    Private Shared Sub os100()


        Dim f1 As Integer
        Dim v1 As Integer
        Dim i As Integer
        Dim j As Integer
        Dim numero_de_vertices_de_la_cara As Integer

        Dim t As Double

        'Speaker
        '-------------------------------------------------------
        'Nos quedamos con el componente de la caja
        '-------------------------------------------------------
        Dim aux As Model
        Dim aux2 As Wireframe

        ' The counter is incremented before it is read, so cc is the new count and each call takes
        ' the next index of speakerModel; the array must already have room for that index.
        numero_de_modelos_speaker += 1

        Dim cc As Integer = numero_de_modelos_speaker
        ' The new Model replaces whatever sat at index cc, and numeroDeListaEnDirect stores that
        ' same index on the model itself.
        speakerModel(cc) = New Model("OS100")
        speakerModel(cc).numeroDeListaEnDirect = cc
        speakerModel(cc).setMaxSpl(142)
        ' The weight passed is 45 scaled by Constantes.factorLibrasKg; the same factor is applied
        ' to 23 in the GO2 8CX builder, so a new weight means changing the 45, not the shared
        ' factor.
        speakerModel(cc).setPesoKg(Constantes.factorLibrasKg * 45)
        speakerModel(cc).setPowerRating(300)

        ' The text resource is wrapped in a StringReader, which is a TextReader, so the loader can
        ' consume it as a stream; the reader is closed as soon as loading returns.
        Dim readr1 As IO.StringReader = New IO.StringReader(My.Resources.os100)

        ' The loader receives the slot index cc rather than the Model, and the code below reads
        ' speakerModel(cc).forma afterwards, so it relies on this call having filled that slot's
        ' shape.
        lee_txt_y_cargalo_a_modelo_caja_numeroVERSION2_SPL(readr1, cc)
        readr1.Close()

        aux = speakerModel(cc)
        aux2 = speakerModel(cc).forma

        'Ahora le hacemos algunas modificaciones:
        With aux2
            ' Setting the count to 11 fixes how many faces the loops below visit, and faces above
            ' index 11 are not touched; the cara array must already hold at least 11 faces with
            ' room for 4 vertices each.
            .numero_de_caras = 11
            ' End face in the plane x = 0, a rectangle over y 0.137922 to 0.309372 and z -0.137922
            ' to 0.682498. The value 0.682497999999999 differs from 0.682498 only by
            ' floating-point rounding, so edges written with either spelling still meet to within
            ' that amount.
            .cara(1).numero_de_vertices = 4
            .cara(1).vertice(1).x = 0
            .cara(1).vertice(1).y = 0.309372
            .cara(1).vertice(1).z = -0.137922
            .cara(1).vertice(2).x = 0
            .cara(1).vertice(2).y = 0.309372
            .cara(1).vertice(2).z = 0.682497999999999
            .cara(1).vertice(3).x = 0
            .cara(1).vertice(3).y = 0.137922
            .cara(1).vertice(3).z = 0.682498
            .cara(1).vertice(4).x = 0
            .cara(1).vertice(4).y = 0.137922
            .cara(1).vertice(4).z = -0.137922

            ' Matching end face at x = 0.66421, the full length of the body along x. Its corners
            ' run in the reverse cyclic order of face 1 (C, B, A, D against A, B, C, D), so the
            ' two end faces point away from each other.
            .cara(2).numero_de_vertices = 4
            .cara(2).vertice(1).x = 0.66421
            .cara(2).vertice(1).y = 0.137922
            .cara(2).vertice(1).z = 0.682498
            .cara(2).vertice(2).x = 0.66421
            .cara(2).vertice(2).y = 0.309372
            .cara(2).vertice(2).z = 0.682497999999999
            .cara(2).vertice(3).x = 0.66421
            .cara(2).vertice(3).y = 0.309372
            .cara(2).vertice(3).z = -0.137922
            .cara(2).vertice(4).x = 0.66421
            .cara(2).vertice(4).y = 0.137922
            .cara(2).vertice(4).z = -0.137922

            ' Flat top of the raised section at y = 0.41021, spanning x 0.1778 to 0.48641 and z
            ' 0.039878 to 0.504698. It is inset exactly 0.1778 from every body edge: for example
            ' 0.66421 - 0.48641 = 0.1778 and 0.039878 - (-0.137922) = 0.1778.
            .cara(3).numero_de_vertices = 4
            .cara(3).vertice(1).x = 0.1778
            .cara(3).vertice(1).y = 0.41021
            .cara(3).vertice(1).z = 0.504698000000001
            .cara(3).vertice(2).x = 0.1778
            .cara(3).vertice(2).y = 0.41021
            .cara(3).vertice(2).z = 0.0398780000000005
            .cara(3).vertice(3).x = 0.48641
            .cara(3).vertice(3).y = 0.41021
            .cara(3).vertice(3).z = 0.0398780000000005
            .cara(3).vertice(4).x = 0.48641
            .cara(3).vertice(4).y = 0.41021
            .cara(3).vertice(4).z = 0.504698000000001

            ' Sloped face from the body's x = 0 edge at y 0.309372 up to the top's x = 0.1778
            ' edge, a rise of 0.100838 over a run of 0.1778. Face 5 mirrors it at the far end,
            ' from x 0.66421 in to 0.48641.
            .cara(4).numero_de_vertices = 4
            .cara(4).vertice(1).x = 0
            .cara(4).vertice(1).y = 0.309372
            .cara(4).vertice(1).z = 0.682497999999999
            .cara(4).vertice(2).x = 0
            .cara(4).vertice(2).y = 0.309372
            .cara(4).vertice(2).z = -0.137922
            .cara(4).vertice(3).x = 0.1778
            .cara(4).vertice(3).y = 0.41021
            .cara(4).vertice(3).z = 0.0398780000000005
            .cara(4).vertice(4).x = 0.1778
            .cara(4).vertice(4).y = 0.41021
            .cara(4).vertice(4).z = 0.504698000000001

            .cara(5).numero_de_vertices = 4
            .cara(5).vertice(1).x = 0.66421
            .cara(5).vertice(1).y = 0.309372
            .cara(5).vertice(1).z = 0.682497999999999
            .cara(5).vertice(2).x = 0.48641
            .cara(5).vertice(2).y = 0.41021
            .cara(5).vertice(2).z = 0.504698000000001
            .cara(5).vertice(3).x = 0.48641
            .cara(5).vertice(3).y = 0.41021
            .cara(5).vertice(3).z = 0.0398780000000005
            .cara(5).vertice(4).x = 0.66421
            .cara(5).vertice(4).y = 0.309372
            .cara(5).vertice(4).z = -0.137922

            ' Bottom face in the plane y = 0.137922, covering the body's full x and z extent.
            .cara(6).numero_de_vertices = 4
            .cara(6).vertice(1).x = 0.66421
            .cara(6).vertice(1).y = 0.137922
            .cara(6).vertice(1).z = 0.682498
            .cara(6).vertice(2).x = 0.66421
            .cara(6).vertice(2).y = 0.137922
            .cara(6).vertice(2).z = -0.137922
            .cara(6).vertice(3).x = 0
            .cara(6).vertice(3).y = 0.137922
            .cara(6).vertice(3).z = -0.137922
            .cara(6).vertice(4).x = 0
            .cara(6).vertice(4).y = 0.137922
            .cara(6).vertice(4).z = 0.682498

            ' Face 7 lies in the plane y = 0.309372 across the whole body, the same height where
            ' the four sloped faces start.
            .cara(7).numero_de_vertices = 4
            .cara(7).vertice(1).x = 0
            .cara(7).vertice(1).y = 0.309372
            .cara(7).vertice(1).z = 0.682497999999999
            .cara(7).vertice(2).x = 0
            .cara(7).vertice(2).y = 0.309372
            .cara(7).vertice(2).z = -0.137922
            .cara(7).vertice(3).x = 0.66421
            .cara(7).vertice(3).y = 0.309372
            .cara(7).vertice(3).z = -0.137922
            .cara(7).vertice(4).x = 0.66421
            .cara(7).vertice(4).y = 0.309372
            .cara(7).vertice(4).z = 0.682497999999999

            ' Faces 8 and 10 close the body at z = 0.682498 and z = -0.137922, between y 0.137922
            ' and 0.309372.
            .cara(8).numero_de_vertices = 4
            .cara(8).vertice(1).x = 0
            .cara(8).vertice(1).y = 0.309372
            .cara(8).vertice(1).z = 0.682497999999999
            .cara(8).vertice(2).x = 0.66421
            .cara(8).vertice(2).y = 0.309372
            .cara(8).vertice(2).z = 0.682497999999999
            .cara(8).vertice(3).x = 0.66421
            .cara(8).vertice(3).y = 0.137922
            .cara(8).vertice(3).z = 0.682498
            .cara(8).vertice(4).x = 0
            .cara(8).vertice(4).y = 0.137922
            .cara(8).vertice(4).z = 0.682498

            ' Sloped face at the z = 0.682498 end, rising to the top's z = 0.504698 edge. Face 11
            ' does the same at the other end, from z -0.137922 up to 0.039878, so the slope steps
            ' 0.1778 inward on all four sides.
            .cara(9).numero_de_vertices = 4
            .cara(9).vertice(1).x = 0
            .cara(9).vertice(1).y = 0.309372
            .cara(9).vertice(1).z = 0.682497999999999
            .cara(9).vertice(2).x = 0.1778
            .cara(9).vertice(2).y = 0.41021
            .cara(9).vertice(2).z = 0.504698000000001
            .cara(9).vertice(3).x = 0.48641
            .cara(9).vertice(3).y = 0.41021
            .cara(9).vertice(3).z = 0.504698000000001
            .cara(9).vertice(4).x = 0.66421
            .cara(9).vertice(4).y = 0.309372
            .cara(9).vertice(4).z = 0.682497999999999


            .cara(10).numero_de_vertices = 4
            .cara(10).vertice(1).x = 0
            .cara(10).vertice(1).y = 0.137922
            .cara(10).vertice(1).z = -0.137922
            .cara(10).vertice(2).x = 0.66421
            .cara(10).vertice(2).y = 0.137922
            .cara(10).vertice(2).z = -0.137922
            .cara(10).vertice(3).x = 0.66421
            .cara(10).vertice(3).y = 0.309372
            .cara(10).vertice(3).z = -0.137922
            .cara(10).vertice(4).x = 0
            .cara(10).vertice(4).y = 0.309372
            .cara(10).vertice(4).z = -0.137922

            .cara(11).numero_de_vertices = 4
            .cara(11).vertice(1).x = 0.1778
            .cara(11).vertice(1).y = 0.41021
            .cara(11).vertice(1).z = 0.0398780000000005
            .cara(11).vertice(2).x = 0
            .cara(11).vertice(2).y = 0.309372
            .cara(11).vertice(2).z = -0.137922
            .cara(11).vertice(3).x = 0.66421
            .cara(11).vertice(3).y = 0.309372
            .cara(11).vertice(3).z = -0.137922
            .cara(11).vertice(4).x = 0.48641
            .cara(11).vertice(4).y = 0.41021
            .cara(11).vertice(4).z = 0.0398780000000005
        End With

        'Hay que pasar las caras de orientacion clockwise a ccw
        For f1 = 1 To aux2.numero_de_caras
            ' Swapping x and y mirrors each vertex across the plane x = y, which reverses the
            ' turning sense of every face's vertex order. For example, face 1 vertex 1 (0,
            ' 0.309372, -0.137922) becomes (0.309372, 0, -0.137922).
            For v1 = 1 To aux2.cara(f1).numero_de_vertices
                ' t keeps the original x, because the next line overwrites it before y receives
                ' it.
                t = aux2.cara(f1).vertice(v1).x

                aux2.cara(f1).vertice(v1).x = aux2.cara(f1).vertice(v1).y
                aux2.cara(f1).vertice(v1).y = t
            Next
        Next


        ' This pass works on the already swapped coordinates, so it must follow the swap.
        ' Continuing the example, (0.309372, 0, -0.137922) becomes (-0.131572, 0, 0).
        For i = 1 To aux2.numero_de_caras
            numero_de_vertices_de_la_cara = aux2.cara(i).numero_de_vertices

            For j = 1 To numero_de_vertices_de_la_cara
                ' Negating x mirrors the shape again, and the 0.1778 offset then moves it. The
                ' body's new x (the old y) runs from 0.039878 down to -0.131572, and the raised
                ' top at old y 0.41021 lands at x -0.23241.
                aux2.cara(i).vertice(j).x = -aux2.cara(i).vertice(j).x + 0.1778
                ' Adding 0.137922 moves the z range from -0.137922..0.682498 to 0..0.82042.
                aux2.cara(i).vertice(j).z = aux2.cara(i).vertice(j).z + 0.137922

            Next

        Next


        ' The final pass centres the box. 0.332105 is half the 0.66421 length now lying on y, so y
        ' goes from 0..0.66421 to -0.332105..0.332105. 0.41021 is half of 0.82042, so z ends at
        ' -0.41021..0.41021. The example vertex finishes at (-0.131572, -0.332105, -0.41021).
        For i = 1 To aux2.numero_de_caras
            numero_de_vertices_de_la_cara = aux2.cara(i).numero_de_vertices

            For j = 1 To numero_de_vertices_de_la_cara
                aux2.cara(i).vertice(j).y = aux2.cara(i).vertice(j).y - 0.332105
                aux2.cara(i).vertice(j).z = aux2.cara(i).vertice(j).z - 0.41021
            Next

        Next

    End Sub


    ''' <summary>
    ''' Registers the GO2 8CX model and rebuilds its box as a prism of depth 0.5588 along z. Two
    ''' 16-point end caps with a curved side are joined by 16 quadrilateral side faces. Afterwards y
    ''' and z are swapped so the depth lies along y, and centrar_caja_en_Y is called on the result.
    ''' </summary>
    Private Shared Sub go2_8cx()
        Dim i As Integer
        Dim j As Integer

        Dim numero_de_vertices_de_la_cara As Integer

        Dim t As Double

        'Speaker
        '-------------------------------------------------------
        'Nos quedamos con el componente de la caja
        '-------------------------------------------------------
        Dim aux As Model
        Dim aux2 As Wireframe

        ' Same slot-claiming step as the OS100 builder; running both builders takes two
        ' consecutive indices.
        numero_de_modelos_speaker += 1

        Dim cc As Integer = numero_de_modelos_speaker
        speakerModel(cc) = New Model("GO2 8CX")
        speakerModel(cc).numeroDeListaEnDirect = cc
        speakerModel(cc).setMaxSpl(142)
        ' Weight is 23 scaled by the same shared factor used for the OS100.
        speakerModel(cc).setPesoKg(Constantes.factorLibrasKg * 23)
        speakerModel(cc).setPowerRating(320)

        Dim readr1 As IO.StringReader = New IO.StringReader(My.Resources.GO2_8CX)

        lee_txt_y_cargalo_a_modelo_caja_numeroVERSION2_SPL(readr1, cc)
        readr1.Close()

        aux = speakerModel(cc)
        aux2 = speakerModel(cc).forma

        'Ahora le hacemos algunas modificaciones:
        With aux2
            ' 18 faces are used: 2 caps plus 16 sides. cara(1) and cara(2) need room for 16
            ' vertices each, more than the 4 that every OS100 face uses.
            .numero_de_caras = 18

            ' Cap at z = 0, outlined in the x-y plane. It has a bottom edge at y = -0.127 from x
            ' 0.130175 to 0.193675, then an arc of 12 segments bulging to x 0.219075, a top edge
            ' at y 0.19685 back to x 0, the x = 0 edge down to the origin, and a slanted edge back
            ' to the start. The arc is symmetric about y 0.034925, midway between -0.127 and
            ' 0.19685. Vertices 3 and 13 share x 0.201393 and each lies 0.135608 from that
            ' midline.
            .cara(1).numero_de_vertices = 16
            .cara(1).vertice(1).x = 0.130175
            .cara(1).vertice(1).y = -0.127
            .cara(1).vertice(1).z = 0
            .cara(1).vertice(2).x = 0.193675
            .cara(1).vertice(2).y = -0.127
            .cara(1).vertice(2).z = 0
            .cara(1).vertice(3).x = 0.201392503592144
            .cara(1).vertice(3).y = -0.100683290495692
            .cara(1).vertice(3).z = 0
            .cara(1).vertice(4).x = 0.207735326794241
            .cara(1).vertice(4).y = -0.0740018802133279
            .cara(1).vertice(4).z = 0
            .cara(1).vertice(5).x = 0.212686411412074
            .cara(1).vertice(5).y = -0.047027525319541
            .cara(1).vertice(5).z = 0
            .cara(1).vertice(6).x = 0.216232442150494
            .cara(1).vertice(6).y = -0.0198327698172188
            .cara(1).vertice(6).z = 0
            .cara(1).vertice(7).x = 0.218363882423172
            .cara(1).vertice(7).y = 0.00750924955211274
            .cara(1).vertice(7).z = 0
            .cara(1).vertice(8).x = 0.219075
            .cara(1).vertice(8).y = 0.0349249999999999
            .cara(1).vertice(8).z = 0
            .cara(1).vertice(9).x = 0.218363882423172
            .cara(1).vertice(9).y = 0.0623407504478872
            .cara(1).vertice(9).z = 0
            .cara(1).vertice(10).x = 0.216232442150494
            .cara(1).vertice(10).y = 0.0896827698172187
            .cara(1).vertice(10).z = 0
            .cara(1).vertice(11).x = 0.212686411412074
            .cara(1).vertice(11).y = 0.116877525319541
            .cara(1).vertice(11).z = 0
            .cara(1).vertice(12).x = 0.207735326794241
            .cara(1).vertice(12).y = 0.143851880213328
            .cara(1).vertice(12).z = 0
            .cara(1).vertice(13).x = 0.201392503592144
            .cara(1).vertice(13).y = 0.170533290495692
            .cara(1).vertice(13).z = 0
            .cara(1).vertice(14).x = 0.193675
            .cara(1).vertice(14).y = 0.19685
            .cara(1).vertice(14).z = 0
            .cara(1).vertice(15).x = 0
            .cara(1).vertice(15).y = 0.19685
            .cara(1).vertice(15).z = 0
            .cara(1).vertice(16).x = 0
            .cara(1).vertice(16).y = 0
            .cara(1).vertice(16).z = 0

            ' Cap at z = 0.5588 with the same 16 outline points in reverse cyclic order, so it
            ' faces opposite to face 1. Any change to the outline has to be made identically in
            ' both caps and in the side faces that repeat those points.
            .cara(2).numero_de_vertices = 16
            .cara(2).vertice(1).x = 0.193675
            .cara(2).vertice(1).y = -0.127
            .cara(2).vertice(1).z = 0.5588
            .cara(2).vertice(2).x = 0.130175
            .cara(2).vertice(2).y = -0.127
            .cara(2).vertice(2).z = 0.5588
            .cara(2).vertice(3).x = 0
            .cara(2).vertice(3).y = 0
            .cara(2).vertice(3).z = 0.5588
            .cara(2).vertice(4).x = 0
            .cara(2).vertice(4).y = 0.19685
            .cara(2).vertice(4).z = 0.5588
            .cara(2).vertice(5).x = 0.193675
            .cara(2).vertice(5).y = 0.19685
            .cara(2).vertice(5).z = 0.5588
            .cara(2).vertice(6).x = 0.201392503592144
            .cara(2).vertice(6).y = 0.170533290495692
            .cara(2).vertice(6).z = 0.5588
            .cara(2).vertice(7).x = 0.207735326794241
            .cara(2).vertice(7).y = 0.143851880213328
            .cara(2).vertice(7).z = 0.5588
            .cara(2).vertice(8).x = 0.212686411412074
            .cara(2).vertice(8).y = 0.116877525319541
            .cara(2).vertice(8).z = 0.5588
            .cara(2).vertice(9).x = 0.216232442150494
            .cara(2).vertice(9).y = 0.0896827698172187
            .cara(2).vertice(9).z = 0.5588
            .cara(2).vertice(10).x = 0.218363882423172
            .cara(2).vertice(10).y = 0.0623407504478872
            .cara(2).vertice(10).z = 0.5588
            .cara(2).vertice(11).x = 0.219075
            .cara(2).vertice(11).y = 0.0349249999999999
            .cara(2).vertice(11).z = 0.5588
            .cara(2).vertice(12).x = 0.218363882423172
            .cara(2).vertice(12).y = 0.00750924955211274
            .cara(2).vertice(12).z = 0.5588
            .cara(2).vertice(13).x = 0.216232442150494
            .cara(2).vertice(13).y = -0.0198327698172188
            .cara(2).vertice(13).z = 0.5588
            .cara(2).vertice(14).x = 0.212686411412074
            .cara(2).vertice(14).y = -0.047027525319541
            .cara(2).vertice(14).z = 0.5588
            .cara(2).vertice(15).x = 0.207735326794241
            .cara(2).vertice(15).y = -0.0740018802133279
            .cara(2).vertice(15).z = 0.5588
            .cara(2).vertice(16).x = 0.201392503592144
            .cara(2).vertice(16).y = -0.100683290495692
            .cara(2).vertice(16).z = 0.5588

            ' Faces 3 to 18 join consecutive outline points between z = 0 and z = 0.5588. Each
            ' repeats two points at both depths, so its x-y values must match the caps exactly or
            ' the edges will not meet. This face covers the bottom edge at y = -0.127.
            .cara(3).numero_de_vertices = 4
            .cara(3).vertice(1).x = 0.193675
            .cara(3).vertice(1).y = -0.127
            .cara(3).vertice(1).z = 0
            .cara(3).vertice(2).x = 0.130175
            .cara(3).vertice(2).y = -0.127
            .cara(3).vertice(2).z = 0
            .cara(3).vertice(3).x = 0.130175
            .cara(3).vertice(3).y = -0.127
            .cara(3).vertice(3).z = 0.5588
            .cara(3).vertice(4).x = 0.193675
            .cara(3).vertice(4).y = -0.127
            .cara(3).vertice(4).z = 0.5588

            ' The 12 arc strips begin here. Face 4 joins outline vertices 2 and 3, and each
            ' following face moves one point along, until face 15 reaches the top corner at
            ' (0.193675, 0.19685).
            .cara(4).numero_de_vertices = 4
            .cara(4).vertice(1).x = 0.201392503592144
            .cara(4).vertice(1).y = -0.100683290495692
            .cara(4).vertice(1).z = 0
            .cara(4).vertice(2).x = 0.193675
            .cara(4).vertice(2).y = -0.127
            .cara(4).vertice(2).z = 0
            .cara(4).vertice(3).x = 0.193675
            .cara(4).vertice(3).y = -0.127
            .cara(4).vertice(3).z = 0.5588
            .cara(4).vertice(4).x = 0.201392503592144
            .cara(4).vertice(4).y = -0.100683290495692
            .cara(4).vertice(4).z = 0.5588

            .cara(5).numero_de_vertices = 4
            .cara(5).vertice(1).x = 0.207735326794241
            .cara(5).vertice(1).y = -0.0740018802133279
            .cara(5).vertice(1).z = 0
            .cara(5).vertice(2).x = 0.201392503592144
            .cara(5).vertice(2).y = -0.100683290495692
            .cara(5).vertice(2).z = 0
            .cara(5).vertice(3).x = 0.201392503592144
            .cara(5).vertice(3).y = -0.100683290495692
            .cara(5).vertice(3).z = 0.5588
            .cara(5).vertice(4).x = 0.207735326794241
            .cara(5).vertice(4).y = -0.0740018802133279
            .cara(5).vertice(4).z = 0.5588

            .cara(6).numero_de_vertices = 4
            .cara(6).vertice(1).x = 0.212686411412074
            .cara(6).vertice(1).y = -0.047027525319541
            .cara(6).vertice(1).z = 0
            .cara(6).vertice(2).x = 0.207735326794241
            .cara(6).vertice(2).y = -0.0740018802133279
            .cara(6).vertice(2).z = 0
            .cara(6).vertice(3).x = 0.207735326794241
            .cara(6).vertice(3).y = -0.0740018802133279
            .cara(6).vertice(3).z = 0.5588
            .cara(6).vertice(4).x = 0.212686411412074
            .cara(6).vertice(4).y = -0.047027525319541
            .cara(6).vertice(4).z = 0.5588

            .cara(7).numero_de_vertices = 4
            .cara(7).vertice(1).x = 0.216232442150494
            .cara(7).vertice(1).y = -0.0198327698172188
            .cara(7).vertice(1).z = 0
            .cara(7).vertice(2).x = 0.212686411412074
            .cara(7).vertice(2).y = -0.047027525319541
            .cara(7).vertice(2).z = 0
            .cara(7).vertice(3).x = 0.212686411412074
            .cara(7).vertice(3).y = -0.047027525319541
            .cara(7).vertice(3).z = 0.5588
            .cara(7).vertice(4).x = 0.216232442150494
            .cara(7).vertice(4).y = -0.0198327698172188
            .cara(7).vertice(4).z = 0.5588

            .cara(8).numero_de_vertices = 4
            .cara(8).vertice(1).x = 0.218363882423172
            .cara(8).vertice(1).y = 0.00750924955211274
            .cara(8).vertice(1).z = 0
            .cara(8).vertice(2).x = 0.216232442150494
            .cara(8).vertice(2).y = -0.0198327698172188
            .cara(8).vertice(2).z = 0
            .cara(8).vertice(3).x = 0.216232442150494
            .cara(8).vertice(3).y = -0.0198327698172188
            .cara(8).vertice(3).z = 0.5588
            .cara(8).vertice(4).x = 0.218363882423172
            .cara(8).vertice(4).y = 0.00750924955211274
            .cara(8).vertice(4).z = 0.5588

            .cara(9).numero_de_vertices = 4
            .cara(9).vertice(1).x = 0.219075
            .cara(9).vertice(1).y = 0.0349249999999999
            .cara(9).vertice(1).z = 0
            .cara(9).vertice(2).x = 0.218363882423172
            .cara(9).vertice(2).y = 0.00750924955211274
            .cara(9).vertice(2).z = 0
            .cara(9).vertice(3).x = 0.218363882423172
            .cara(9).vertice(3).y = 0.00750924955211274
            .cara(9).vertice(3).z = 0.5588
            .cara(9).vertice(4).x = 0.219075
            .cara(9).vertice(4).y = 0.0349249999999999
            .cara(9).vertice(4).z = 0.5588

            .cara(10).numero_de_vertices = 4
            .cara(10).vertice(1).x = 0.218363882423172
            .cara(10).vertice(1).y = 0.0623407504478872
            .cara(10).vertice(1).z = 0
            .cara(10).vertice(2).x = 0.219075
            .cara(10).vertice(2).y = 0.0349249999999999
            .cara(10).vertice(2).z = 0
            .cara(10).vertice(3).x = 0.219075
            .cara(10).vertice(3).y = 0.0349249999999999
            .cara(10).vertice(3).z = 0.5588
            .cara(10).vertice(4).x = 0.218363882423172
            .cara(10).vertice(4).y = 0.0623407504478872
            .cara(10).vertice(4).z = 0.5588

            .cara(11).numero_de_vertices = 4
            .cara(11).vertice(1).x = 0.216232442150494
            .cara(11).vertice(1).y = 0.0896827698172187
            .cara(11).vertice(1).z = 0
            .cara(11).vertice(2).x = 0.218363882423172
            .cara(11).vertice(2).y = 0.0623407504478872
            .cara(11).vertice(2).z = 0
            .cara(11).vertice(3).x = 0.218363882423172
            .cara(11).vertice(3).y = 0.0623407504478872
            .cara(11).vertice(3).z = 0.5588
            .cara(11).vertice(4).x = 0.216232442150494
            .cara(11).vertice(4).y = 0.0896827698172187
            .cara(11).vertice(4).z = 0.5588

            .cara(12).numero_de_vertices = 4
            .cara(12).vertice(1).x = 0.212686411412074
            .cara(12).vertice(1).y = 0.116877525319541
            .cara(12).vertice(1).z = 0
            .cara(12).vertice(2).x = 0.216232442150494
            .cara(12).vertice(2).y = 0.0896827698172187
            .cara(12).vertice(2).z = 0
            .cara(12).vertice(3).x = 0.216232442150494
            .cara(12).vertice(3).y = 0.0896827698172187
            .cara(12).vertice(3).z = 0.5588
            .cara(12).vertice(4).x = 0.212686411412074
            .cara(12).vertice(4).y = 0.116877525319541
            .cara(12).vertice(4).z = 0.5588

            .cara(13).numero_de_vertices = 4
            .cara(13).vertice(1).x = 0.207735326794241
            .cara(13).vertice(1).y = 0.143851880213328
            .cara(13).vertice(1).z = 0
            .cara(13).vertice(2).x = 0.212686411412074
            .cara(13).vertice(2).y = 0.116877525319541
            .cara(13).vertice(2).z = 0
            .cara(13).vertice(3).x = 0.212686411412074
            .cara(13).vertice(3).y = 0.116877525319541
            .cara(13).vertice(3).z = 0.5588
            .cara(13).vertice(4).x = 0.207735326794241
            .cara(13).vertice(4).y = 0.143851880213328
            .cara(13).vertice(4).z = 0.5588

            .cara(14).numero_de_vertices = 4
            .cara(14).vertice(1).x = 0.201392503592144
            .cara(14).vertice(1).y = 0.170533290495692
            .cara(14).vertice(1).z = 0
            .cara(14).vertice(2).x = 0.207735326794241
            .cara(14).vertice(2).y = 0.143851880213328
            .cara(14).vertice(2).z = 0
            .cara(14).vertice(3).x = 0.207735326794241
            .cara(14).vertice(3).y = 0.143851880213328
            .cara(14).vertice(3).z = 0.5588
            .cara(14).vertice(4).x = 0.201392503592144
            .cara(14).vertice(4).y = 0.170533290495692
            .cara(14).vertice(4).z = 0.5588


            ' Last arc strip, ending at the corner where the arc meets the top edge.
            .cara(15).numero_de_vertices = 4
            .cara(15).vertice(1).x = 0.193675
            .cara(15).vertice(1).y = 0.19685
            .cara(15).vertice(1).z = 0
            .cara(15).vertice(2).x = 0.201392503592144
            .cara(15).vertice(2).y = 0.170533290495692
            .cara(15).vertice(2).z = 0
            .cara(15).vertice(3).x = 0.201392503592144
            .cara(15).vertice(3).y = 0.170533290495692
            .cara(15).vertice(3).z = 0.5588
            .cara(15).vertice(4).x = 0.193675
            .cara(15).vertice(4).y = 0.19685
            .cara(15).vertice(4).z = 0.5588


            ' Faces 16 to 18 close the remaining outline edges: the top at y = 0.19685, the side
            ' at x = 0, and the slanted strip.
            .cara(16).numero_de_vertices = 4
            .cara(16).vertice(1).x = 0
            .cara(16).vertice(1).y = 0.19685
            .cara(16).vertice(1).z = 0
            .cara(16).vertice(2).x = 0.193675
            .cara(16).vertice(2).y = 0.19685
            .cara(16).vertice(2).z = 0
            .cara(16).vertice(3).x = 0.193675
            .cara(16).vertice(3).y = 0.19685
            .cara(16).vertice(3).z = 0.5588
            .cara(16).vertice(4).x = 0
            .cara(16).vertice(4).y = 0.19685
            .cara(16).vertice(4).z = 0.5588


            ' Side in the plane x = 0, from the origin up to y = 0.19685 over the full depth.
            .cara(17).numero_de_vertices = 4
            .cara(17).vertice(1).x = 0
            .cara(17).vertice(1).y = 0
            .cara(17).vertice(1).z = 0
            .cara(17).vertice(2).x = 0
            .cara(17).vertice(2).y = 0.19685
            .cara(17).vertice(2).z = 0
            .cara(17).vertice(3).x = 0
            .cara(17).vertice(3).y = 0.19685
            .cara(17).vertice(3).z = 0.5588
            .cara(17).vertice(4).x = 0
            .cara(17).vertice(4).y = 0
            .cara(17).vertice(4).z = 0.5588

            ' Slanted strip from the origin to (0.130175, -0.127), which links the x = 0 side back
            ' to the bottom edge of face 3.
            .cara(18).numero_de_vertices = 4
            .cara(18).vertice(1).x = 0.130175
            .cara(18).vertice(1).y = -0.127
            .cara(18).vertice(1).z = 0
            .cara(18).vertice(2).x = 0
            .cara(18).vertice(2).y = 0
            .cara(18).vertice(2).z = 0
            .cara(18).vertice(3).x = 0
            .cara(18).vertice(3).y = 0
            .cara(18).vertice(3).z = 0.5588
            .cara(18).vertice(4).x = 0.130175
            .cara(18).vertice(4).y = -0.127
            .cara(18).vertice(4).z = 0.5588

        End With


        'Hay que pasar las caras de orientacion clockwise a ccw
        Dim f1 As Integer
        Dim v1 As Integer

        ' This pass swaps y and z, not x and y as in os100, so after it the 0..0.5588 depth lies
        ' along y and the outline's -0.127..0.19685 span lies along z. For example, (0.193675,
        ' -0.127, 0.5588) becomes (0.193675, 0.5588, -0.127). Swapping two axes mirrors the shape,
        ' which reverses each face's turning sense.
        For f1 = 1 To aux2.numero_de_caras
            For v1 = 1 To aux2.cara(f1).numero_de_vertices
                ' ay keeps the original z, because the next line overwrites it before y receives
                ' it.
                Dim ay As Double = aux2.cara(f1).vertice(v1).z

                aux2.cara(f1).vertice(v1).z = aux2.cara(f1).vertice(v1).y
                aux2.cara(f1).vertice(v1).y = ay
            Next
        Next

        ' Called once, after every vertex has been swapped, so it works on the layout with the
        ' depth along y. Unlike os100, no fixed offsets are applied to this box here.
        aux2.centrar_caja_en_Y()

    End Sub

End Class
