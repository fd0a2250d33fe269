' Registers two speaker cabinet models, SH64 and SH69, in the shared speakerModel table, each
' through its own private shared routine. Each routine increments the shared
' numero_de_modelos_speaker counter and uses the new value as the slot index, so the order of the
' calls decides which slot each model gets. After setting the level, weight and power limits, each
' routine passes the model's embedded text resource to lee_txt_y_cargalo_a_modelo_caja_numero for
' that same slot. It then writes the cabinet outline into forma as numbered polygon faces. Each
' outline is four triangles running from the corners of a rectangle at x≈0 to one inner point,
' plus a prism extruded along z that closes the rest of the box.
Partial Public Class Models


    ''' <summary>
    ''' Builds the SH64 entry: it takes the next free slot, sets limits, loads resource data, then
    ''' describes a cabinet 0.635 deep (x from 0 to -0.635), 0.86 tall (y ±0.43) and 0.67 wide (z
    ''' ±0.335) as ten faces.
    ''' </summary>
    Private Shared Sub sh64()
        ' The counter is incremented before it is read, so the slot used is the old count plus
        ' one. For example, with two models already registered this one lands in slot 3.
        ' speakerModel must be large enough for that index or the assignment below throws.
        numero_de_modelos_speaker += 1
        Dim speaker As Model
        Dim indice As Integer = numero_de_modelos_speaker
        speakerModel(indice) = New Model("SH64")
        ' Keeps the model's own record of its position equal to the array index used here.
        speakerModel(indice).numeroDeListaEnDirect = indice
        'referencia a la funcion para establecer límites. Si se pide mas de lo indicado, se hace saturar el limitador
        speakerModel(indice).setMaxSpl(146)
        ' Weight is 197 multiplied by factorLibrasKg rather than a literal kilogram value, so a
        ' new rated figure means changing the 197.
        speakerModel(indice).setPesoKg(factorLibrasKg * 197)
        speakerModel(indice).setPowerRating(1400)

        ' The embedded sh64 text is wrapped in a StringReader so the shared loader can consume it
        ' as a TextReader for slot indice. The reader is closed as soon as the loader returns.
        Dim reader As New System.IO.StringReader(My.Resources.sh64)
        ' The loader runs after the limits and before the geometry, so any face data it writes
        ' into forma is overwritten by the assignments below.
        Models.lee_txt_y_cargalo_a_modelo_caja_numero(reader, indice)
        reader.Close()
        speaker = speakerModel(indice)

        ' numero_de_caras and each numero_de_vertices say how many entries of cara and vertice are
        ' in use, with indexing starting at 1. Shared corners repeat identical literals so
        ' adjacent faces meet exactly, so edit every copy of a point together.
        With speakerModel(indice).forma
            .numero_de_caras = 10
            ' Faces 1 to 4 are triangles from the corners of the rectangle at x≈0 (y ±0.43, z
            ' ±0.335) to the single point (-0.55, 0, 0). Face 1 is the y = +0.43 side.
            .cara(1).numero_de_vertices = 3
            .cara(1).vertice(1).x = -0.0000000119209289106692
            .cara(1).vertice(1).y = 0.43
            .cara(1).vertice(1).z = -0.335
            .cara(1).vertice(2).x = -0.550000011920929
            .cara(1).vertice(2).y = 0
            .cara(1).vertice(2).z = 0
            .cara(1).vertice(3).x = -0.0000000119209289106692
            .cara(1).vertice(3).y = 0.43
            .cara(1).vertice(3).z = 0.335
            ' Face 2 is the z = -0.335 side of that pyramid.
            .cara(2).numero_de_vertices = 3
            .cara(2).vertice(1).x = -0.0000000119209289106692
            .cara(2).vertice(1).y = -0.43
            .cara(2).vertice(1).z = -0.335
            .cara(2).vertice(2).x = -0.550000011920929
            .cara(2).vertice(2).y = 0
            .cara(2).vertice(2).z = 0
            .cara(2).vertice(3).x = -0.0000000119209289106692
            .cara(2).vertice(3).y = 0.43
            .cara(2).vertice(3).z = -0.335
            ' Face 3 is the y = -0.43 side of the pyramid.
            .cara(3).numero_de_vertices = 3
            .cara(3).vertice(1).x = -0.0000000119209289106692
            .cara(3).vertice(1).y = -0.43
            .cara(3).vertice(1).z = 0.335
            .cara(3).vertice(2).x = -0.550000011920929
            .cara(3).vertice(2).y = 0
            .cara(3).vertice(2).z = 0
            .cara(3).vertice(3).x = -0.0000000119209289106692
            .cara(3).vertice(3).y = -0.43
            .cara(3).vertice(3).z = -0.335
            ' Face 4 is the z = +0.335 side, listed starting from the inner point.
            .cara(4).numero_de_vertices = 3
            .cara(4).vertice(1).x = -0.550000011920929
            .cara(4).vertice(1).y = 0
            .cara(4).vertice(1).z = 0
            .cara(4).vertice(2).x = -0.0000000119209289106692
            .cara(4).vertice(2).y = -0.43
            .cara(4).vertice(2).z = 0.335
            .cara(4).vertice(3).x = -0.0000000119209289106692
            .cara(4).vertice(3).y = 0.43
            .cara(4).vertice(3).z = 0.335
            ' Faces 5 to 10 close the cabinet, and none of them lies flat at x≈0 because the four
            ' triangles cover that end. Face 5 is the top at y = 0.43, a full-depth rectangle from
            ' x≈0 to -0.635.
            .cara(5).numero_de_vertices = 4
            .cara(5).vertice(1).x = -0.0000000119209289106692
            .cara(5).vertice(1).y = 0.43
            .cara(5).vertice(1).z = 0.335
            .cara(5).vertice(2).x = -0.635000011920929
            .cara(5).vertice(2).y = 0.43
            .cara(5).vertice(2).z = 0.335
            .cara(5).vertice(3).x = -0.635000011920929
            .cara(5).vertice(3).y = 0.43
            .cara(5).vertice(3).z = -0.335
            .cara(5).vertice(4).x = -0.0000000119209289106692
            .cara(5).vertice(4).y = 0.43
            .cara(5).vertice(4).z = -0.335
            ' Face 6 is the z = +0.335 side, a five-point outline whose bottom rear corner is cut
            ' from (-0.435, -0.43) to (-0.635, -0.23). That cut is a 0.2 by 0.2 chamfer.
            .cara(6).numero_de_vertices = 5
            .cara(6).vertice(1).x = -0.635000011920929
            .cara(6).vertice(1).y = 0.43
            .cara(6).vertice(1).z = 0.335
            .cara(6).vertice(2).x = -0.0000000119209289106692
            .cara(6).vertice(2).y = 0.43
            .cara(6).vertice(2).z = 0.335
            .cara(6).vertice(3).x = -0.0000000119209289106692
            .cara(6).vertice(3).y = -0.43
            .cara(6).vertice(3).z = 0.335
            .cara(6).vertice(4).x = -0.435000011920929
            .cara(6).vertice(4).y = -0.43
            .cara(6).vertice(4).z = 0.335
            .cara(6).vertice(5).x = -0.635000011920929
            .cara(6).vertice(5).y = -0.23
            .cara(6).vertice(5).z = 0.335
            ' Face 7 is the bottom at y = -0.43. It is only 0.435 deep because the chamfer takes
            ' the rear 0.2.
            .cara(7).numero_de_vertices = 4
            .cara(7).vertice(1).x = -0.435000011920929
            .cara(7).vertice(1).y = -0.43
            .cara(7).vertice(1).z = -0.335
            .cara(7).vertice(2).x = -0.435000011920929
            .cara(7).vertice(2).y = -0.43
            .cara(7).vertice(2).z = 0.335
            .cara(7).vertice(3).x = -0.0000000119209289106692
            .cara(7).vertice(3).y = -0.43
            .cara(7).vertice(3).z = 0.335
            .cara(7).vertice(4).x = -0.0000000119209289106692
            .cara(7).vertice(4).y = -0.43
            .cara(7).vertice(4).z = -0.335
            ' Face 8 is the sloped chamfer joining the bottom edge at x = -0.435 to the back edge
            ' at y = -0.23.
            .cara(8).numero_de_vertices = 4
            .cara(8).vertice(1).x = -0.435000011920929
            .cara(8).vertice(1).y = -0.43
            .cara(8).vertice(1).z = 0.335
            .cara(8).vertice(2).x = -0.435000011920929
            .cara(8).vertice(2).y = -0.43
            .cara(8).vertice(2).z = -0.335
            .cara(8).vertice(3).x = -0.635000011920929
            .cara(8).vertice(3).y = -0.23
            .cara(8).vertice(3).z = -0.335
            .cara(8).vertice(4).x = -0.635000011920929
            .cara(8).vertice(4).y = -0.23
            .cara(8).vertice(4).z = 0.335
            ' Face 9 is the back at x = -0.635, spanning y from -0.23 to 0.43, so it is 0.66 tall
            ' instead of the full 0.86.
            .cara(9).numero_de_vertices = 4
            .cara(9).vertice(1).x = -0.635000011920929
            .cara(9).vertice(1).y = -0.23
            .cara(9).vertice(1).z = -0.335
            .cara(9).vertice(2).x = -0.635000011920929
            .cara(9).vertice(2).y = 0.43
            .cara(9).vertice(2).z = -0.335
            .cara(9).vertice(3).x = -0.635000011920929
            .cara(9).vertice(3).y = 0.43
            .cara(9).vertice(3).z = 0.335
            .cara(9).vertice(4).x = -0.635000011920929
            .cara(9).vertice(4).y = -0.23
            .cara(9).vertice(4).z = 0.335
            ' Face 10 mirrors face 6 at z = -0.335, visiting the same five corners in reverse
            ' order.
            .cara(10).numero_de_vertices = 5
            .cara(10).vertice(1).x = -0.635000011920929
            .cara(10).vertice(1).y = 0.43
            .cara(10).vertice(1).z = -0.335
            .cara(10).vertice(2).x = -0.635000011920929
            .cara(10).vertice(2).y = -0.23
            .cara(10).vertice(2).z = -0.335
            .cara(10).vertice(3).x = -0.435000011920929
            .cara(10).vertice(3).y = -0.43
            .cara(10).vertice(3).z = -0.335
            .cara(10).vertice(4).x = -0.0000000119209289106692
            .cara(10).vertice(4).y = -0.43
            .cara(10).vertice(4).z = -0.335
            .cara(10).vertice(5).x = -0.0000000119209289106692
            .cara(10).vertice(5).y = 0.43
            .cara(10).vertice(5).z = -0.335
        End With
    End Sub

    ''' <summary>
    ''' Builds the SH69 entry the same way as sh64, but with its own limits and resource and an
    ''' eleven-face cabinet 0.43 deep (x from 0 to -0.43), 0.54 tall (y ±0.27) and 0.87 wide (z
    ''' ±0.435).
    ''' </summary>
    Private Shared Sub sh69()
        ' The slot rule is the same as in sh64: if the count starts at zero and sh64 runs first,
        ' sh64 takes slot 1 and this model takes slot 2.
        numero_de_modelos_speaker += 1
        Dim speaker As Model
        Dim indice As Integer = numero_de_modelos_speaker
        speakerModel(indice) = New Model("SH69")
        speakerModel(indice).numeroDeListaEnDirect = indice

        'referencia a la funcion para establecer límites. Si se pide mas de lo indicado, se hace saturar el limitador
        speakerModel(indice).setMaxSpl(136)
        ' Weight is 116 scaled by factorLibrasKg. The power rating of 1000 and maximum level of
        ' 136 are both below the SH64 figures.
        speakerModel(indice).setPesoKg(factorLibrasKg * 116)
        speakerModel(indice).setPowerRating(1000)
        ' The sh69 resource goes through the same loader into this slot before any geometry is
        ' written.
        Dim reader As New System.IO.StringReader(My.Resources.sh69)
        Models.lee_txt_y_cargalo_a_modelo_caja_numero(reader, indice)
        reader.Close()

        ' Datos geometricos para empezar a crear las coordenadas:

        speaker = speakerModel(indice)

        With speakerModel(indice).forma
            ' Unlike sh64, this routine also sets vertice_radiante, placing it at (-0.57, 0, 0).
            .vertice_radiante.y = 0
            .vertice_radiante.x = -0.570000003576279
            .vertice_radiante.z = 0

            ' The eleven faces are four pyramid triangles plus a seven-face prism whose x,y
            ' profile is a six-sided outline extruded from z = -0.435 to 0.435.
            .numero_de_caras = 11

            ' Faces 1 to 4 are triangles from the corners of the rectangle at x≈0 (y ±0.27, z
            ' ±0.435) to the point (-0.34, 0, 0). Face 1 is the y = +0.27 side.
            .cara(1).numero_de_vertices = 3
            .cara(1).vertice(1).x = -0.00000000357627866209853
            .cara(1).vertice(1).y = 0.27
            .cara(1).vertice(1).z = 0.435
            .cara(1).vertice(2).x = -0.34000000357627900
            .cara(1).vertice(2).y = 0
            .cara(1).vertice(2).z = 0
            .cara(1).vertice(3).x = -0.00000000357627866209853
            .cara(1).vertice(3).y = 0.27
            .cara(1).vertice(3).z = -0.435
            ' Face 2 is the z = +0.435 side, listed starting from the inner point.
            .cara(2).numero_de_vertices = 3
            .cara(2).vertice(1).x = -0.34000000357627900
            .cara(2).vertice(1).y = 0
            .cara(2).vertice(1).z = 0
            .cara(2).vertice(2).x = -0.00000000357627866209853
            .cara(2).vertice(2).y = 0.27
            .cara(2).vertice(2).z = 0.435
            .cara(2).vertice(3).x = -0.00000000357627866209853
            .cara(2).vertice(3).y = -0.27
            .cara(2).vertice(3).z = 0.435
            ' Face 3 is the y = -0.27 side of the pyramid.
            .cara(3).numero_de_vertices = 3
            .cara(3).vertice(1).x = -0.00000000357627866209853
            .cara(3).vertice(1).y = -0.27
            .cara(3).vertice(1).z = -0.435
            .cara(3).vertice(2).x = -0.34000000357627900
            .cara(3).vertice(2).y = 0
            .cara(3).vertice(2).z = 0
            .cara(3).vertice(3).x = -0.00000000357627866209853
            .cara(3).vertice(3).y = -0.27
            .cara(3).vertice(3).z = 0.435
            ' Face 4 is the z = -0.435 side, again starting from the inner point.
            .cara(4).numero_de_vertices = 3
            .cara(4).vertice(1).x = -0.34000000357627900
            .cara(4).vertice(1).y = 0
            .cara(4).vertice(1).z = 0
            .cara(4).vertice(2).x = -0.00000000357627866209853
            .cara(4).vertice(2).y = -0.27
            .cara(4).vertice(2).z = -0.435
            .cara(4).vertice(3).x = -0.00000000357627866209853
            .cara(4).vertice(3).y = 0.27
            .cara(4).vertice(3).z = -0.435
            ' Face 5 is the top strip at y = 0.27. It is only 0.1 deep, from x≈0 to -0.1, because
            ' the profile slopes inward after that.
            .cara(5).numero_de_vertices = 4
            .cara(5).vertice(1).x = -0.10000000357627900
            .cara(5).vertice(1).y = 0.27
            .cara(5).vertice(1).z = 0.435
            .cara(5).vertice(2).x = -0.00000000357627866209853
            .cara(5).vertice(2).y = 0.27
            .cara(5).vertice(2).z = 0.435
            .cara(5).vertice(3).x = -0.00000000357627866209853
            .cara(5).vertice(3).y = 0.27
            .cara(5).vertice(3).z = -0.435
            .cara(5).vertice(4).x = -0.10000000357627900
            .cara(5).vertice(4).y = 0.27
            .cara(5).vertice(4).z = -0.435
            ' Face 6 is the z = +0.435 hexagon: (0, 0.27), (-0.1, 0.27), (-0.43, 0.08), (-0.43,
            ' -0.08), (-0.1, -0.27), (0, -0.27). Each slope drops 0.19 in y over 0.33 in x.
            .cara(6).numero_de_vertices = 6
            .cara(6).vertice(1).x = -0.00000000357627866209853
            .cara(6).vertice(1).y = 0.27
            .cara(6).vertice(1).z = 0.435
            .cara(6).vertice(2).x = -0.10000000357627900
            .cara(6).vertice(2).y = 0.27
            .cara(6).vertice(2).z = 0.435
            .cara(6).vertice(3).x = -0.43000000357627900
            .cara(6).vertice(3).y = 0.08
            .cara(6).vertice(3).z = 0.435
            .cara(6).vertice(4).x = -0.43000000357627900
            .cara(6).vertice(4).y = -0.08
            .cara(6).vertice(4).z = 0.435
            .cara(6).vertice(5).x = -0.10000000357627900
            .cara(6).vertice(5).y = -0.27
            .cara(6).vertice(5).z = 0.435
            .cara(6).vertice(6).x = -0.00000000357627866209853
            .cara(6).vertice(6).y = -0.27
            .cara(6).vertice(6).z = 0.435
            ' Face 7 is the back at x = -0.43, only 0.16 tall (y ±0.08) where the two slopes end.
            .cara(7).numero_de_vertices = 4
            .cara(7).vertice(1).x = -0.43000000357627900
            .cara(7).vertice(1).y = -0.08
            .cara(7).vertice(1).z = -0.435
            .cara(7).vertice(2).x = -0.43000000357627900
            .cara(7).vertice(2).y = -0.08
            .cara(7).vertice(2).z = 0.435
            .cara(7).vertice(3).x = -0.43000000357627900
            .cara(7).vertice(3).y = 0.08
            .cara(7).vertice(3).z = 0.435
            .cara(7).vertice(4).x = -0.43000000357627900
            .cara(7).vertice(4).y = 0.08
            .cara(7).vertice(4).z = -0.435
            ' Face 8 is the lower slope, joining the back's bottom edge at y = -0.08 to the bottom
            ' strip's rear edge at x = -0.1.
            .cara(8).numero_de_vertices = 4
            .cara(8).vertice(1).x = -0.43000000357627900
            .cara(8).vertice(1).y = -0.08
            .cara(8).vertice(1).z = 0.435
            .cara(8).vertice(2).x = -0.43000000357627900
            .cara(8).vertice(2).y = -0.08
            .cara(8).vertice(2).z = -0.435
            .cara(8).vertice(3).x = -0.10000000357627900
            .cara(8).vertice(3).y = -0.27
            .cara(8).vertice(3).z = -0.435
            .cara(8).vertice(4).x = -0.10000000357627900
            .cara(8).vertice(4).y = -0.27
            .cara(8).vertice(4).z = 0.435
            ' Face 9 is the bottom strip at y = -0.27, the mirror of face 5.
            .cara(9).numero_de_vertices = 4
            .cara(9).vertice(1).x = -0.10000000357627900
            .cara(9).vertice(1).y = -0.27
            .cara(9).vertice(1).z = -0.435
            .cara(9).vertice(2).x = -0.00000000357627866209853
            .cara(9).vertice(2).y = -0.27
            .cara(9).vertice(2).z = -0.435
            .cara(9).vertice(3).x = -0.00000000357627866209853
            .cara(9).vertice(3).y = -0.27
            .cara(9).vertice(3).z = 0.435
            .cara(9).vertice(4).x = -0.10000000357627900
            .cara(9).vertice(4).y = -0.27
            .cara(9).vertice(4).z = 0.435
            ' Face 10 mirrors face 6 at z = -0.435, visiting the same six corners in reverse
            ' order.
            .cara(10).numero_de_vertices = 6
            .cara(10).vertice(1).x = -0.00000000357627866209853
            .cara(10).vertice(1).y = -0.27
            .cara(10).vertice(1).z = -0.435
            .cara(10).vertice(2).x = -0.10000000357627900
            .cara(10).vertice(2).y = -0.27
            .cara(10).vertice(2).z = -0.435
            .cara(10).vertice(3).x = -0.43000000357627900
            .cara(10).vertice(3).y = -0.08
            .cara(10).vertice(3).z = -0.435
            .cara(10).vertice(4).x = -0.43000000357627900
            .cara(10).vertice(4).y = 0.08
            .cara(10).vertice(4).z = -0.435
            .cara(10).vertice(5).x = -0.10000000357627900
            .cara(10).vertice(5).y = 0.27
            .cara(10).vertice(5).z = -0.435
            .cara(10).vertice(6).x = -0.00000000357627866209853
            .cara(10).vertice(6).y = 0.27
            .cara(10).vertice(6).z = -0.435
            ' Face 11 is the upper slope from (-0.43, 0.08) to (-0.1, 0.27) and completes the
            ' prism. As in SH64, no flat face lies at x≈0 because the triangles cover that end.
            .cara(11).numero_de_vertices = 4
            .cara(11).vertice(1).x = -0.43000000357627900
            .cara(11).vertice(1).y = 0.08
            .cara(11).vertice(1).z = 0.435
            .cara(11).vertice(2).x = -0.10000000357627900
            .cara(11).vertice(2).y = 0.27
            .cara(11).vertice(2).z = 0.435
            .cara(11).vertice(3).x = -0.10000000357627900
            .cara(11).vertice(3).y = 0.27
            .cara(11).vertice(3).z = -0.435
            .cara(11).vertice(4).x = -0.43000000357627900
            .cara(11).vertice(4).y = 0.08
            .cara(11).vertice(4).z = -0.435
        End With
    End Sub

End Class
