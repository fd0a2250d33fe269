' Registers two speaker models in the shared speakerModel table and gives each a hand-built
' outline made of flat polygons. Each routine raises the shared counter numero_de_modelos_speaker,
' creates a Model at that index, and passes a reader over an embedded text resource, with the same
' index, to lee_txt_y_cargalo_a_modelo_caja_numeroVERSION2_SPL. It also sets a weight and a zero
' power rating. It then writes faces into .forma, each face a vertex count plus vertices numbered
' from 1. It finishes with a pass that negates every X and subtracts a fixed offset from every Z.
' The counter must be raised before anything else, because every later step reaches the new entry
' through it.
Imports System.Math
Imports OpenTK


Partial Public Class Models


    ''' <summary>
    ''' Builds the J6 entry: a box 0.9144 wide in X (-0.078457500427864 to 0.835942499572136),
    ''' 0.6604 in Y and 1.12395 in Z. Its low-X side is replaced by four triangles that meet at an
    ''' apex inside the box. Nothing is returned; the result lives in speakerModel at the new index.
    ''' </summary>
    Private Shared Sub j6()
        ' Raising the counter first means it always names the newest entry, so each call takes the
        ' slot after the last one used. Calling this routine again registers a second, separate J6
        ' rather than replacing the first.
        numero_de_modelos_speaker = numero_de_modelos_speaker + 1
        ' Puts a fresh Model in the slot, so every later setter and all the face data below act on
        ' this new object.
        speakerModel(numero_de_modelos_speaker) = New Model("J6")
        ' Stores the slot index on the model itself, so the model carries the same position that
        ' the counter gave it.
        speakerModel(numero_de_modelos_speaker).numeroDeListaEnDirect = numero_de_modelos_speaker

        ' Reads the embedded J6b text through a StringReader and hands it, with the new slot
        ' index, to the loader. The reader is closed once the loader returns.
        Dim lector As New System.IO.StringReader(My.Resources.J6b) : lee_txt_y_cargalo_a_modelo_caja_numeroVERSION2_SPL(lector, numero_de_modelos_speaker) : lector.Close()
        ' Weight is 500 multiplied by Constantes.factorLibrasKg, so the stored value follows
        ' whatever that factor holds. Changing the factor changes the weight of both models here.
        speakerModel(numero_de_modelos_speaker).setPesoKg(Constantes.factorLibrasKg * 500)
        ' A power rating of 0 is stored explicitly; neither routine supplies any other value.
        speakerModel(numero_de_modelos_speaker).setPowerRating(0)
        With speakerModel(numero_de_modelos_speaker)
            ' Every coordinate below is raw, written before the mirror and shift at the end of
            ' this block, so edit them in these untransformed units.
            With .forma
                ' Must match the highest face index filled in below. The closing loop only runs up
                ' to this count, so a face added past 9 without raising it would not be mirrored
                ' or shifted.
                .numero_de_caras = 9
                '//// empieza guía de "def box(x, y, z):"
                .cara(1).numero_de_vertices = 4
                ' Face 1 is the high-Y wall at 0.345677089453616, spanning X -0.078457500427864 to
                ' 0.835942499572136 and Z 0.0562205886008757 to 1.18017058860088.
                .cara(1).vertice(1).x = -0.078457500427864
                .cara(1).vertice(1).y = 0.345677089453616
                .cara(1).vertice(1).z = 0.0562205886008757
                .cara(1).vertice(2).x = 0.835942499572136
                .cara(1).vertice(2).y = 0.345677089453616
                .cara(1).vertice(2).z = 0.0562205886008757
                .cara(1).vertice(3).x = 0.835942499572136
                .cara(1).vertice(3).y = 0.345677089453616
                .cara(1).vertice(3).z = 1.18017058860088
                .cara(1).vertice(4).x = -0.078457500427864
                .cara(1).vertice(4).y = 0.345677089453616
                .cara(1).vertice(4).z = 1.18017058860088
                ' Face 2 is the high-Z wall at 1.18017058860088, a rectangle over the full X and Y
                ' ranges.
                .cara(2).numero_de_vertices = 4
                .cara(2).vertice(1).x = -0.078457500427864
                .cara(2).vertice(1).y = -0.314722910546384
                .cara(2).vertice(1).z = 1.18017058860088
                .cara(2).vertice(2).x = -0.078457500427864
                .cara(2).vertice(2).y = 0.345677089453616
                .cara(2).vertice(2).z = 1.18017058860088
                .cara(2).vertice(3).x = 0.835942499572136
                .cara(2).vertice(3).y = 0.345677089453616
                .cara(2).vertice(3).z = 1.18017058860088
                .cara(2).vertice(4).x = 0.835942499572136
                .cara(2).vertice(4).y = -0.314722910546384
                .cara(2).vertice(4).z = 1.18017058860088
                ' Face 3 is the low-Z wall at 0.0562205886008757. Viewed from the same side, its
                ' vertices turn in the opposite sense to face 2.
                .cara(3).numero_de_vertices = 4
                .cara(3).vertice(1).x = 0.835942499572136
                .cara(3).vertice(1).y = -0.314722910546384
                .cara(3).vertice(1).z = 0.0562205886008757
                .cara(3).vertice(2).x = 0.835942499572136
                .cara(3).vertice(2).y = 0.345677089453616
                .cara(3).vertice(2).z = 0.0562205886008757
                .cara(3).vertice(3).x = -0.078457500427864
                .cara(3).vertice(3).y = 0.345677089453616
                .cara(3).vertice(3).z = 0.0562205886008757
                .cara(3).vertice(4).x = -0.078457500427864
                .cara(3).vertice(4).y = -0.314722910546384
                .cara(3).vertice(4).z = 0.0562205886008757
                ' Face 4 is the low-Y wall at -0.314722910546384, the counterpart of face 1 across
                ' Y.
                .cara(4).numero_de_vertices = 4
                .cara(4).vertice(1).x = -0.078457500427864
                .cara(4).vertice(1).y = -0.314722910546384
                .cara(4).vertice(1).z = 1.18017058860088
                .cara(4).vertice(2).x = 0.835942499572136
                .cara(4).vertice(2).y = -0.314722910546384
                .cara(4).vertice(2).z = 1.18017058860088
                .cara(4).vertice(3).x = 0.835942499572136
                .cara(4).vertice(3).y = -0.314722910546384
                .cara(4).vertice(3).z = 0.0562205886008757
                .cara(4).vertice(4).x = -0.078457500427864
                .cara(4).vertice(4).y = -0.314722910546384
                .cara(4).vertice(4).z = 0.0562205886008757
                ' Face 5 is the high-X wall at 0.835942499572136. There is no flat low-X wall to
                ' match it, because faces 6 to 9 close that side.
                .cara(5).numero_de_vertices = 4
                .cara(5).vertice(1).x = 0.835942499572136
                .cara(5).vertice(1).y = -0.314722910546384
                .cara(5).vertice(1).z = 0.0562205886008757
                .cara(5).vertice(2).x = 0.835942499572136
                .cara(5).vertice(2).y = -0.314722910546384
                .cara(5).vertice(2).z = 1.18017058860088
                .cara(5).vertice(3).x = 0.835942499572136
                .cara(5).vertice(3).y = 0.345677089453616
                .cara(5).vertice(3).z = 1.18017058860088
                .cara(5).vertice(4).x = 0.835942499572136
                .cara(5).vertice(4).y = 0.345677089453616
                .cara(5).vertice(4).z = 0.0562205886008757
                ' Faces 6 to 9 are triangles, each joining one edge of the low-X rectangle to a
                ' shared apex, so that side is a four-sided pyramid pointing into the box. Each
                ' has 3 vertices; raising numero_de_vertices to 4 would make the loop below also
                ' transform a fourth vertex slot that this code never fills.
                .cara(6).numero_de_vertices = 3
                .cara(6).vertice(1).x = -0.078457500427864
                .cara(6).vertice(1).y = 0.345677089453616
                .cara(6).vertice(1).z = 1.18017058860088
                ' The apex position: Y 0.0154770894536163 is the midpoint of -0.314722910546384
                ' and 0.345677089453616. Z 0.618195588600876 is the midpoint of 0.0562205886008757
                ' and 1.18017058860088. X 0.505742499572136 lies 0.5842 inward from the low-X side
                ' at -0.078457500427864.
                .cara(6).vertice(2).x = 0.505742499572136
                .cara(6).vertice(2).y = 0.0154770894536163
                .cara(6).vertice(2).z = 0.618195588600876
                .cara(6).vertice(3).x = -0.078457500427864
                .cara(6).vertice(3).y = 0.345677089453616
                .cara(6).vertice(3).z = 0.0562205886008757
                ' Face 7 uses the high-Z edge of the low-X side, running from Y 0.345677089453616
                ' to -0.314722910546384.
                .cara(7).numero_de_vertices = 3
                .cara(7).vertice(1).x = 0.505742499572136
                .cara(7).vertice(1).y = 0.0154770894536163
                .cara(7).vertice(1).z = 0.618195588600876
                .cara(7).vertice(2).x = -0.078457500427864
                .cara(7).vertice(2).y = 0.345677089453616
                .cara(7).vertice(2).z = 1.18017058860088
                .cara(7).vertice(3).x = -0.078457500427864
                .cara(7).vertice(3).y = -0.314722910546384
                .cara(7).vertice(3).z = 1.18017058860088
                ' Face 8 uses the low-Y edge of the low-X side.
                .cara(8).numero_de_vertices = 3
                .cara(8).vertice(1).x = -0.078457500427864
                .cara(8).vertice(1).y = -0.314722910546384
                .cara(8).vertice(1).z = 0.0562205886008757
                .cara(8).vertice(2).x = 0.505742499572136
                .cara(8).vertice(2).y = 0.0154770894536163
                .cara(8).vertice(2).z = 0.618195588600876
                .cara(8).vertice(3).x = -0.078457500427864
                .cara(8).vertice(3).y = -0.314722910546384
                .cara(8).vertice(3).z = 1.18017058860088
                ' Face 9 uses the low-Z edge, completing the four triangles around the apex.
                .cara(9).numero_de_vertices = 3
                .cara(9).vertice(1).x = 0.505742499572136
                .cara(9).vertice(1).y = 0.0154770894536163
                .cara(9).vertice(1).z = 0.618195588600876
                .cara(9).vertice(2).x = -0.078457500427864
                .cara(9).vertice(2).y = -0.314722910546384
                .cara(9).vertice(2).z = 0.0562205886008757
                .cara(9).vertice(3).x = -0.078457500427864
                .cara(9).vertice(3).y = 0.345677089453616
                .cara(9).vertice(3).z = 0.0562205886008757

                ' Walks faces 1 to numero_de_caras and, in each, vertices 1 to that face's
                ' numero_de_vertices. Every vertex written above is transformed exactly once, and
                ' slots beyond those counts are left untouched.
                For i As Integer = 1 To .numero_de_caras
                    For ii As Integer = 1 To .cara(i).numero_de_vertices
                        ' Negating X alone reflects the shape across the plane X = 0, which also
                        ' reverses the turning sense of each face's vertex order. For example, the
                        ' high-X wall at 0.835942499572136 ends at -0.835942499572136, and the
                        ' apex X becomes -0.505742499572136.
                        .cara(i).vertice(ii).x *= -1 '(para reflejar inversión de mesh)
                        ' Moves the model down Z by 0.59. The range 0.0562205886008757 to
                        ' 1.18017058860088 becomes about -0.53378 to 0.59017, and the apex Z of
                        ' 0.618195588600876 becomes about 0.028196.
                        .cara(i).vertice(ii).z = .cara(i).vertice(ii).z - 0.59
                    Next
                Next
            End With
        End With
    End Sub


    ''' <summary>
    ''' Builds the SM80F entry: a slab 1.143 deep in Z and 0.66294 tall in Y. Its high-X side is
    ''' flat at 0.682752, and its low-X side follows a curve through 13 sampled points, reaching X
    ''' 3.38695496706762E-06. It uses the same load step and closing pass as j6, but with a Z shift
    ''' of 0.5725.
    ''' </summary>
    Private Shared Sub sm80f()
        ' Same counter rule as in j6: it is raised first so the index below names the new entry,
        ' and a repeated call adds another entry rather than replacing this one.
        numero_de_modelos_speaker = numero_de_modelos_speaker + 1
        speakerModel(numero_de_modelos_speaker) = New Model("SM80F")
        ' Weight is set here before the resource is loaded, the reverse of the order in j6. The
        ' value is 207.5 multiplied by Constantes.factorLibrasKg.
        speakerModel(numero_de_modelos_speaker).setPesoKg(Constantes.factorLibrasKg * 207.5)
        speakerModel(numero_de_modelos_speaker).setPowerRating(0)
        ' Records the model's own slot index, matching the counter value just taken.
        speakerModel(numero_de_modelos_speaker).numeroDeListaEnDirect = numero_de_modelos_speaker

        ' Same load step as in j6, with the sm80f text resource and the new slot index. The reader
        ' is closed after the loader returns.
        Dim lector As New System.IO.StringReader(My.Resources.sm80f) : lee_txt_y_cargalo_a_modelo_caja_numeroVERSION2_SPL(lector, numero_de_modelos_speaker) : lector.Close()
        With speakerModel(numero_de_modelos_speaker)
            With .forma
                ' There are 17 faces: two 15-sided end caps, three flat rectangular walls and 12
                ' narrow strips along the curve. The closing loop reaches only as far as this
                ' count, so change it whenever a face is added or removed.
                .numero_de_caras = 17
                '//// empieza guía de "def box(x, y, z):"
                .cara(1).numero_de_vertices = 15
                ' Face 1 is the low-Z cap at 0.00297323930460381. Vertices 1 and 15 are the
                ' straight back edge at X 0.682752, and vertices 2 to 14 trace the curved front
                ' from Y 0.3470275 down to -0.3159125.
                .cara(1).vertice(1).x = 0.682752
                .cara(1).vertice(1).y = 0.3470275
                .cara(1).vertice(1).z = 0.00297323930460381
                .cara(1).vertice(2).x = 0.0717135807818853
                .cara(1).vertice(2).y = 0.3470275
                .cara(1).vertice(2).z = 0.00297323930460381
                .cara(1).vertice(3).x = 0.0497252907996408
                .cara(1).vertice(3).y = 0.294386239744719
                .cara(1).vertice(3).z = 0.00297323930460381
                .cara(1).vertice(4).x = 0.0316442018551905
                .cara(1).vertice(4).y = 0.240278371553574
                .cara(1).vertice(4).z = 0.00297323930460381
                .cara(1).vertice(5).x = 0.0175670762043927
                .cara(1).vertice(5).y = 0.184993457598507
                .cara(1).vertice(5).z = 0.00297323930460381
                .cara(1).vertice(6).x = 0.0075692486038074
                .cara(1).vertice(6).y = 0.12882735909704
                .cara(1).vertice(6).z = 0.00297323930460381
                .cara(1).vertice(7).x = 0.00170422315129545
                .cara(1).vertice(7).y = 0.0720806529895583
                .cara(1).vertice(7).z = 0.00297323930460381
                ' The curve's smallest X, 3.38695496706762E-06, sits at Y 0.0150570233800644. That
                ' is close to the middle of the Y range, whose midpoint is 0.015557.
                .cara(1).vertice(8).x = 3.38695496706762E-06
                .cara(1).vertice(8).y = 0.0150570233800644
                .cara(1).vertice(8).z = 0.00297323930460381
                .cara(1).vertice(9).x = 0.00247584216280165
                .cara(1).vertice(9).y = -0.0419383636512801
                .cara(1).vertice(9).z = 0.00297323930460381
                .cara(1).vertice(10).x = 0.00910835725184452
                .cara(1).vertice(10).y = -0.0986004931665138
                .cara(1).vertice(10).z = 0.00297323930460381
                .cara(1).vertice(11).x = 0.0198654378376587
                .cara(1).vertice(11).y = -0.154626133679388
                .cara(1).vertice(11).z = 0.00297323930460381
                .cara(1).vertice(12).x = 0.0346895166250925
                .cara(1).vertice(12).y = -0.209715459920607
                .cara(1).vertice(12).z = 0.00297323930460381
                .cara(1).vertice(13).x = 0.0535012614838244
                .cara(1).vertice(13).y = -0.263573657374453
                .cara(1).vertice(13).z = 0.00297323930460381
                ' The curve ends at X 0.0762 on the low-Y edge but starts at X 0.0717135807818853
                ' on the high-Y edge, so the profile is not symmetric in Y.
                .cara(1).vertice(14).x = 0.0762
                .cara(1).vertice(14).y = -0.3159125
                .cara(1).vertice(14).z = 0.00297323930460381
                .cara(1).vertice(15).x = 0.682752
                .cara(1).vertice(15).y = -0.3159125
                .cara(1).vertice(15).z = 0.00297323930460381
                ' Face 2 is the high-Z cap at 1.1459732393046 and holds the same 15 points as face
                ' 1 in reverse cyclic order. The two caps therefore turn in opposite senses when
                ' viewed from the same side; keep both lists matched when editing the outline.
                .cara(2).numero_de_vertices = 15
                .cara(2).vertice(1).x = 0.0717135807818853
                .cara(2).vertice(1).y = 0.3470275
                .cara(2).vertice(1).z = 1.1459732393046
                .cara(2).vertice(2).x = 0.682752
                .cara(2).vertice(2).y = 0.3470275
                .cara(2).vertice(2).z = 1.1459732393046
                .cara(2).vertice(3).x = 0.682752
                .cara(2).vertice(3).y = -0.3159125
                .cara(2).vertice(3).z = 1.1459732393046
                .cara(2).vertice(4).x = 0.0762
                .cara(2).vertice(4).y = -0.3159125
                .cara(2).vertice(4).z = 1.1459732393046
                .cara(2).vertice(5).x = 0.0535012614838244
                .cara(2).vertice(5).y = -0.263573657374453
                .cara(2).vertice(5).z = 1.1459732393046
                .cara(2).vertice(6).x = 0.0346895166250925
                .cara(2).vertice(6).y = -0.209715459920607
                .cara(2).vertice(6).z = 1.1459732393046
                .cara(2).vertice(7).x = 0.0198654378376587
                .cara(2).vertice(7).y = -0.154626133679388
                .cara(2).vertice(7).z = 1.1459732393046
                .cara(2).vertice(8).x = 0.00910835725184452
                .cara(2).vertice(8).y = -0.0986004931665138
                .cara(2).vertice(8).z = 1.1459732393046
                .cara(2).vertice(9).x = 0.00247584216280165
                .cara(2).vertice(9).y = -0.0419383636512801
                .cara(2).vertice(9).z = 1.1459732393046
                .cara(2).vertice(10).x = 3.38695496706762E-06
                .cara(2).vertice(10).y = 0.0150570233800644
                .cara(2).vertice(10).z = 1.1459732393046
                .cara(2).vertice(11).x = 0.00170422315129545
                .cara(2).vertice(11).y = 0.0720806529895583
                .cara(2).vertice(11).z = 1.1459732393046
                .cara(2).vertice(12).x = 0.0075692486038074
                .cara(2).vertice(12).y = 0.12882735909704
                .cara(2).vertice(12).z = 1.1459732393046
                .cara(2).vertice(13).x = 0.0175670762043927
                .cara(2).vertice(13).y = 0.184993457598507
                .cara(2).vertice(13).z = 1.1459732393046
                .cara(2).vertice(14).x = 0.0316442018551905
                .cara(2).vertice(14).y = 0.240278371553574
                .cara(2).vertice(14).z = 1.1459732393046
                .cara(2).vertice(15).x = 0.0497252907996408
                .cara(2).vertice(15).y = 0.294386239744719
                .cara(2).vertice(15).z = 1.1459732393046
                ' Face 3 is the flat high-Y wall at 0.3470275, running from the curve's first
                ' point at X 0.0717135807818853 back to 0.682752.
                .cara(3).numero_de_vertices = 4
                .cara(3).vertice(1).x = 0.0717135807818853
                .cara(3).vertice(1).y = 0.3470275
                .cara(3).vertice(1).z = 0.00297323930460381
                .cara(3).vertice(2).x = 0.682752
                .cara(3).vertice(2).y = 0.3470275
                .cara(3).vertice(2).z = 0.00297323930460381
                .cara(3).vertice(3).x = 0.682752
                .cara(3).vertice(3).y = 0.3470275
                .cara(3).vertice(3).z = 1.1459732393046
                .cara(3).vertice(4).x = 0.0717135807818853
                .cara(3).vertice(4).y = 0.3470275
                .cara(3).vertice(4).z = 1.1459732393046
                ' Face 4 is the flat low-Y wall at -0.3159125, running from the curve's last point
                ' at X 0.0762 back to 0.682752.
                .cara(4).numero_de_vertices = 4
                .cara(4).vertice(1).x = 0.682752
                .cara(4).vertice(1).y = -0.3159125
                .cara(4).vertice(1).z = 0.00297323930460381
                .cara(4).vertice(2).x = 0.0762
                .cara(4).vertice(2).y = -0.3159125
                .cara(4).vertice(2).z = 0.00297323930460381
                .cara(4).vertice(3).x = 0.0762
                .cara(4).vertice(3).y = -0.3159125
                .cara(4).vertice(3).z = 1.1459732393046
                .cara(4).vertice(4).x = 0.682752
                .cara(4).vertice(4).y = -0.3159125
                .cara(4).vertice(4).z = 1.1459732393046
                ' Face 5 is the flat back wall at X 0.682752, covering the full Y and Z ranges.
                .cara(5).numero_de_vertices = 4
                .cara(5).vertice(1).x = 0.682752
                .cara(5).vertice(1).y = 0.3470275
                .cara(5).vertice(1).z = 0.00297323930460381
                .cara(5).vertice(2).x = 0.682752
                .cara(5).vertice(2).y = -0.3159125
                .cara(5).vertice(2).z = 0.00297323930460381
                .cara(5).vertice(3).x = 0.682752
                .cara(5).vertice(3).y = -0.3159125
                .cara(5).vertice(3).z = 1.1459732393046
                .cara(5).vertice(4).x = 0.682752
                .cara(5).vertice(4).y = 0.3470275
                .cara(5).vertice(4).z = 1.1459732393046
                ' Faces 6 to 17 are the strips of the curved side; each joins two neighbouring
                ' curve points at low Z to the same two points at high Z. They are listed out of
                ' curve order, and each pair of consecutive curve points from face 1 appears in
                ' exactly one strip. This one spans Y -0.0986004931665138 to -0.0419383636512801.
                .cara(6).numero_de_vertices = 4
                .cara(6).vertice(1).x = 0.00910835725184452
                .cara(6).vertice(1).y = -0.0986004931665138
                .cara(6).vertice(1).z = 0.00297323930460381
                .cara(6).vertice(2).x = 0.00247584216280165
                .cara(6).vertice(2).y = -0.0419383636512801
                .cara(6).vertice(2).z = 0.00297323930460381
                .cara(6).vertice(3).x = 0.00247584216280165
                .cara(6).vertice(3).y = -0.0419383636512801
                .cara(6).vertice(3).z = 1.1459732393046
                .cara(6).vertice(4).x = 0.00910835725184452
                .cara(6).vertice(4).y = -0.0986004931665138
                .cara(6).vertice(4).z = 1.1459732393046
                ' Face 7 is the strip at the high-Y end of the curve, between X 0.0497252907996408
                ' and 0.0717135807818853, where it meets face 3.
                .cara(7).numero_de_vertices = 4
                .cara(7).vertice(1).x = 0.0497252907996408
                .cara(7).vertice(1).y = 0.294386239744719
                .cara(7).vertice(1).z = 0.00297323930460381
                .cara(7).vertice(2).x = 0.0717135807818853
                .cara(7).vertice(2).y = 0.3470275
                .cara(7).vertice(2).z = 0.00297323930460381
                .cara(7).vertice(3).x = 0.0717135807818853
                .cara(7).vertice(3).y = 0.3470275
                .cara(7).vertice(3).z = 1.1459732393046
                .cara(7).vertice(4).x = 0.0497252907996408
                .cara(7).vertice(4).y = 0.294386239744719
                .cara(7).vertice(4).z = 1.1459732393046
                .cara(8).numero_de_vertices = 4
                .cara(8).vertice(1).x = 0.0075692486038074
                .cara(8).vertice(1).y = 0.12882735909704
                .cara(8).vertice(1).z = 0.00297323930460381
                .cara(8).vertice(2).x = 0.0175670762043927
                .cara(8).vertice(2).y = 0.184993457598507
                .cara(8).vertice(2).z = 0.00297323930460381
                .cara(8).vertice(3).x = 0.0175670762043927
                .cara(8).vertice(3).y = 0.184993457598507
                .cara(8).vertice(3).z = 1.1459732393046
                .cara(8).vertice(4).x = 0.0075692486038074
                .cara(8).vertice(4).y = 0.12882735909704
                .cara(8).vertice(4).z = 1.1459732393046
                .cara(9).numero_de_vertices = 4
                .cara(9).vertice(1).x = 0.0316442018551905
                .cara(9).vertice(1).y = 0.240278371553574
                .cara(9).vertice(1).z = 0.00297323930460381
                .cara(9).vertice(2).x = 0.0497252907996408
                .cara(9).vertice(2).y = 0.294386239744719
                .cara(9).vertice(2).z = 0.00297323930460381
                .cara(9).vertice(3).x = 0.0497252907996408
                .cara(9).vertice(3).y = 0.294386239744719
                .cara(9).vertice(3).z = 1.1459732393046
                .cara(9).vertice(4).x = 0.0316442018551905
                .cara(9).vertice(4).y = 0.240278371553574
                .cara(9).vertice(4).z = 1.1459732393046
                .cara(10).numero_de_vertices = 4
                .cara(10).vertice(1).x = 0.0175670762043927
                .cara(10).vertice(1).y = 0.184993457598507
                .cara(10).vertice(1).z = 0.00297323930460381
                .cara(10).vertice(2).x = 0.0316442018551905
                .cara(10).vertice(2).y = 0.240278371553574
                .cara(10).vertice(2).z = 0.00297323930460381
                .cara(10).vertice(3).x = 0.0316442018551905
                .cara(10).vertice(3).y = 0.240278371553574
                .cara(10).vertice(3).z = 1.1459732393046
                .cara(10).vertice(4).x = 0.0175670762043927
                .cara(10).vertice(4).y = 0.184993457598507
                .cara(10).vertice(4).z = 1.1459732393046
                .cara(11).numero_de_vertices = 4
                .cara(11).vertice(1).x = 0.0198654378376587
                .cara(11).vertice(1).y = -0.154626133679388
                .cara(11).vertice(1).z = 0.00297323930460381
                .cara(11).vertice(2).x = 0.00910835725184452
                .cara(11).vertice(2).y = -0.0986004931665138
                .cara(11).vertice(2).z = 0.00297323930460381
                .cara(11).vertice(3).x = 0.00910835725184452
                .cara(11).vertice(3).y = -0.0986004931665138
                .cara(11).vertice(3).z = 1.1459732393046
                .cara(11).vertice(4).x = 0.0198654378376587
                .cara(11).vertice(4).y = -0.154626133679388
                .cara(11).vertice(4).z = 1.1459732393046
                .cara(12).numero_de_vertices = 4
                .cara(12).vertice(1).x = 0.00170422315129545
                .cara(12).vertice(1).y = 0.0720806529895583
                .cara(12).vertice(1).z = 0.00297323930460381
                .cara(12).vertice(2).x = 0.0075692486038074
                .cara(12).vertice(2).y = 0.12882735909704
                .cara(12).vertice(2).z = 0.00297323930460381
                .cara(12).vertice(3).x = 0.0075692486038074
                .cara(12).vertice(3).y = 0.12882735909704
                .cara(12).vertice(3).z = 1.1459732393046
                .cara(12).vertice(4).x = 0.00170422315129545
                .cara(12).vertice(4).y = 0.0720806529895583
                .cara(12).vertice(4).z = 1.1459732393046
                .cara(13).numero_de_vertices = 4
                .cara(13).vertice(1).x = 0.00247584216280165
                .cara(13).vertice(1).y = -0.0419383636512801
                .cara(13).vertice(1).z = 0.00297323930460381
                .cara(13).vertice(2).x = 3.38695496706762E-06
                .cara(13).vertice(2).y = 0.0150570233800644
                .cara(13).vertice(2).z = 0.00297323930460381
                .cara(13).vertice(3).x = 3.38695496706762E-06
                .cara(13).vertice(3).y = 0.0150570233800644
                .cara(13).vertice(3).z = 1.1459732393046
                .cara(13).vertice(4).x = 0.00247584216280165
                .cara(13).vertice(4).y = -0.0419383636512801
                .cara(13).vertice(4).z = 1.1459732393046
                .cara(14).numero_de_vertices = 4
                .cara(14).vertice(1).x = 0.0346895166250925
                .cara(14).vertice(1).y = -0.209715459920607
                .cara(14).vertice(1).z = 0.00297323930460381
                .cara(14).vertice(2).x = 0.0198654378376587
                .cara(14).vertice(2).y = -0.154626133679388
                .cara(14).vertice(2).z = 0.00297323930460381
                .cara(14).vertice(3).x = 0.0198654378376587
                .cara(14).vertice(3).y = -0.154626133679388
                .cara(14).vertice(3).z = 1.1459732393046
                .cara(14).vertice(4).x = 0.0346895166250925
                .cara(14).vertice(4).y = -0.209715459920607
                .cara(14).vertice(4).z = 1.1459732393046
                .cara(15).numero_de_vertices = 4
                .cara(15).vertice(1).x = 0.0535012614838244
                .cara(15).vertice(1).y = -0.263573657374453
                .cara(15).vertice(1).z = 0.00297323930460381
                .cara(15).vertice(2).x = 0.0346895166250925
                .cara(15).vertice(2).y = -0.209715459920607
                .cara(15).vertice(2).z = 0.00297323930460381
                .cara(15).vertice(3).x = 0.0346895166250925
                .cara(15).vertice(3).y = -0.209715459920607
                .cara(15).vertice(3).z = 1.1459732393046
                .cara(15).vertice(4).x = 0.0535012614838244
                .cara(15).vertice(4).y = -0.263573657374453
                .cara(15).vertice(4).z = 1.1459732393046
                .cara(16).numero_de_vertices = 4
                ' Face 16 is the strip at the low-Y end of the curve, ending at X 0.0762 where
                ' face 4 begins.
                .cara(16).vertice(1).x = 0.0762
                .cara(16).vertice(1).y = -0.3159125
                .cara(16).vertice(1).z = 0.00297323930460381
                .cara(16).vertice(2).x = 0.0535012614838244
                .cara(16).vertice(2).y = -0.263573657374453
                .cara(16).vertice(2).z = 0.00297323930460381
                .cara(16).vertice(3).x = 0.0535012614838244
                .cara(16).vertice(3).y = -0.263573657374453
                .cara(16).vertice(3).z = 1.1459732393046
                .cara(16).vertice(4).x = 0.0762
                .cara(16).vertice(4).y = -0.3159125
                .cara(16).vertice(4).z = 1.1459732393046
                .cara(17).numero_de_vertices = 4
                ' Face 17 spans the two points around the curve's minimum X, from Y
                ' 0.0150570233800644 to 0.0720806529895583.
                .cara(17).vertice(1).x = 3.38695496706762E-06
                .cara(17).vertice(1).y = 0.0150570233800644
                .cara(17).vertice(1).z = 0.00297323930460381
                .cara(17).vertice(2).x = 0.00170422315129545
                .cara(17).vertice(2).y = 0.0720806529895583
                .cara(17).vertice(2).z = 0.00297323930460381
                .cara(17).vertice(3).x = 0.00170422315129545
                .cara(17).vertice(3).y = 0.0720806529895583
                .cara(17).vertice(3).z = 1.1459732393046
                .cara(17).vertice(4).x = 3.38695496706762E-06
                .cara(17).vertice(4).y = 0.0150570233800644
                .cara(17).vertice(4).z = 1.1459732393046

                ' Same pass as in j6, bounded by the face and vertex counts set above.
                For i As Integer = 1 To .numero_de_caras
                    For ii As Integer = 1 To .cara(i).numero_de_vertices
                        ' After negation the back wall lies at X -0.682752 and the curve's extreme
                        ' at X -3.38695496706762E-06, so the curved side ends up on the high-X
                        ' side.
                        .cara(i).vertice(ii).x *= -1 '(para reflejar inversión de mesh)
                        ' Shifts Z by 0.5725. The caps at 0.00297323930460381 and 1.1459732393046
                        ' move to about -0.569527 and 0.573473, which leaves the slab's Z midpoint
                        ' at about 0.001973.
                        .cara(i).vertice(ii).z = .cara(i).vertice(ii).z - 0.5725
                    Next
                Next
            End With
        End With
    End Sub


End Class
