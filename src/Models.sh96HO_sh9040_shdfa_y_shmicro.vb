Option Strict Off
Option Explicit On

Imports System.Math

Partial Public Class Models

    ''' <summary>
    ''' Registers SH96HO. Geometry is an open-fronted box 0.64 deep (x from 0 to -0.64), 1.145 wide
    ''' in y (±0.5725) and 0.675 high in z (±0.3375). Four triangles run from the front rectangle's
    ''' corners back to a point at x = -0.45 on the axis.
    ''' </summary>
    Private Shared Sub sh96HO()
        ' The shared counter is raised before it is read, so each call takes the next slot. With
        ' the counter at 3 on entry, this model goes into slot 4. Calling this method twice
        ' registers SH96HO in two slots, and the order in which the registration methods run
        ' decides every model's slot number.
        numero_de_modelos_speaker = numero_de_modelos_speaker + 1
        ' l fixes the slot for the rest of the method, and every later step reaches the model
        ' through speakerModel(l) rather than through the counter.
        Dim l As Integer = numero_de_modelos_speaker
        ' speakerModel has to accept index l. Whatever was in that slot before is replaced by a
        ' new Model built from the name string.
        speakerModel(l) = New Model("SH96HO")
        ' The model keeps its own slot number, which has to equal l so that code holding only the
        ' model can find its position in speakerModel.
        speakerModel(l).numeroDeListaEnDirect = l
        ' Of the four models, SH96HO is given the highest figure: 146, against 127 for SH DFA and
        ' 125 for SH MICRO.
        speakerModel(l).setMaxSpl(146)
        ' The 220 is scaled by Constantes.factorLibrasKg before being stored with setPesoKg;
        ' change the 220, not the factor, when the rating changes.
        speakerModel(l).setPesoKg(Constantes.factorLibrasKg * 220)
        ' A rating of 0 is also given to SH9040, while SH DFA gets 400 and SH MICRO gets 120.
        speakerModel(l).setPowerRating(0)

        ' Response text comes from resource sh96, whose name differs from the model name.
        Dim lector As System.IO.StringReader = New System.IO.StringReader(My.Resources.sh96)
        ' The reader is given only the index l, not the model, so speakerModel(l) has to exist
        ' before this call.
        lee_txt_y_cargalo_a_modelo_caja_numero(lector, l)
        ' Closed here, so the reader may not hold on to lector after it returns.
        lector.Close()

        ' The shape is written after the reader returns, so for every field assigned below the
        ' value set here is what remains in forma.
        With speakerModel(l)
            With .forma
                ' numero_de_caras must match the number of faces filled below; faces are numbered
                ' from 1.
                .numero_de_caras = 9

                ' Coordinates are single-precision values widened to Double: -0.449999988079071 is
                ' 0.45, and an x of about 1.2e-8 is the front plane x = 0. Each face lists its
                ' vertices in order around its outline; reordering them changes the polygon drawn.
                .cara(1).numero_de_vertices = 3
                ' Face 1 is the upper triangle. Its base is the whole top front edge, 1.145 long
                ' at z = 0.3375, and its tip is the point shared by faces 1 to 4. That tip sits
                ' 0.45 behind the front and 0.3375 below the edge.
                .cara(1).vertice(1).x = 0.0000000119209289661804
                .cara(1).vertice(1).y = -0.5725
                .cara(1).vertice(1).z = 0.3375

                ' Every x in this model carries the same offset of about +1.2e-8. Differences
                ' between x values therefore come out exact: the back at -0.64 minus this tip at
                ' -0.45 leaves 0.19 behind the tip.
                .cara(1).vertice(2).x = -0.449999988079071
                .cara(1).vertice(2).y = 0
                .cara(1).vertice(2).z = 0

                .cara(1).vertice(3).x = 0.0000000119209289661804
                .cara(1).vertice(3).y = 0.5725
                .cara(1).vertice(3).z = 0.3375

                ' Face 2 is the triangle on the y = -0.5725 side. Its base is the vertical front
                ' edge, 0.675 tall, from z = 0.3375 to -0.3375.
                .cara(2).numero_de_vertices = 3
                .cara(2).vertice(1).x = -0.449999988079071
                .cara(2).vertice(1).y = 0
                .cara(2).vertice(1).z = 0

                .cara(2).vertice(2).x = 0.0000000119209289661804
                .cara(2).vertice(2).y = -0.5725
                .cara(2).vertice(2).z = 0.3375

                .cara(2).vertice(3).x = 0.0000000119209289661804
                .cara(2).vertice(3).y = -0.5725
                .cara(2).vertice(3).z = -0.3375

                ' Face 3 mirrors face 2 on the y = +0.5725 side, using the same vertical front
                ' edge there.
                .cara(3).numero_de_vertices = 3
                .cara(3).vertice(1).x = -0.449999988079071
                .cara(3).vertice(1).y = 0
                .cara(3).vertice(1).z = 0

                .cara(3).vertice(2).x = 0.0000000119209289661804
                .cara(3).vertice(2).y = 0.5725
                .cara(3).vertice(2).z = -0.3375

                .cara(3).vertice(3).x = 0.0000000119209289661804
                .cara(3).vertice(3).y = 0.5725
                .cara(3).vertice(3).z = 0.3375

                ' Face 4 is the lower triangle. It mirrors face 1 in z, with its base on the
                ' bottom front edge at z = -0.3375.
                .cara(4).numero_de_vertices = 3
                .cara(4).vertice(1).x = 0.0000000119209289661804
                .cara(4).vertice(1).y = 0.5725
                .cara(4).vertice(1).z = -0.3375

                .cara(4).vertice(2).x = -0.449999988079071
                .cara(4).vertice(2).y = 0
                .cara(4).vertice(2).z = 0

                .cara(4).vertice(3).x = 0.0000000119209289661804
                .cara(4).vertice(3).y = -0.5725
                .cara(4).vertice(3).z = -0.3375

                ' Faces 5 to 9 are the box sides and back. No face lies on x = 0, so the front is
                ' formed by the triangles of faces 1 to 4.
                .cara(5).numero_de_vertices = 4
                ' Face 5 is the side wall at y = -0.5725. It spans the full depth and height, 0.64
                ' by 0.675.
                .cara(5).vertice(1).x = 0.0000000119209289661804
                .cara(5).vertice(1).y = -0.5725
                .cara(5).vertice(1).z = 0.3375

                .cara(5).vertice(2).x = -0.639999988079071
                .cara(5).vertice(2).y = -0.5725
                .cara(5).vertice(2).z = 0.3375

                .cara(5).vertice(3).x = -0.639999988079071
                .cara(5).vertice(3).y = -0.5725
                .cara(5).vertice(3).z = -0.3375

                .cara(5).vertice(4).x = 0.0000000119209289661804
                .cara(5).vertice(4).y = -0.5725
                .cara(5).vertice(4).z = -0.3375

                ' Face 6 is the top at z = 0.3375, 0.64 deep by 1.145 wide. Its front edge is the
                ' same edge that face 1 uses as its base.
                .cara(6).numero_de_vertices = 4
                .cara(6).vertice(1).x = -0.639999988079071
                .cara(6).vertice(1).y = -0.5725
                .cara(6).vertice(1).z = 0.3375

                .cara(6).vertice(2).x = 0.0000000119209289661804
                .cara(6).vertice(2).y = -0.5725
                .cara(6).vertice(2).z = 0.3375

                .cara(6).vertice(3).x = 0.0000000119209289661804
                .cara(6).vertice(3).y = 0.5725
                .cara(6).vertice(3).z = 0.3375

                .cara(6).vertice(4).x = -0.639999988079071
                .cara(6).vertice(4).y = 0.5725
                .cara(6).vertice(4).z = 0.3375

                ' Face 7 is the back at x = -0.64, 1.145 by 0.675. Its four vertices all share x,
                ' so it is flat.
                .cara(7).numero_de_vertices = 4
                .cara(7).vertice(1).x = -0.639999988079071
                .cara(7).vertice(1).y = 0.5725
                .cara(7).vertice(1).z = 0.3375

                .cara(7).vertice(2).x = -0.639999988079071
                .cara(7).vertice(2).y = 0.5725
                .cara(7).vertice(2).z = -0.3375

                .cara(7).vertice(3).x = -0.639999988079071
                .cara(7).vertice(3).y = -0.5725
                .cara(7).vertice(3).z = -0.3375

                .cara(7).vertice(4).x = -0.639999988079071
                .cara(7).vertice(4).y = -0.5725
                .cara(7).vertice(4).z = 0.3375

                ' Face 8 is the side wall at y = +0.5725, the mirror of face 5.
                .cara(8).numero_de_vertices = 4
                .cara(8).vertice(1).x = -0.639999988079071
                .cara(8).vertice(1).y = 0.5725
                .cara(8).vertice(1).z = -0.3375

                .cara(8).vertice(2).x = -0.639999988079071
                .cara(8).vertice(2).y = 0.5725
                .cara(8).vertice(2).z = 0.3375

                .cara(8).vertice(3).x = 0.0000000119209289661804
                .cara(8).vertice(3).y = 0.5725
                .cara(8).vertice(3).z = 0.3375

                .cara(8).vertice(4).x = 0.0000000119209289661804
                .cara(8).vertice(4).y = 0.5725
                .cara(8).vertice(4).z = -0.3375

                ' Face 9 is the bottom at z = -0.3375. It shares its front edge with the base of
                ' face 4.
                .cara(9).numero_de_vertices = 4
                .cara(9).vertice(1).x = -0.639999988079071
                .cara(9).vertice(1).y = -0.5725
                .cara(9).vertice(1).z = -0.3375

                .cara(9).vertice(2).x = -0.639999988079071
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
    ''' Registers SH9040. Box from x = 0 back to -0.765, y ±0.5725, z from -0.96 up to 0.58. The
    ''' front x = 0 is closed above z = 0.05 and below z = -0.37; between them a recess narrows to a
    ''' 0.1 by 0.05 rectangle at x = -0.43.
    ''' </summary>
    Private Shared Sub sh9040()
        ' This follows the same registration pattern as sh96HO: the counter rises, l is read, and
        ' a new Model takes slot l.
        numero_de_modelos_speaker = numero_de_modelos_speaker + 1
        Dim l As Integer = numero_de_modelos_speaker
        speakerModel(l) = New Model("SH9040")
        ' numeroDeListaEnDirect is set before the reader runs, as in the other three methods.
        speakerModel(l).numeroDeListaEnDirect = l

        ' No setMaxSpl call appears in this method, so unlike the other three models nothing here
        ' gives SH9040 a max SPL value.
        speakerModel(l).setPesoKg(Constantes.factorLibrasKg * 120)
        speakerModel(l).setPowerRating(0)

        ' Here the resource name matches the model name in lower case. StringReader throws
        ' ArgumentNullException on a Nothing string; by that point the counter has already risen
        ' and slot l already holds the new Model.
        Dim lector As System.IO.StringReader = New System.IO.StringReader(My.Resources.sh9040)
        ' This resource is parsed by the VERSION2_SPL reader, not the reader the other three
        ' models use, so its text must follow that reader's layout.
        lee_txt_y_cargalo_a_modelo_caja_numeroVERSION2_SPL(lector, l)
        lector.Close()

        With speakerModel(l)
            With .forma

                ' Face 1 is the back, 2 the top, 3 and 6 the front panels above and below the
                ' opening, 4 and 7 the sides, 5 the bottom, and 8 to 12 the recess.
                .numero_de_caras = 12

                ' The vertex array of each face must hold index 6, since faces 4 and 7 use six
                ' vertices.
                .cara(1).numero_de_vertices = 4
                ' Every x here sits about 7.2e-9 below its nominal value. This holds for the back
                ' at -0.765, the recess back at -0.43 and the front at 0, so the depths between
                ' them stay exact.
                .cara(1).vertice(1).x = -0.765000007152557
                .cara(1).vertice(1).y = 0.5725
                .cara(1).vertice(1).z = 0.58

                .cara(1).vertice(2).x = -0.765000007152557
                .cara(1).vertice(2).y = -0.5725
                .cara(1).vertice(2).z = 0.58

                .cara(1).vertice(3).x = -0.765000007152557
                .cara(1).vertice(3).y = -0.5725
                .cara(1).vertice(3).z = -0.96

                .cara(1).vertice(4).x = -0.765000007152557
                .cara(1).vertice(4).y = 0.5725
                .cara(1).vertice(4).z = -0.96

                ' Face 2 is the top at z = 0.58, 0.765 deep by 1.145 wide.
                .cara(2).numero_de_vertices = 4
                .cara(2).vertice(1).x = -0.765000007152557
                .cara(2).vertice(1).y = -0.5725
                .cara(2).vertice(1).z = 0.58

                .cara(2).vertice(2).x = -0.765000007152557
                .cara(2).vertice(2).y = 0.5725
                .cara(2).vertice(2).z = 0.58

                .cara(2).vertice(3).x = -0.00000000715255737970821
                .cara(2).vertice(3).y = 0.5725
                .cara(2).vertice(3).z = 0.58

                .cara(2).vertice(4).x = -0.00000000715255737970821
                .cara(2).vertice(4).y = -0.5725
                .cara(2).vertice(4).z = 0.58

                ' Face 3 is the upper front panel, 0.53 tall from z = 0.58 down to the opening
                ' edge at 0.05.
                .cara(3).numero_de_vertices = 4
                .cara(3).vertice(1).x = -0.00000000715255737970821
                .cara(3).vertice(1).y = -0.5725
                .cara(3).vertice(1).z = 0.58

                .cara(3).vertice(2).x = -0.00000000715255737970821
                .cara(3).vertice(2).y = 0.5725
                .cara(3).vertice(2).z = 0.58

                .cara(3).vertice(3).x = -0.00000000715255737970821
                .cara(3).vertice(3).y = 0.5725
                .cara(3).vertice(3).z = 0.05

                .cara(3).vertice(4).x = -0.00000000715255737970821
                .cara(3).vertice(4).y = -0.5725
                .cara(3).vertice(4).z = 0.05

                ' Six vertices rather than four. The extra points at z = -0.37 and 0.05 lie on the
                ' front edge where the recess meets this side, so the side shares those corners
                ' with faces 9, 11 and 12.
                .cara(4).numero_de_vertices = 6
                ' Vertices 3 and 4 lie on the straight front edge, so the outline is still a
                ' rectangle 0.765 deep by 1.54 tall, from z = -0.96 to 0.58. Its area is 0.765 ×
                ' 1.54 = 1.178.
                .cara(4).vertice(1).x = -0.765000007152557
                .cara(4).vertice(1).y = 0.5725
                .cara(4).vertice(1).z = -0.96

                .cara(4).vertice(2).x = -0.00000000715255737970821
                .cara(4).vertice(2).y = 0.5725
                .cara(4).vertice(2).z = -0.96

                .cara(4).vertice(3).x = -0.00000000715255737970821
                .cara(4).vertice(3).y = 0.5725
                .cara(4).vertice(3).z = -0.37

                .cara(4).vertice(4).x = -0.00000000715255737970821
                .cara(4).vertice(4).y = 0.5725
                .cara(4).vertice(4).z = 0.05

                .cara(4).vertice(5).x = -0.00000000715255737970821
                .cara(4).vertice(5).y = 0.5725
                .cara(4).vertice(5).z = 0.58

                .cara(4).vertice(6).x = -0.765000007152557
                .cara(4).vertice(6).y = 0.5725
                .cara(4).vertice(6).z = 0.58


                ' Face 5 is the bottom at z = -0.96. It shares its back edge with face 1 and its
                ' side edges with faces 4 and 7.
                .cara(5).numero_de_vertices = 4
                .cara(5).vertice(1).x = -0.00000000715255737970821
                .cara(5).vertice(1).y = 0.5725
                .cara(5).vertice(1).z = -0.96

                .cara(5).vertice(2).x = -0.765000007152557
                .cara(5).vertice(2).y = 0.5725
                .cara(5).vertice(2).z = -0.96

                .cara(5).vertice(3).x = -0.765000007152557
                .cara(5).vertice(3).y = -0.5725
                .cara(5).vertice(3).z = -0.96

                .cara(5).vertice(4).x = -0.00000000715255737970821
                .cara(5).vertice(4).y = -0.5725
                .cara(5).vertice(4).z = -0.96


                ' Face 6 is the lower front panel, 0.59 tall. Adding the 0.53 of face 3 and the
                ' 0.42 opening gives 0.59 + 0.42 + 0.53 = 1.54, the full height of faces 4 and 7.
                .cara(6).numero_de_vertices = 4
                .cara(6).vertice(1).x = -0.00000000715255737970821
                .cara(6).vertice(1).y = 0.5725
                .cara(6).vertice(1).z = -0.37

                .cara(6).vertice(2).x = -0.00000000715255737970821
                .cara(6).vertice(2).y = 0.5725
                .cara(6).vertice(2).z = -0.96

                .cara(6).vertice(3).x = -0.00000000715255737970821
                .cara(6).vertice(3).y = -0.5725
                .cara(6).vertice(3).z = -0.96

                .cara(6).vertice(4).x = -0.00000000715255737970821
                .cara(6).vertice(4).y = -0.5725
                .cara(6).vertice(4).z = -0.37

                ' Face 7 mirrors face 4 at y = -0.5725 with the same six corners. It starts at the
                ' back top and runs down the front, while face 4 starts at the back bottom.
                .cara(7).numero_de_vertices = 6
                .cara(7).vertice(1).x = -0.765000007152557
                .cara(7).vertice(1).y = -0.5725
                .cara(7).vertice(1).z = 0.58

                .cara(7).vertice(2).x = -0.00000000715255737970821
                .cara(7).vertice(2).y = -0.5725
                .cara(7).vertice(2).z = 0.58

                .cara(7).vertice(3).x = -0.00000000715255737970821
                .cara(7).vertice(3).y = -0.5725
                .cara(7).vertice(3).z = 0.05

                .cara(7).vertice(4).x = -0.00000000715255737970821
                .cara(7).vertice(4).y = -0.5725
                .cara(7).vertice(4).z = -0.37

                .cara(7).vertice(5).x = -0.00000000715255737970821
                .cara(7).vertice(5).y = -0.5725
                .cara(7).vertice(5).z = -0.96

                .cara(7).vertice(6).x = -0.765000007152557
                .cara(7).vertice(6).y = -0.5725
                .cara(7).vertice(6).z = -0.96


                ' Faces 8 to 12 form the recess. Face 8 is its back at x = -0.43 (y ±0.05, z 0 to
                ' 0.05). Faces 9 to 12 run from its four edges out to the opening edges at x = 0
                ' (z 0.05 and -0.37, y ±0.5725).
                .cara(8).numero_de_vertices = 4
                ' The recess is 0.43 deep. Its back is 0.1 by 0.05 against an opening at x = 0 of
                ' 1.145 by 0.42.
                .cara(8).vertice(1).x = -0.430000007152557
                .cara(8).vertice(1).y = 0.05
                .cara(8).vertice(1).z = 0.05

                .cara(8).vertice(2).x = -0.430000007152557
                .cara(8).vertice(2).y = -0.05
                .cara(8).vertice(2).z = 0.05

                .cara(8).vertice(3).x = -0.430000007152557
                .cara(8).vertice(3).y = -0.05
                .cara(8).vertice(3).z = 0

                .cara(8).vertice(4).x = -0.430000007152557
                .cara(8).vertice(4).y = 0.05
                .cara(8).vertice(4).z = 0

                ' Lies flat in the plane z = 0.05, while the opposite face 11 slopes from z = 0 at
                ' the back down to -0.37 at the front.
                .cara(9).numero_de_vertices = 4
                ' Face 9 is a trapezoid that widens from 0.1 at the back to 1.145 at the opening
                ' over 0.43 of depth. Its top-edge corners at y = ±0.5725, z = 0.05 are also
                ' corners of faces 4 and 7.
                .cara(9).vertice(1).x = -0.430000007152557
                .cara(9).vertice(1).y = -0.05
                .cara(9).vertice(1).z = 0.05

                .cara(9).vertice(2).x = -0.430000007152557
                .cara(9).vertice(2).y = 0.05
                .cara(9).vertice(2).z = 0.05

                .cara(9).vertice(3).x = -0.00000000715255737970821
                .cara(9).vertice(3).y = 0.5725
                .cara(9).vertice(3).z = 0.05

                .cara(9).vertice(4).x = -0.00000000715255737970821
                .cara(9).vertice(4).y = -0.5725
                .cara(9).vertice(4).z = 0.05

                ' Face 10 is the y = -0.05 wall of the recess. It joins the back edge, z 0 to
                ' 0.05, to the whole y = -0.5725 side of the opening, z 0.05 down to -0.37. Both
                ' ends widen and drop at once.
                .cara(10).numero_de_vertices = 4
                .cara(10).vertice(1).x = -0.430000007152557
                .cara(10).vertice(1).y = -0.05
                .cara(10).vertice(1).z = 0

                .cara(10).vertice(2).x = -0.430000007152557
                .cara(10).vertice(2).y = -0.05
                .cara(10).vertice(2).z = 0.05

                .cara(10).vertice(3).x = -0.00000000715255737970821
                .cara(10).vertice(3).y = -0.5725
                .cara(10).vertice(3).z = 0.05

                .cara(10).vertice(4).x = -0.00000000715255737970821
                .cara(10).vertice(4).y = -0.5725
                .cara(10).vertice(4).z = -0.37

                ' Face 11 drops 0.37 over 0.43 of depth, about 0.86 in z per unit of x.
                .cara(11).numero_de_vertices = 4
                .cara(11).vertice(1).x = -0.430000007152557
                .cara(11).vertice(1).y = 0.05
                .cara(11).vertice(1).z = 0

                .cara(11).vertice(2).x = -0.430000007152557
                .cara(11).vertice(2).y = -0.05
                .cara(11).vertice(2).z = 0

                .cara(11).vertice(3).x = -0.00000000715255737970821
                .cara(11).vertice(3).y = -0.5725
                .cara(11).vertice(3).z = -0.37

                .cara(11).vertice(4).x = -0.00000000715255737970821
                .cara(11).vertice(4).y = 0.5725
                .cara(11).vertice(4).z = -0.37

                ' Face 12 mirrors face 10 on the y = +0.05 side, joining the back edge to the y =
                ' +0.5725 side of the opening.
                .cara(12).numero_de_vertices = 4
                .cara(12).vertice(1).x = -0.430000007152557
                .cara(12).vertice(1).y = 0.05
                .cara(12).vertice(1).z = 0.05

                .cara(12).vertice(2).x = -0.430000007152557
                .cara(12).vertice(2).y = 0.05
                .cara(12).vertice(2).z = 0

                .cara(12).vertice(3).x = -0.00000000715255737970821
                .cara(12).vertice(3).y = 0.5725
                .cara(12).vertice(3).z = -0.37

                .cara(12).vertice(4).x = -0.00000000715255737970821
                .cara(12).vertice(4).y = 0.5725
                .cara(12).vertice(4).z = 0.05

            End With
        End With

    End Sub

    ''' <summary>
    ''' Registers SH DFA as a tapered cabinet. The back at x = -0.63 is 0.16 wide (y ±0.08), and the
    ''' front near x = 0 is 0.71 wide (y ±0.355). The top is flat at z = 0.2348, and the bottom
    ''' slopes from z = -0.04525 at the back to -0.1002 at the front. Each side is split into two
    ''' triangles.
    ''' </summary>
    Private Shared Sub shdfa()
        ' This uses the same slot pattern as the other registrations; the name stored here
        ' contains a space.
        numero_de_modelos_speaker = numero_de_modelos_speaker + 1
        Dim l As Integer = numero_de_modelos_speaker
        speakerModel(l) = New Model("SH DFA")
        speakerModel(l).numeroDeListaEnDirect = l
        ' 127 is passed to setMaxSpl, between SH96HO at 146 and SH MICRO at 125.
        speakerModel(l).setMaxSpl(127)
        ' The 69 scales by Constantes.factorLibrasKg like the other weights, so the stored value
        ' is proportional to it.
        speakerModel(l).setPesoKg(Constantes.factorLibrasKg * 69)
        ' SH DFA gets the largest rating of the four models here: 400, against 120 for SH MICRO
        ' and 0 for the rest.
        speakerModel(l).setPowerRating(400)

        Dim lector As System.IO.StringReader = New System.IO.StringReader(My.Resources.shdfa)
        ' The Models. prefix does not change the call. It is the same reader that sh96HO uses, so
        ' the shdfa text follows that reader's layout.
        Models.lee_txt_y_cargalo_a_modelo_caja_numero(lector, l)
        lector.Close()

        With speakerModel(l)
            With .forma
                ' Of the four models here, only this one sets vertice_radiante. The point (-0.285,
                ' 0, 0.59) lies above the top face at z = 0.2348.
                .vertice_radiante.y = 0
                ' y = 0 puts the point on the plane of symmetry; every face below is mirrored in y
                ' by another face or by itself.
                .vertice_radiante.x = -0.285
                .vertice_radiante.z = 0.59
                ' Face 1 is the back, 2 the bottom, 3 the front and 4 the top. Faces 5 and 6 make
                ' up the y+ side, and faces 7 and 8 the y- side.
                .numero_de_caras = 8

                .cara(1).numero_de_vertices = 4
                ' The back is 0.16 wide and 0.2348 + 0.04525 = 0.28005 tall, and all four of its
                ' vertices share x.
                .cara(1).vertice(1).x = -0.629999998664856
                .cara(1).vertice(1).y = -0.08
                .cara(1).vertice(1).z = -0.04525
                .cara(1).vertice(2).x = -0.629999998664856
                .cara(1).vertice(2).y = 0.08
                .cara(1).vertice(2).z = -0.04525
                .cara(1).vertice(3).x = -0.629999998664856
                .cara(1).vertice(3).y = 0.08
                .cara(1).vertice(3).z = 0.2348
                .cara(1).vertice(4).x = -0.629999998664856
                .cara(1).vertice(4).y = -0.08
                .cara(1).vertice(4).z = 0.2348

                ' The bottom is flat: z depends only on x, dropping 0.05495 from -0.04525 to
                ' -0.1002 over the 0.59 from x = -0.63 to -0.04.
                .cara(2).numero_de_vertices = 4
                .cara(2).vertice(1).x = -0.629999998664856
                .cara(2).vertice(1).y = 0.08
                .cara(2).vertice(1).z = -0.04525
                .cara(2).vertice(2).x = -0.629999998664856
                .cara(2).vertice(2).y = -0.08
                .cara(2).vertice(2).z = -0.04525
                .cara(2).vertice(3).x = -0.039999998664856
                .cara(2).vertice(3).y = -0.355
                .cara(2).vertice(3).z = -0.1002
                .cara(2).vertice(4).x = -0.039999998664856
                .cara(2).vertice(4).y = 0.355
                .cara(2).vertice(4).z = -0.1002

                ' The front leans: x = 0 at the top edge (z 0.2348) and x = -0.04 at the bottom
                ' edge (z -0.1002).
                .cara(3).numero_de_vertices = 4
                ' The front is 0.71 wide and 0.2348 + 0.1002 = 0.335 tall. Both of its y edges
                ' lean the same 0.04 in x, so it stays flat.
                .cara(3).vertice(1).x = 0.00000000133514405087354
                .cara(3).vertice(1).y = 0.355
                .cara(3).vertice(1).z = 0.2348
                .cara(3).vertice(2).x = -0.039999998664856
                .cara(3).vertice(2).y = 0.355
                .cara(3).vertice(2).z = -0.1002
                .cara(3).vertice(3).x = -0.039999998664856
                .cara(3).vertice(3).y = -0.355
                .cara(3).vertice(3).z = -0.1002
                .cara(3).vertice(4).x = 0.00000000133514405087354
                .cara(3).vertice(4).y = -0.355
                .cara(3).vertice(4).z = 0.2348

                ' The top is a trapezoid, 0.16 wide at the back and 0.71 at the front over 0.63 of
                ' depth. Its area is (0.16 + 0.71) / 2 × 0.63 = 0.274.
                .cara(4).numero_de_vertices = 4
                .cara(4).vertice(1).x = -0.629999998664856
                .cara(4).vertice(1).y = 0.08
                .cara(4).vertice(1).z = 0.2348
                .cara(4).vertice(2).x = 0.00000000133514405087354
                .cara(4).vertice(2).y = 0.355
                .cara(4).vertice(2).z = 0.2348
                .cara(4).vertice(3).x = 0.00000000133514405087354
                .cara(4).vertice(3).y = -0.355
                .cara(4).vertice(3).z = 0.2348
                .cara(4).vertice(4).x = -0.629999998664856
                .cara(4).vertice(4).y = -0.08
                .cara(4).vertice(4).z = 0.2348

                ' The four side corners are not coplanar. The plane through the two back corners
                ' and the top front corner reaches y = 0.355 only at x = 0, but the bottom front
                ' corner is at x = -0.04. Splitting along the diagonal from back top to front
                ' bottom gives two triangles, each flat.
                .cara(5).numero_de_vertices = 3
                .cara(5).vertice(1).x = -0.629999998664856
                .cara(5).vertice(1).y = 0.08
                .cara(5).vertice(1).z = 0.2348
                .cara(5).vertice(2).x = -0.039999998664856
                .cara(5).vertice(2).y = 0.355
                .cara(5).vertice(2).z = -0.1002
                .cara(5).vertice(3).x = 0.00000000133514405087354
                .cara(5).vertice(3).y = 0.355
                .cara(5).vertice(3).z = 0.2348

                ' This is the second half of the y+ side. It shares the back-top to front-bottom
                ' diagonal with face 5.
                .cara(6).numero_de_vertices = 3
                .cara(6).vertice(1).x = -0.039999998664856
                .cara(6).vertice(1).y = 0.355
                .cara(6).vertice(1).z = -0.1002
                .cara(6).vertice(2).x = -0.629999998664856
                .cara(6).vertice(2).y = 0.08
                .cara(6).vertice(2).z = 0.2348
                .cara(6).vertice(3).x = -0.629999998664856
                .cara(6).vertice(3).y = 0.08
                .cara(6).vertice(3).z = -0.04525

                ' The y- side is split along the other diagonal, from front top to back bottom, so
                ' the two sides are not divided as mirror images.
                .cara(7).numero_de_vertices = 3
                .cara(7).vertice(1).x = 0.00000000133514405087354
                .cara(7).vertice(1).y = -0.355
                .cara(7).vertice(1).z = 0.2348
                .cara(7).vertice(2).x = -0.629999998664856
                .cara(7).vertice(2).y = -0.08
                .cara(7).vertice(2).z = -0.04525
                .cara(7).vertice(3).x = -0.629999998664856
                .cara(7).vertice(3).y = -0.08
                .cara(7).vertice(3).z = 0.2348

                ' This triangle is the second half of the y- side and shares that diagonal with
                ' face 7.
                .cara(8).numero_de_vertices = 3
                .cara(8).vertice(1).x = -0.629999998664856
                .cara(8).vertice(1).y = -0.08
                .cara(8).vertice(1).z = -0.04525
                .cara(8).vertice(2).x = 0.00000000133514405087354
                .cara(8).vertice(2).y = -0.355
                .cara(8).vertice(2).z = 0.2348
                .cara(8).vertice(3).x = -0.039999998664856
                .cara(8).vertice(3).y = -0.355
                .cara(8).vertice(3).z = -0.1002
            End With
        End With

    End Sub

    ''' <summary>
    ''' Registers SH MICRO: 0.46 wide (y ±0.23) and 0.25 high (z ±0.125). Depth is 0.32 at the top
    ''' but 0.2 at the bottom, because the front slopes from x = 0 at the top to x = -0.12 at the
    ''' bottom.
    ''' </summary>
    Private Shared Sub shmicro()
        ' This uses the same slot pattern as the other registrations.
        numero_de_modelos_speaker = numero_de_modelos_speaker + 1
        Dim l As Integer = numero_de_modelos_speaker
        speakerModel(l) = New Model("SH MICRO")

        ' Here weight and power are set before numeroDeListaEnDirect and max SPL. The only order
        ' the reader needs is for speakerModel(l) to exist, which holds in all four methods.
        speakerModel(l).setPesoKg(Constantes.factorLibrasKg * 23)
        speakerModel(l).setPowerRating(120)

        speakerModel(l).numeroDeListaEnDirect = l
        speakerModel(l).setMaxSpl(125)

        Dim lector As System.IO.StringReader = New System.IO.StringReader(My.Resources.shmicro)
        ' This is the same reader as for SH96HO and SH DFA, so the shmicro text has to follow that
        ' reader's layout.
        Models.lee_txt_y_cargalo_a_modelo_caja_numero(lector, l)
        lector.Close()

        With speakerModel(l)
            With .forma

                ' Face 1 is the y- side, 2 the top, 3 the back, 4 the bottom, 5 the y+ side and 6
                ' the sloped front.
                .numero_de_caras = 6

                ' Face 1 is the y = -0.23 side. In x and z its outline includes the sloped front
                ' edge from (0, 0.125) to (-0.12, -0.125).
                .cara(1).numero_de_vertices = 4
                ' The side is a trapezoid with parallel edges 0.32 at the top and 0.2 at the
                ' bottom, 0.25 apart. Its area is (0.32 + 0.2) / 2 × 0.25 = 0.065.
                .cara(1).vertice(1).x = -0.319999998658896
                .cara(1).vertice(1).y = -0.23
                .cara(1).vertice(1).z = 0.125
                .cara(1).vertice(2).x = 0.00000000134110450522584
                .cara(1).vertice(2).y = -0.23
                .cara(1).vertice(2).z = 0.125
                .cara(1).vertice(3).x = -0.119999998658895
                .cara(1).vertice(3).y = -0.23
                .cara(1).vertice(3).z = -0.125
                .cara(1).vertice(4).x = -0.319999998658896
                .cara(1).vertice(4).y = -0.23
                .cara(1).vertice(4).z = -0.125

                ' The top at z = 0.125 is the full 0.32 deep by 0.46 wide.
                .cara(2).numero_de_vertices = 4
                .cara(2).vertice(1).x = 0.00000000134110450522584
                .cara(2).vertice(1).y = -0.23
                .cara(2).vertice(1).z = 0.125
                .cara(2).vertice(2).x = -0.319999998658896
                .cara(2).vertice(2).y = -0.23
                .cara(2).vertice(2).z = 0.125
                .cara(2).vertice(3).x = -0.319999998658896
                .cara(2).vertice(3).y = 0.23
                .cara(2).vertice(3).z = 0.125
                .cara(2).vertice(4).x = 0.00000000134110450522584
                .cara(2).vertice(4).y = 0.23
                .cara(2).vertice(4).z = 0.125

                ' The back at x = -0.32 is 0.46 by 0.25, and all four of its vertices share x.
                .cara(3).numero_de_vertices = 4
                .cara(3).vertice(1).x = -0.319999998658896
                .cara(3).vertice(1).y = -0.23
                .cara(3).vertice(1).z = -0.125
                .cara(3).vertice(2).x = -0.319999998658896
                .cara(3).vertice(2).y = 0.23
                .cara(3).vertice(2).z = -0.125
                .cara(3).vertice(3).x = -0.319999998658896
                .cara(3).vertice(3).y = 0.23
                .cara(3).vertice(3).z = 0.125
                .cara(3).vertice(4).x = -0.319999998658896
                .cara(3).vertice(4).y = -0.23
                .cara(3).vertice(4).z = 0.125

                ' The bottom reaches only from x = -0.32 to -0.12, 0.2 deep, because the sloped
                ' front cuts it short.
                .cara(4).numero_de_vertices = 4
                .cara(4).vertice(1).x = -0.319999998658896
                .cara(4).vertice(1).y = 0.23
                .cara(4).vertice(1).z = -0.125
                .cara(4).vertice(2).x = -0.319999998658896
                .cara(4).vertice(2).y = -0.23
                .cara(4).vertice(2).z = -0.125
                .cara(4).vertice(3).x = -0.119999998658895
                .cara(4).vertice(3).y = -0.23
                .cara(4).vertice(3).z = -0.125
                .cara(4).vertice(4).x = -0.119999998658895
                .cara(4).vertice(4).y = 0.23
                .cara(4).vertice(4).z = -0.125

                ' Face 5 has the outline of face 1 at y = +0.23, but it starts from the back
                ' bottom corner instead of the back top.
                .cara(5).numero_de_vertices = 4
                .cara(5).vertice(1).x = -0.319999998658896
                .cara(5).vertice(1).y = 0.23
                .cara(5).vertice(1).z = -0.125
                .cara(5).vertice(2).x = -0.119999998658895
                .cara(5).vertice(2).y = 0.23
                .cara(5).vertice(2).z = -0.125
                .cara(5).vertice(3).x = 0.00000000134110450522584
                .cara(5).vertice(3).y = 0.23
                .cara(5).vertice(3).z = 0.125
                .cara(5).vertice(4).x = -0.319999998658896
                .cara(5).vertice(4).y = 0.23
                .cara(5).vertice(4).z = 0.125

                ' The sloped front drops 0.25 in z over 0.12 of depth in x.
                .cara(6).numero_de_vertices = 4
                ' The slanted face is √(0.12² + 0.25²) ≈ 0.277 long. Over the 0.46 width that
                ' gives an area of about 0.128.
                .cara(6).vertice(1).x = -0.119999998658895
                .cara(6).vertice(1).y = 0.23
                .cara(6).vertice(1).z = -0.125
                .cara(6).vertice(2).x = -0.119999998658895
                .cara(6).vertice(2).y = -0.23
                .cara(6).vertice(2).z = -0.125
                .cara(6).vertice(3).x = 0.00000000134110450522584
                .cara(6).vertice(3).y = -0.23
                .cara(6).vertice(3).z = 0.125
                .cara(6).vertice(4).x = 0.00000000134110450522584
                .cara(6).vertice(4).y = 0.23
                .cara(6).vertice(4).z = 0.125


            End With
        End With

    End Sub

End Class
