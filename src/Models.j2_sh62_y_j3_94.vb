' Registers three models in the shared speakerModel table, one per private subroutine. Each sub
' raises the shared counter numero_de_modelos_speaker and builds a Model in the new slot. It then
' sets weight, power rating and list index, and passes a StringReader over an embedded text
' resource to lee_txt_y_cargalo_a_modelo_caja_numeroVERSION2_SPL with that slot number, so the
' loader fills the same entry. After loading, each sub writes the cabinet outline into .forma as
' flat polygonal faces; sh62 and j3_94 then mirror and shift every vertex, while j2's coordinates
' are already placed around the origin. The slot a model gets depends on how many models were
' registered before the call.
Partial Public Class Models

    ''' <summary>
    ''' Registers the first of the three models and gives it an eight-face cabinet, plus a fixed
    ''' maximum SPL and high-band reductions that the other two subs do not set.
    ''' </summary>
    Private Shared Sub j2()
        ' The counter is raised before use, so it always names the last filled slot; calling this
        ' sub twice would register a second copy in a new slot. The speakerModel slot must already
        ' exist, because nothing here grows the table.
        numero_de_modelos_speaker = numero_de_modelos_speaker + 1
        Dim n As Integer = numero_de_modelos_speaker
        speakerModel(n) = New Model("J2")
        ' The weight literal is multiplied by factorLibrasKg before setPesoKg, so it is given in
        ' the unit that factor converts from, not in kilograms.
        speakerModel(n).setPesoKg(600 * factorLibrasKg)
        speakerModel(n).setPowerRating(0)
        ' The model keeps its own slot number so later code can map it back to its speakerModel
        ' entry.
        speakerModel(n).numeroDeListaEnDirect = n
        ' Only j2 calls setMaxSpl; sh62 and j3_94 keep whatever value Model or the loader leaves.
        speakerModel(n).setMaxSpl(152)
        Dim reader As System.IO.StringReader
        reader = New System.IO.StringReader(My.Resources.J2c)
        ' The Model must already sit in slot n when this runs, because the loader is given only
        ' the index and the reader, not the object.
        lee_txt_y_cargalo_a_modelo_caja_numeroVERSION2_SPL(reader, n)
        reader.Close()
        With speakerModel(n)
            ' These run after the loader, so if the resource text also sets these bands, the
            ' values written here win. Each band index comes from get_numero_de_frecuencia_iso, so
            ' the frequency literal must be one that function recognises.
            .reduccion_frecuencia(get_numero_de_frecuencia_iso(8000)) = -2
            .reduccion_frecuencia(get_numero_de_frecuencia_iso(10000)) = -4
            .reduccion_frecuencia(get_numero_de_frecuencia_iso(12500)) = -2.5
            .reduccion_frecuencia(get_numero_de_frecuencia_iso(16000)) = -4
            With .forma
                ' The eight faces form a closed prism: a hexagon in the x-y plane, extruded along
                ' z from -0.765 to 0.765. Faces 2 and 6 are the two hexagonal caps, and the other
                ' six are the rectangular sides joining matching hexagon edges. No recentring loop
                ' follows, because y already spans -0.57 to 0.57 and z -0.765 to 0.765; x runs
                ' from -0.23 to 0.48.
                .numero_de_caras = 8
                'front
                .cara(1).numero_de_vertices = 4
                ' Plane x = 0.48, the widest side of the hexagon, spanning the full y and z
                ' extents.
                .cara(1).vertice(1).x = 0.48
                .cara(1).vertice(1).y = -0.57
                .cara(1).vertice(1).z = 0.765
                .cara(1).vertice(2).x = 0.48
                .cara(1).vertice(2).y = 0.57
                .cara(1).vertice(2).z = 0.765

                .cara(1).vertice(3).x = 0.48
                .cara(1).vertice(3).y = 0.57
                .cara(1).vertice(3).z = -0.765

                .cara(1).vertice(4).x = 0.48
                .cara(1).vertice(4).y = -0.57
                .cara(1).vertice(4).z = -0.765

                'lateral
                .cara(2).numero_de_vertices = 6
                ' Cap at z = 0.765. Its corners trace the hexagon (0.48,0.57), (0.48,-0.57),
                ' (0.19,-0.57), (-0.23,-0.165), (-0.23,0.165), (0.19,0.57), so the shape narrows
                ' from 1.14 to 0.33 in y as x drops from 0.19 to -0.23.
                .cara(2).vertice(1).x = 0.48
                .cara(2).vertice(1).y = 0.57
                .cara(2).vertice(1).z = 0.765

                .cara(2).vertice(2).x = 0.48
                .cara(2).vertice(2).y = -0.57
                .cara(2).vertice(2).z = 0.765

                .cara(2).vertice(3).x = 0.19
                .cara(2).vertice(3).y = -0.57
                .cara(2).vertice(3).z = 0.765

                .cara(2).vertice(4).x = -0.23
                .cara(2).vertice(4).y = -0.165
                .cara(2).vertice(4).z = 0.765

                .cara(2).vertice(5).x = -0.23
                .cara(2).vertice(5).y = 0.165
                .cara(2).vertice(5).z = 0.765

                .cara(2).vertice(6).x = 0.19
                .cara(2).vertice(6).y = 0.57
                .cara(2).vertice(6).z = 0.765

                'arriba
                .cara(3).numero_de_vertices = 4
                ' Plane y = 0.57, joining hexagon corners (0.19,0.57) and (0.48,0.57) along the
                ' full z depth.
                .cara(3).vertice(1).x = 0.19
                .cara(3).vertice(1).y = 0.57
                .cara(3).vertice(1).z = 0.765

                .cara(3).vertice(2).x = 0.19
                .cara(3).vertice(2).y = 0.57
                .cara(3).vertice(2).z = -0.765

                .cara(3).vertice(3).x = 0.48
                .cara(3).vertice(3).y = 0.57
                .cara(3).vertice(3).z = -0.765

                .cara(3).vertice(4).x = 0.48
                .cara(3).vertice(4).y = 0.57
                .cara(3).vertice(4).z = 0.765


                'inclinado
                .cara(4).numero_de_vertices = 4
                ' Slanted side from (0.19, 0.57) down to (-0.23, 0.165), i.e. 0.42 in x for 0.405
                ' in y, run along the whole z depth.
                .cara(4).vertice(1).x = 0.19
                .cara(4).vertice(1).y = 0.57
                .cara(4).vertice(1).z = -0.765

                .cara(4).vertice(2).x = 0.19
                .cara(4).vertice(2).y = 0.57
                .cara(4).vertice(2).z = 0.765

                .cara(4).vertice(3).x = -0.23
                .cara(4).vertice(3).y = 0.165
                .cara(4).vertice(3).z = 0.765

                .cara(4).vertice(4).x = -0.23
                .cara(4).vertice(4).y = 0.165
                .cara(4).vertice(4).z = -0.765

                'atras
                .cara(5).numero_de_vertices = 4
                ' Plane y = -0.57, the mirror in y of face 3.
                .cara(5).vertice(1).x = 0.48
                .cara(5).vertice(1).y = -0.57
                .cara(5).vertice(1).z = -0.765

                .cara(5).vertice(2).x = 0.19
                .cara(5).vertice(2).y = -0.57
                .cara(5).vertice(2).z = -0.765

                .cara(5).vertice(3).x = 0.19
                .cara(5).vertice(3).y = -0.57
                .cara(5).vertice(3).z = 0.765

                .cara(5).vertice(4).x = 0.48
                .cara(5).vertice(4).y = -0.57
                .cara(5).vertice(4).z = 0.765


                'fondo
                .cara(6).numero_de_vertices = 6
                ' Cap at z = -0.765 with the same hexagon as face 2, listed starting from a
                ' different corner.
                .cara(6).vertice(1).x = 0.19
                .cara(6).vertice(1).y = -0.57
                .cara(6).vertice(1).z = -0.765

                .cara(6).vertice(2).x = 0.48
                .cara(6).vertice(2).y = -0.57
                .cara(6).vertice(2).z = -0.765

                .cara(6).vertice(3).x = 0.48
                .cara(6).vertice(3).y = 0.57
                .cara(6).vertice(3).z = -0.765

                .cara(6).vertice(4).x = 0.19
                .cara(6).vertice(4).y = 0.57
                .cara(6).vertice(4).z = -0.765

                .cara(6).vertice(5).x = -0.23
                .cara(6).vertice(5).y = 0.165
                .cara(6).vertice(5).z = -0.765

                .cara(6).vertice(6).x = -0.23
                .cara(6).vertice(6).y = -0.165
                .cara(6).vertice(6).z = -0.765

                'debajo1
                .cara(7).numero_de_vertices = 4
                ' Mirror in y of face 4, from (0.19, -0.57) to (-0.23, -0.165).
                .cara(7).vertice(1).x = -0.23
                .cara(7).vertice(1).y = -0.165
                .cara(7).vertice(1).z = -0.765

                .cara(7).vertice(2).x = -0.23
                .cara(7).vertice(2).y = -0.165
                .cara(7).vertice(2).z = 0.765

                .cara(7).vertice(3).x = 0.19
                .cara(7).vertice(3).y = -0.57
                .cara(7).vertice(3).z = 0.765

                .cara(7).vertice(4).x = 0.19
                .cara(7).vertice(4).y = -0.57
                .cara(7).vertice(4).z = -0.765

                'debajo2
                .cara(8).numero_de_vertices = 4
                ' Plane x = -0.23, the narrowest side of the hexagon, 0.33 high in y.
                .cara(8).vertice(1).x = -0.23
                .cara(8).vertice(1).y = -0.165
                .cara(8).vertice(1).z = 0.765

                .cara(8).vertice(2).x = -0.23
                .cara(8).vertice(2).y = -0.165
                .cara(8).vertice(2).z = -0.765

                .cara(8).vertice(3).x = -0.23
                .cara(8).vertice(3).y = 0.165
                .cara(8).vertice(3).z = -0.765

                .cara(8).vertice(4).x = -0.23
                .cara(8).vertice(4).y = 0.165
                .cara(8).vertice(4).z = 0.765


            End With
        End With

    End Sub

    ''' <summary>
    ''' Registers the second model; its cabinet is drawn in a local frame with one corner at the
    ''' origin and is then mirrored and recentred by the loop at the end of the sub.
    ''' </summary>
    Private Shared Sub sh62()
        numero_de_modelos_speaker = numero_de_modelos_speaker + 1
        Dim n As Integer = numero_de_modelos_speaker
        speakerModel(n) = New Model("SH62")
        ' Same scaling as in j2: the literal is multiplied by factorLibrasKg.
        speakerModel(n).setPesoKg(235 * factorLibrasKg)
        speakerModel(n).setPowerRating(0)
        speakerModel(n).numeroDeListaEnDirect = n

        Dim reader As System.IO.StringReader
        ' The resource name differs from the sub name; the loader only sees the text read from it.
        reader = New System.IO.StringReader(My.Resources.xd62)

        lee_txt_y_cargalo_a_modelo_caja_numeroVERSION2_SPL(reader, n)
        reader.Close()
        With speakerModel(n)
            With .forma
                ' cara 1, inclinada

                .numero_de_caras = 9
                .cara(1).numero_de_vertices = 3
                ' Triangles 1, 7, 8 and 9 all meet at the point near (0, 0.4374, 0.2722). That
                ' point also has x of about zero, so together the four triangles tile the x ≈ 0
                ' side as a flat fan rather than a raised one.
                .cara(1).vertice(1).x = 0
                .cara(1).vertice(1).y = 0.877697
                .cara(1).vertice(1).z = -2.25597318603832E-16

                .cara(1).vertice(2).x = -1.80477854883065E-16
                .cara(1).vertice(2).y = 0.877697
                .cara(1).vertice(2).z = 0.5461

                .cara(1).vertice(3).x = -8.99460918076631E-17
                .cara(1).vertice(3).y = 0.437424386457056
                .cara(1).vertice(3).z = 0.272163921540347
                ' cara 2, lado grande

                .cara(2).numero_de_vertices = 4
                ' Plane z = 0.5461, a rectangle 0.6394 wide in x and 0.8834 tall in y, from y =
                ' -0.005715 to 0.877697.
                .cara(2).vertice(1).x = 0.6394417909132
                .cara(2).vertice(1).y = 0.877697
                .cara(2).vertice(1).z = 0.5461


                .cara(2).vertice(2).x = 0.6394417909132
                .cara(2).vertice(2).y = -0.00571500000000053
                .cara(2).vertice(2).z = 0.5461

                .cara(2).vertice(3).x = -1.80477854883065E-16
                .cara(2).vertice(3).y = -0.00571500000000053
                .cara(2).vertice(3).z = 0.5461

                .cara(2).vertice(4).x = -1.80477854883065E-16
                .cara(2).vertice(4).y = 0.877697
                .cara(2).vertice(4).z = 0.5461
                ' cara 3, muy finita de la derecha delante

                .cara(3).numero_de_vertices = 4
                ' Thin slanted strip between the edge at y = -0.005715, z = 0.5461 and the edge at
                ' y = 0, z = 0, closing the bottom between faces 2 and 4.
                .cara(3).vertice(1).x = 0.6394417909132

                .cara(3).vertice(1).y = -0.00571500000000053
                .cara(3).vertice(1).z = 0.5461


                .cara(3).vertice(2).x = 0.6394417909132
                .cara(3).vertice(2).y = 0
                .cara(3).vertice(2).z = 0

                .cara(3).vertice(3).x = 0
                .cara(3).vertice(3).y = 0
                .cara(3).vertice(3).z = 0

                .cara(3).vertice(4).x = -1.80477854883065E-16
                .cara(3).vertice(4).y = -0.00571500000000053
                .cara(3).vertice(4).z = 0.5461
                ' cara 4, lado grande debajo
                .cara(4).numero_de_vertices = 4
                ' Plane z ≈ 0, opposite face 2, covering y from 0 to 0.877697.
                .cara(4).vertice(1).x = 0.6394417909132
                .cara(4).vertice(1).y = 0
                .cara(4).vertice(1).z = 0

                .cara(4).vertice(2).x = 0.6394417909132
                .cara(4).vertice(2).y = 0.877697
                .cara(4).vertice(2).z = -2.25597318603832E-16

                .cara(4).vertice(3).x = 0
                .cara(4).vertice(3).y = 0.877697
                .cara(4).vertice(3).z = -2.25597318603832E-16

                .cara(4).vertice(4).x = 0
                .cara(4).vertice(4).y = 0
                .cara(4).vertice(4).z = 0
                ' cara 5, planta

                .cara(5).numero_de_vertices = 4
                ' Plane y = 0.877697, closing the top of the box across x and z.
                .cara(5).vertice(1).x = 0.6394417909132
                .cara(5).vertice(1).y = 0.877697
                .cara(5).vertice(1).z = -2.25597318603832E-16
                .cara(5).vertice(2).x = 0.6394417909132
                .cara(5).vertice(2).y = 0.877697
                .cara(5).vertice(2).z = 0.5461
                .cara(5).vertice(3).x = -1.80477854883065E-16
                .cara(5).vertice(3).y = 0.877697
                .cara(5).vertice(3).z = 0.5461
                .cara(5).vertice(4).x = 0
                .cara(5).vertice(4).y = 0.877697
                .cara(5).vertice(4).z = -2.25597318603832E-16
                ' cara 6, lado pequeño

                .cara(6).numero_de_vertices = 4
                ' Plane x = 0.6394, the side opposite the fan of triangles. It has four corners
                ' because the bottom edge is the slanted one shared with face 3.
                .cara(6).vertice(1).x = 0.6394417909132
                .cara(6).vertice(1).y = 0.877697
                .cara(6).vertice(1).z = 0.5461

                .cara(6).vertice(2).x = 0.6394417909132
                .cara(6).vertice(2).y = 0.877697
                .cara(6).vertice(2).z = -2.25597318603832E-16

                .cara(6).vertice(3).x = 0.6394417909132
                .cara(6).vertice(3).y = 0
                .cara(6).vertice(3).z = 0

                .cara(6).vertice(4).x = 0.6394417909132
                .cara(6).vertice(4).y = -0.00571500000000053
                .cara(6).vertice(4).z = 0.5461
                ' cara 7, lado chiquitin

                .cara(7).numero_de_vertices = 3
                ' Lower-left triangle of the x ≈ 0 fan, between the y = 0.877697 corner, the
                ' shared centre point and the origin.
                .cara(7).vertice(1).x = 0
                .cara(7).vertice(1).y = 0.877697
                .cara(7).vertice(1).z = -2.25597318603832E-16

                .cara(7).vertice(2).x = -8.99460918076631E-17
                .cara(7).vertice(2).y = 0.437424386457056

                .cara(7).vertice(2).z = 0.272163921540347
                .cara(7).vertice(3).x = 0
                .cara(7).vertice(3).y = 0
                .cara(7).vertice(3).z = 0
                ' lado agujerillos pequeño
                .cara(8).numero_de_vertices = 3

                ' Bottom triangle of the fan, between the two lower corners and the centre point.
                .cara(8).vertice(1).x = -1.80477854883065E-16
                .cara(8).vertice(1).y = -0.00571500000000053
                .cara(8).vertice(1).z = 0.5461

                .cara(8).vertice(2).x = 0
                .cara(8).vertice(2).y = 0
                .cara(8).vertice(2).z = 0

                .cara(8).vertice(3).x = -8.99460918076631E-17
                .cara(8).vertice(3).y = 0.437424386457056

                .cara(8).vertice(3).z = 0.272163921540347
                ' lado agujerillos grande
                .cara(9).numero_de_vertices = 3

                ' Upper triangle of the fan, between the z = 0.5461 corners and the centre point.
                .cara(9).vertice(1).x = -1.80477854883065E-16
                .cara(9).vertice(1).y = -0.00571500000000053
                .cara(9).vertice(1).z = 0.5461

                .cara(9).vertice(2).x = -8.99460918076631E-17
                .cara(9).vertice(2).y = 0.437424386457056

                .cara(9).vertice(2).z = 0.272163921540347

                .cara(9).vertice(3).x = -1.80477854883065E-16
                .cara(9).vertice(3).y = 0.877697
                .cara(9).vertice(3).z = 0.5461

                ' Walks only the declared faces and vertices, so a face added above without
                ' raising numero_de_caras, or a vertex beyond numero_de_vertices, would stay in
                ' the local frame. Example: corner (0.6394, 0.877697, 0.5461) becomes (-0.6394,
                ' 0.442697, 0.2711), and the origin becomes (0, -0.435, -0.275).
                For i As Integer = 1 To .numero_de_caras
                    For j As Integer = 1 To .cara(i).numero_de_vertices
                        ' Negating x mirrors the shape, which also reverses the turning direction
                        ' of each face's vertex order. x then runs from -0.6394 to 0 instead of
                        ' being centred.
                        .cara(i).vertice(j).x = -.cara(i).vertice(j).x
                        ' The offsets put the box roughly around the origin: y goes from
                        ' -0.005715..0.877697 to -0.440715..0.442697, and z from 0..0.5461 to
                        ' -0.275..0.2711.
                        .cara(i).vertice(j).y = .cara(i).vertice(j).y - 0.435
                        .cara(i).vertice(j).z = .cara(i).vertice(j).z - 0.275
                    Next
                Next

            End With
        End With
    End Sub
    ''' <summary>
    ''' Registers the third model: a rectangular box whose x = 0 side holds a recessed pocket. It is
    ''' built in a local frame and then mirrored and recentred like sh62.
    ''' </summary>
    Private Shared Sub j3_94()
        numero_de_modelos_speaker = numero_de_modelos_speaker + 1
        Dim n As Integer = numero_de_modelos_speaker
        speakerModel(n) = New Model("J3-94")
        ' Same scaling as in the other subs: the literal is multiplied by factorLibrasKg.
        speakerModel(n).setPesoKg(196.859 * factorLibrasKg)
        speakerModel(n).setPowerRating(0)
        speakerModel(n).numeroDeListaEnDirect = n
        Dim reader As System.IO.StringReader
        reader = New System.IO.StringReader(My.Resources.j3_94)

        lee_txt_y_cargalo_a_modelo_caja_numeroVERSION2_SPL(reader, n)
        reader.Close()
        With speakerModel(n)
            With .forma
                ' Five faces are outer planes of a 0.762 × 0.9144 × 1.2192 box. The remaining five
                ' replace the x = 0 side with a pocket whose flat bottom lies 0.3286125 deep. The
                ' cara collection must hold at least ten faces.
                .numero_de_caras = 10
                ' cara 1 bajolinea, grande
                .cara(1).numero_de_vertices = 4
                ' Plane z = 1.2192, spanning the full x and y extents.
                .cara(1).vertice(1).x = 0.762
                .cara(1).vertice(1).y = 0.9144
                .cara(1).vertice(1).z = 1.2192
                .cara(1).vertice(2).x = 0.762
                .cara(1).vertice(2).y = 0
                .cara(1).vertice(2).z = 1.2192

                .cara(1).vertice(3).x = 0
                .cara(1).vertice(3).y = 0
                .cara(1).vertice(3).z = 1.2192

                .cara(1).vertice(4).x = 0
                .cara(1).vertice(4).y = 0.9144
                .cara(1).vertice(4).z = 1.2192

                ' cara 2 fondo, planta
                .cara(2).numero_de_vertices = 4
                ' Plane y = 0.9144, spanning the full x and z extents.
                .cara(2).vertice(1).x = 0
                .cara(2).vertice(1).y = 0.9144
                .cara(2).vertice(1).z = 0

                .cara(2).vertice(2).x = 0.762
                .cara(2).vertice(2).y = 0.9144
                .cara(2).vertice(2).z = 0

                .cara(2).vertice(3).x = 0.762
                .cara(2).vertice(3).y = 0.9144
                .cara(2).vertice(3).z = 1.2192

                .cara(2).vertice(4).x = 0
                .cara(2).vertice(4).y = 0.9144
                .cara(2).vertice(4).z = 1.2192

                ' cara 3 frente
                .cara(3).numero_de_vertices = 4
                ' Plane y = 0, opposite face 2.
                .cara(3).vertice(1).x = 0.762
                .cara(3).vertice(1).y = 0
                .cara(3).vertice(1).z = 0

                .cara(3).vertice(2).x = 0
                .cara(3).vertice(2).y = 0
                .cara(3).vertice(2).z = 0

                .cara(3).vertice(3).x = 0
                .cara(3).vertice(3).y = 0
                .cara(3).vertice(3).z = 1.2192

                .cara(3).vertice(4).x = 0.762
                .cara(3).vertice(4).y = 0
                .cara(3).vertice(4).z = 1.2192

                ' cara 4 lateral inclinada con midrange
                .cara(4).numero_de_vertices = 4
                ' Bottom of the pocket in the plane x = 0.3286125: a rectangle from y 0.4044 to
                ' 0.5076 and z 0.2273 to 0.9906. Faces 5, 8, 9 and 10 each join one of its edges
                ' to the matching edge of the x = 0 outline.
                .cara(4).vertice(1).x = 0.3286125
                .cara(4).vertice(1).y = 0.404417408773398
                .cara(4).vertice(1).z = 0.227263852586904

                .cara(4).vertice(2).x = 0.3286125
                .cara(4).vertice(2).y = 0.507604908773398
                .cara(4).vertice(2).z = 0.227263852586904

                .cara(4).vertice(3).x = 0.3286125
                .cara(4).vertice(3).y = 0.507604908773398
                .cara(4).vertice(3).z = 0.9906

                .cara(4).vertice(4).x = 0.3286125
                .cara(4).vertice(4).y = 0.404417408773398
                .cara(4).vertice(4).z = 0.9906


                ' cara 5 inclinada sin driver
                .cara(5).numero_de_vertices = 4
                ' Pocket wall joining the outer edge at z = 1.2192 to the inner edge at z =
                ' 0.9906.
                .cara(5).vertice(1).x = 0
                .cara(5).vertice(1).y = 0.9144
                .cara(5).vertice(1).z = 1.2192

                .cara(5).vertice(2).x = 0.3286125
                .cara(5).vertice(2).y = 0.507604908773398
                .cara(5).vertice(2).z = 0.9906

                .cara(5).vertice(3).x = 0.3286125
                .cara(5).vertice(3).y = 0.404417408773398
                .cara(5).vertice(3).z = 0.9906

                .cara(5).vertice(4).x = 0
                .cara(5).vertice(4).y = 0
                .cara(5).vertice(4).z = 1.2192

                ' cara 6 lado pequeño
                .cara(6).numero_de_vertices = 4

                ' Plane z = 0, opposite face 1.
                .cara(6).vertice(1).x = 0.762
                .cara(6).vertice(1).y = 0
                .cara(6).vertice(1).z = 0

                .cara(6).vertice(2).x = 0.762
                .cara(6).vertice(2).y = 0.9144
                .cara(6).vertice(2).z = 0

                .cara(6).vertice(3).x = 0
                .cara(6).vertice(3).y = 0.9144
                .cara(6).vertice(3).z = 0

                .cara(6).vertice(4).x = 0
                .cara(6).vertice(4).y = 0
                .cara(6).vertice(4).z = 0

                ' cara 7, lado grande con midrange
                .cara(7).numero_de_vertices = 4
                ' Plane x = 0.762, the full side opposite the pocket.
                .cara(7).vertice(1).x = 0.762
                .cara(7).vertice(1).y = 0.9144
                .cara(7).vertice(1).z = 0


                .cara(7).vertice(2).x = 0.762
                .cara(7).vertice(2).y = 0
                .cara(7).vertice(2).z = 0

                .cara(7).vertice(3).x = 0.762
                .cara(7).vertice(3).y = 0
                .cara(7).vertice(3).z = 1.2192

                .cara(7).vertice(4).x = 0.762
                .cara(7).vertice(4).y = 0.9144
                .cara(7).vertice(4).z = 1.2192

                ' cara 8 agujerillos entrantes lado pequeño
                .cara(8).numero_de_vertices = 4
                ' Pocket wall joining the outer edge at y = 0 to the inner edge at y = 0.4044.
                .cara(8).vertice(1).x = 0
                .cara(8).vertice(1).y = 0
                .cara(8).vertice(1).z = 0

                .cara(8).vertice(2).x = 0.3286125
                .cara(8).vertice(2).y = 0.404417408773398
                .cara(8).vertice(2).z = 0.227263852586904

                .cara(8).vertice(3).x = 0.3286125
                .cara(8).vertice(3).y = 0.404417408773398
                .cara(8).vertice(3).z = 0.9906

                .cara(8).vertice(4).x = 0
                .cara(8).vertice(4).y = 0
                .cara(8).vertice(4).z = 1.2192

                ' cara 9 agujerillos entrantes
                .cara(9).numero_de_vertices = 4
                ' Pocket wall joining the outer edge at z = 0 to the inner edge at z = 0.2273.
                .cara(9).vertice(1).x = 0
                .cara(9).vertice(1).y = 0.9144
                .cara(9).vertice(1).z = 0

                .cara(9).vertice(2).x = 0.3286125
                .cara(9).vertice(2).y = 0.507604908773398
                .cara(9).vertice(2).z = 0.227263852586904

                .cara(9).vertice(3).x = 0.3286125
                .cara(9).vertice(3).y = 0.404417408773398
                .cara(9).vertice(3).z = 0.227263852586904

                .cara(9).vertice(4).x = 0
                .cara(9).vertice(4).y = 0
                .cara(9).vertice(4).z = 0

                ' cara 10 agujerillos entrantes
                .cara(10).numero_de_vertices = 4
                ' Pocket wall joining the outer edge at y = 0.9144 to the inner edge at y =
                ' 0.5076. With faces 5, 8 and 9 it closes the ring around face 4.
                .cara(10).vertice(1).x = 0.3286125
                .cara(10).vertice(1).y = 0.507604908773398
                .cara(10).vertice(1).z = 0.227263852586904

                .cara(10).vertice(2).x = 0
                .cara(10).vertice(2).y = 0.9144
                .cara(10).vertice(2).z = 0

                .cara(10).vertice(3).x = 0
                .cara(10).vertice(3).y = 0.9144
                .cara(10).vertice(3).z = 1.2192

                .cara(10).vertice(4).x = 0.3286125
                .cara(10).vertice(4).y = 0.507604908773398
                .cara(10).vertice(4).z = 0.9906

                ' Same transform as in sh62 with different offsets. Example: corner (0.762,
                ' 0.9144, 1.2192) becomes (-0.762, 0.4594, 0.6142), and the origin becomes (0,
                ' -0.455, -0.605). The pocket bottom ends up at x = -0.3286125.
                For i As Integer = 1 To .numero_de_caras
                    For j As Integer = 1 To .cara(i).numero_de_vertices
                        .cara(i).vertice(j).x = -.cara(i).vertice(j).x
                        ' Shifts y from 0..0.9144 to -0.455..0.4594, roughly centring the box.
                        .cara(i).vertice(j).y = .cara(i).vertice(j).y - 0.455
                        ' Shifts z from 0..1.2192 to -0.605..0.6142, roughly centring it.
                        .cara(i).vertice(j).z = .cara(i).vertice(j).z - 0.605
                    Next
                Next
            End With
        End With
    End Sub

End Class
