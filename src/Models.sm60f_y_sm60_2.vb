Partial Public Class Models

    '-------------------------------------------------------------------------------

    '-------------------------------------------------------------------------------


    '-------------------------------------------------------------------------------
    Private Shared Sub sm60f()
            '-------------------------------------------------------------------------------

            '----------------------------------------------------------
            numero_de_modelos_speaker = numero_de_modelos_speaker + 1
            ' Registers the single SM60F cabinet in the next free slot. The counter is bumped on
            ' every call, so calling this twice registers the model twice at two indices rather
            ' than replacing it.
            Dim modelo As Model

            '----------------------------------------------------------
            Dim posicion As Integer = numero_de_modelos_speaker

            '----------------------------------------------------------
            '----------------------------------------------------------
            speakerModel(posicion) = New Model("SM60F")
            ' Must stay equal to posicion, because the model records the speakerModel slot it
            ' occupies.
            speakerModel(posicion).numeroDeListaEnDirect = posicion
            ' The maximum SPL is set per model: sm60_2 stores 153 for its two-box cluster, 16
            ' above this single-box 137, and sm100b does not call setMaxSpl at all.
            speakerModel(posicion).setMaxSpl(137)
            ' The weight is 50 scaled by Constantes.factorLibrasKg rather than a literal value.
            ' sm60_2 uses the same expression, so a change to the factor changes both entries.
            speakerModel(posicion).setPesoKg((50) * Constantes.factorLibrasKg)
            ' Both SM60 entries store a power rating of 800, while sm100b passes 0 to the same
            ' setter.
            speakerModel(posicion).setPowerRating(800)
            '----------------------------------------------------------
            Dim reader As New System.IO.StringReader(My.Resources.sm60)
            ' The loader is given the slot number, not the model, so the New Model must already be
            ' stored at speakerModel(posicion) before this call.
            lee_txt_y_cargalo_a_modelo_caja_numero(reader, posicion)
            ' The geometry below does not use the reader. Because numero_de_caras is set to 10 and
            ' faces 1 to 10 are written from literals, any face data the load may have placed in
            ' those faces is replaced.
            reader.Close()
        '----------------------------------------------------------
        modelo = speakerModel(posicion)
        ' modelo is read back from the slot after the load rather than kept from the New call, so
        ' it is whatever speakerModel(posicion) holds at this point.
        Dim forma As Wireframe
        ' forma is the wireframe taken from that model, and every face and the radiating point
        ' below are written through it.
        forma = modelo.forma
        ' Inside this block every leading dot refers to forma, so .cara(n) and .vertice_radiante
        ' are the wireframe's members and not the model's.
        With forma
            ' The point sits on the y = 0, z = 0 axis at x = -0.52. That is 0.13 beyond the plane
            ' x = -0.39 of face 6 and 0.52 from the plane x ≈ 0 of face 10.
            .vertice_radiante.y = 0
            ' This x carries the same +6.6e-9 shift as the faces. -0.52 + 0.0000000066 gives
            ' -0.5199999934, which keeps the point on the same grid as their coordinates.
            .vertice_radiante.x = -0.519999993443489
            ' With y and z both zero, the point lies on the cabinet's centre line, halfway between
            ' the faces at y = ±0.265 and at z = ±0.265.
            .vertice_radiante.z = 0
            ' Faces are numbered from 1 to numero_de_caras, so this count must equal the highest
            ' cara index filled below. Each numero_de_vertices must likewise equal the number of
            ' vertices given for that face.
            .numero_de_caras = 10
            ' Corners are not shared: each face repeats its own coordinates. Moving a corner such
            ' as (-0.05, -0.265, 0.265) means editing it in faces 1, 2 and 3 alike. Face 1 lies in
            ' the plane z = 0.265. It is 0.53 tall at x ≈ 0 (y ±0.265) and narrows to y -0.075 to
            ' 0.0742 at x = -0.39.
            .cara(1).numero_de_vertices = 7
            ' Every x in this shape carries the same +6.6e-9 shift. So -0.05 is written
            ' -0.0499999934434891, -0.39 is -0.389999993443489 and 0 is 6.55651091752141E-09. Keep
            ' new values on the same shift so repeated corners still match exactly.
            .cara(1).vertice(1).x = -0.0499999934434891
            ' The seven vertices go round the outline in order: first the front strip from x =
            ' -0.05 to x ≈ 0, then along the upper slant to the back, then down the back edge at x
            ' = -0.39 and back to vertex 1.
            .cara(1).vertice(1).y = -0.265
            .cara(1).vertice(1).z = 0.265
            ' x ≈ 0 is 0 + 6.6e-9, the front plane that faces 2, 9 and 10 also use.
            .cara(1).vertice(2).x = 6.55651091752141E-09
            .cara(1).vertice(2).y = -0.265
            .cara(1).vertice(2).z = 0.265
            .cara(1).vertice(3).x = 6.55651091752141E-09
            .cara(1).vertice(3).y = 0.265
            .cara(1).vertice(3).z = 0.265
            .cara(1).vertice(4).x = -0.0499999934434891
            .cara(1).vertice(4).y = 0.265
            .cara(1).vertice(4).z = 0.265
            ' Vertex 5 at (-0.3893, 0.07378) sits 0.0007 in front of the back plane. It is
            ' repeated with identical numbers in faces 4, 5 and 7.
            .cara(1).vertice(5).x = -0.389299993443489
            .cara(1).vertice(5).y = 0.07378
            .cara(1).vertice(5).z = 0.265
            ' The back edge stops at y = 0.0742 rather than 0.075. In this z = 0.265 plane the
            ' strip from 0.0742 to 0.075 belongs to face 7.
            .cara(1).vertice(6).x = -0.389999993443489
            .cara(1).vertice(6).y = 0.0742
            .cara(1).vertice(6).z = 0.265
            ' Closing from this vertex to vertex 1 gives the lower slant, from (-0.39, -0.075) to
            ' (-0.05, -0.265): a rise of 0.19 in |y| over 0.34 in x. Face 3 spans the same edge in
            ' depth.
            .cara(1).vertice(7).x = -0.389999993443489
            .cara(1).vertice(7).y = -0.075
            .cara(1).vertice(7).z = 0.265
            ' Face 2 is the 0.05 by 0.53 strip in the plane y = -0.265 that joins the front face
            ' to the start of the lower slant. Face 9 is its twin at y = +0.265.
            .cara(2).numero_de_vertices = 4
            .cara(2).vertice(1).x = 6.55651091752141E-09
            .cara(2).vertice(1).y = -0.265
            .cara(2).vertice(1).z = 0.265
            .cara(2).vertice(2).x = -0.0499999934434891
            .cara(2).vertice(2).y = -0.265
            .cara(2).vertice(2).z = 0.265
            .cara(2).vertice(3).x = -0.0499999934434891
            .cara(2).vertice(3).y = -0.265
            .cara(2).vertice(3).z = -0.265
            .cara(2).vertice(4).x = 6.55651091752141E-09
            .cara(2).vertice(4).y = -0.265
            .cara(2).vertice(4).z = -0.265
            ' Face 3 is the lower slanted side. It runs from the back edge at y = -0.075 to the
            ' strip at y = -0.265, across the full depth from z = -0.265 to 0.265. Face 8 is the
            ' matching upper slant.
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
            ' The triangle's long side lies along the back edge, from y = 0.0742 down to -0.075,
            ' so it spans only 0.0007 in x at its widest point.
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
            ' Face 5 is the z = -0.265 counterpart of face 1 but has six vertices. The corner
            ' (-0.39, 0.0742) that it leaves out is covered by the triangle in face 4.
            .cara(5).numero_de_vertices = 6
            ' The vertices are listed in the opposite direction round the outline from face 1. The
            ' list starts at the lower front corner, goes to the back first, then forward along
            ' the upper slant and across the front strip.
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
            ' Vertices 5 and 6 are the front corners at x ≈ 0. They are the same points that face
            ' 10 uses at z = -0.265.
            .cara(5).vertice(5).x = 6.55651091752141E-09
            .cara(5).vertice(5).y = 0.265
            .cara(5).vertice(5).z = -0.265
            .cara(5).vertice(6).x = 6.55651091752141E-09
            .cara(5).vertice(6).y = -0.265
            .cara(5).vertice(6).z = -0.265
            ' Face 6 lies in the plane x = -0.39 and spans y ±0.075 by z ±0.265. Its vertices at y
            ' = 0.0742 meet the matching corners of faces 1, 4 and 7.
            .cara(6).numero_de_vertices = 6
            ' The extra points at y = 0.0742 lie on the two edges at z = ±0.265, so this rectangle
            ' has six vertices but only four true corners.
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
            ' Vertices 5 and 6 at y = 0.075 are the back ends of the upper slant, face 8. The
            ' lower slant, face 3, meets this face at y = -0.075.
            .cara(6).vertice(5).x = -0.389999993443489
            .cara(6).vertice(5).y = 0.075
            .cara(6).vertice(5).z = 0.265
            .cara(6).vertice(6).x = -0.389999993443489
            .cara(6).vertice(6).y = 0.075
            .cara(6).vertice(6).z = -0.265
            ' Face 7 is a thin quadrilateral in the plane z = 0.265. It lies between face 1's
            ' upper slant and the line from (-0.05, 0.265) to (-0.39, 0.075), and is at most
            ' 0.0008 wide in y.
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
            ' Face 8 is the upper slanted side. It rises from y = 0.075 at the back to the strip
            ' at y = 0.265, through the whole depth in z.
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
            ' Face 9 is face 2 with y negated, lying in the plane y = 0.265, and its two front
            ' corners are also corners of face 10.
            .cara(9).numero_de_vertices = 4
            .cara(9).vertice(1).x = 6.55651091752141E-09
            .cara(9).vertice(1).y = 0.265
            .cara(9).vertice(1).z = -0.265
            .cara(9).vertice(2).x = -0.0499999934434891
            .cara(9).vertice(2).y = 0.265
            .cara(9).vertice(2).z = -0.265
            .cara(9).vertice(3).x = -0.0499999934434891
            .cara(9).vertice(3).y = 0.265
            .cara(9).vertice(3).z = 0.265
            .cara(9).vertice(4).x = 6.55651091752141E-09
            .cara(9).vertice(4).y = 0.265
            .cara(9).vertice(4).z = 0.265
            ' Face 10 is the 0.53 by 0.53 square in the plane x ≈ 0, with y and z at ±0.265.
            .cara(10).numero_de_vertices = 4
            ' Each of the four corners here is also a corner of face 1 or face 5 and of face 2 or
            ' face 9.
            .cara(10).vertice(1).x = 6.55651091752141E-09
            .cara(10).vertice(1).y = -0.265
            .cara(10).vertice(1).z = -0.265
            .cara(10).vertice(2).x = 6.55651091752141E-09
            .cara(10).vertice(2).y = 0.265
            .cara(10).vertice(2).z = -0.265
            .cara(10).vertice(3).x = 6.55651091752141E-09
            .cara(10).vertice(3).y = 0.265
            .cara(10).vertice(3).z = 0.265
            .cara(10).vertice(4).x = 6.55651091752141E-09
            .cara(10).vertice(4).y = -0.265
            .cara(10).vertice(4).z = 0.265
        End With

    End Sub

    ''' <summary>
    ''' Registers the two-box SM60_2 cluster in the next free slot, after whatever was registered
    ''' before it. It follows the same steps as sm60f and adds the cluster type and the base model
    ''' name.
    ''' </summary>
    Private Shared Sub sm60_2()
        '-------------------------------------------------------------------------------

        '----------------------------------------------------------
        numero_de_modelos_speaker = numero_de_modelos_speaker + 1
        Dim modelo As Model
        '----------------------------------------------------------
        Dim posicion As Integer = numero_de_modelos_speaker

        '----------------------------------------------------------
        '----------------------------------------------------------
        speakerModel(posicion) = New Model("SM60_2")
        speakerModel(posicion).numeroDeListaEnDirect = posicion
        speakerModel(posicion).setMaxSpl(153)
        ' The weight is not doubled for the pair: this is the same 50 × factorLibrasKg that sm60f
        ' stores for one cabinet.
        speakerModel(posicion).setPesoKg((50) * Constantes.factorLibrasKg)
        speakerModel(posicion).setPowerRating(800)
        ' setTipoCluster receives the Model.CLUSTER_2 constant. The cluster type and the
        ' base-model name on the next line are set here and not in sm60f.
        speakerModel(posicion).setTipoCluster(Model.CLUSTER_2)
        ' The base model is referenced by this name string, not by a speakerModel index, so it
        ' does not depend on registration order.
        speakerModel(posicion).nombreModeloBaseDeCluster = "SM60"
        '----------------------------------------------------------
        Dim reader As New System.IO.StringReader(My.Resources.sm60_2)
        ' As in sm60f, the loader reaches the model through its slot, so the store at posicion
        ' must come first.
        lee_txt_y_cargalo_a_modelo_caja_numero(reader, posicion)
        ' Because numero_de_caras is set to 16 below, faces 1 to 16 are written from literals, and
        ' these replace any face data the load may have left in them.
        reader.Close()
        '----------------------------------------------------------
        modelo = speakerModel(posicion)
        ' As in sm60f, the model is read back from the slot after the load, so modelo is the entry
        ' now stored at posicion.
        Dim forma As Wireframe
        forma = modelo.forma
        ' vertice_radiante is not assigned in this block, so it keeps whatever value modelo.forma
        ' already held after the load.
        With forma
            ' One 16-face shape covers both boxes, and the same count rule as in sm60f applies.
            ' The outline is mirrored in y: faces 10 and 8, 11 and 7, and 14 and 15 are the same
            ' faces with y negated.
            .numero_de_caras = 16
            ' The two boxes are 0.051 apart at x ≈ 0 (y = ±0.0255). They converge towards x ≈
            ' -0.43, y ≈ 0, where the faces below close the gap between their backs.
            .cara(1).numero_de_vertices = 7
            ' Face 1 lies in the upper box's back plane and extends it past the box's own back
            ' edge at (-0.4327, -0.0050) to (-0.4356, 0), where the back planes of both boxes
            ' cross y = 0. Moving 0.0057 along the plane gives x = -0.4327 - 0.0029 = -0.4356.
            .cara(1).vertice(1).x = -0.435608910249114
            ' This y is zero apart from rounding left by the rotation (-5.9e-17). The same value
            ' is repeated in faces 2, 4 and 5.
            .cara(1).vertice(1).y = -5.88668003231874E-17
            .cara(1).vertice(1).z = 0.265
            ' (-0.43275, -0.00495) is the SM60F back corner (-0.39, -0.075) turned 30° about the
            ' centre (-0.1325, 0.255). In x, -0.39·0.8660 + 0.075·0.5 - 0.1325 = -0.43275. In y,
            ' -0.39·0.5 - 0.075·0.8660 + 0.255 = -0.00495.
            .cara(1).vertice(2).x = -0.432749929841767
            .cara(1).vertice(2).y = -0.00495189932336843
            .cara(1).vertice(2).z = 0.265
            .cara(1).vertice(3).x = -0.432749929841767
            .cara(1).vertice(3).y = -0.00495189932336843
            .cara(1).vertice(3).z = -0.265
            ' (-0.50735, 0.12426) is the SM60F point (-0.39, 0.0742) under the same turn, so the
            ' upper box's back edge keeps the single box's 0.0742 stop.
            .cara(1).vertice(4).x = -0.507349929841767
            .cara(1).vertice(4).y = 0.12425909092127
            .cara(1).vertice(4).z = -0.265
            ' (-0.50775, 0.12495) is the turned (-0.39, 0.075), the upper box's outer back corner.
            ' Faces 9 and 10 reuse exactly these numbers.
            .cara(1).vertice(5).x = -0.507749929841767
            .cara(1).vertice(5).y = 0.124951911244297
            .cara(1).vertice(5).z = -0.265
            .cara(1).vertice(6).x = -0.507749929841767
            .cara(1).vertice(6).y = 0.124951911244297
            .cara(1).vertice(6).z = 0.265
            .cara(1).vertice(7).x = -0.507349929841767
            .cara(1).vertice(7).y = 0.12425909092127
            .cara(1).vertice(7).z = 0.265
            .cara(2).numero_de_vertices = 8
            ' Face 2 is the top of the upper box at z = 0.265, and it includes the wedge out to
            ' (-0.4356, 0) that face 1 adds at the back.
            .cara(2).vertice(1).x = -0.432749929841767
            .cara(2).vertice(1).y = -0.00495189932336843
            .cara(2).vertice(1).z = 0.265
            .cara(2).vertice(2).x = -0.435608910249114
            .cara(2).vertice(2).y = -5.88668003231874E-17
            .cara(2).vertice(2).z = 0.265
            .cara(2).vertice(3).x = -0.507349929841767
            .cara(2).vertice(3).y = 0.12425909092127
            .cara(2).vertice(3).z = 0.265
            ' (-0.50653, 0.12425) is the turned SM60F point (-0.3893, 0.07378), the vertex that
            ' sits 0.0007 in front of the back plane.
            .cara(2).vertice(4).x = -0.506533712059118
            .cara(2).vertice(4).y = 0.12424536025168
            .cara(2).vertice(4).z = 0.265
            ' (-0.3083, 0.4595) is the turned (-0.05, 0.265), where the outer slant meets the 0.05
            ' strip. Faces 7 and 8 carry its mirror at y = -0.4595.
            .cara(2).vertice(5).x = -0.308301292555058
            .cara(2).vertice(5).y = 0.459496737963341
            .cara(2).vertice(5).z = 0.265
            ' The outer front corner is x = -0.1325 - 0.265·sin 30° = -0.265 and y = 0.255 +
            ' 0.265·cos 30° = 0.255 + 0.2294967 = 0.4844967. These are the full-precision values
            ' behind the rounded 0.4845.
            .cara(2).vertice(6).x = -0.265000022365836
            .cara(2).vertice(6).y = 0.484496737963341
            .cara(2).vertice(6).z = 0.265
            ' Every x in this shape carries an offset of about -2.24e-8. So x = 0 is written
            ' -0.0000000223658362941137, -0.265 is -0.265000022365836, and -0.0433012702 is
            ' -0.0433012926. New points need the same offset to meet existing ones exactly.
            .cara(2).vertice(7).x = -0.0000000223658362941137
            .cara(2).vertice(7).y = 0.0255032739575882
            .cara(2).vertice(7).z = 0.265
            ' (-0.0433, 0.0005) is the turned (-0.05, -0.265), the inner end of the front strip.
            ' It lies 0.001 in y from its lower-box twin at (-0.0433, -0.0005).
            .cara(2).vertice(8).x = -0.0433012925550583
            .cara(2).vertice(8).y = 0.000503273957588285
            .cara(2).vertice(8).z = 0.265
            .cara(3).numero_de_vertices = 4
            ' Face 3 is the lower box's counterpart of SM60F face 7, the thin sliver at z = 0.265.
            ' Its first three points are the turned (-0.39, 0.075), (-0.39, 0.0742) and (-0.3893,
            ' 0.07378), and the fourth is the turned (-0.05, 0.265).
            .cara(3).vertice(1).x = -0.432749929841767
            .cara(3).vertice(1).y = 0.00495189932336845
            .cara(3).vertice(1).z = 0.265
            .cara(3).vertice(2).x = -0.433149929841767
            .cara(3).vertice(2).y = 0.00425907900034089
            .cara(3).vertice(2).z = 0.265
            ' The lower box is SM60F turned -30° about (-0.1325, -0.255), a rotation and not a
            ' mirror. For example, -0.3893·0.866 + 0.07378·0.5 - 0.1325 = -0.43275, and 0.3893·0.5
            ' + 0.07378·0.866 - 0.255 = 0.00354. That is why its 0.0742 detail lands near y = 0.
            .cara(3).vertice(3).x = -0.432753712059118
            .cara(3).vertice(3).y = 0.00354534833075143
            .cara(3).vertice(3).z = 0.265
            .cara(3).vertice(4).x = -0.0433012925550583
            .cara(3).vertice(4).y = -0.000503273957588229
            .cara(3).vertice(4).z = 0.265
            .cara(4).numero_de_vertices = 7
            ' Face 4 carries the lower box's back plane on to (-0.4356, 0), as face 1 does for the
            ' upper box. Its corners (-0.43315, 0.00426) and (-0.50775, -0.12495) are the turned
            ' (-0.39, 0.0742) and (-0.39, -0.075).
            .cara(4).vertice(1).x = -0.433149929841767
            .cara(4).vertice(1).y = 0.00425907900034089
            .cara(4).vertice(1).z = 0.265
            .cara(4).vertice(2).x = -0.432749929841767
            .cara(4).vertice(2).y = 0.00495189932336845
            .cara(4).vertice(2).z = 0.265
            .cara(4).vertice(3).x = -0.432749929841767
            .cara(4).vertice(3).y = 0.00495189932336845
            .cara(4).vertice(3).z = -0.265
            .cara(4).vertice(4).x = -0.433149929841767
            .cara(4).vertice(4).y = 0.00425907900034089
            .cara(4).vertice(4).z = -0.265
            .cara(4).vertice(5).x = -0.507749929841767
            .cara(4).vertice(5).y = -0.124951911244297
            .cara(4).vertice(5).z = -0.265
            .cara(4).vertice(6).x = -0.507749929841767
            .cara(4).vertice(6).y = -0.124951911244297
            .cara(4).vertice(6).z = 0.265
            .cara(4).vertice(7).x = -0.435608910249114
            .cara(4).vertice(7).y = -5.88668003231874E-17
            .cara(4).vertice(7).z = 0.265
            .cara(5).numero_de_vertices = 8
            ' Face 5 is the top of the lower box. It closes from (-0.43275, 0.00354) back to
            ' (-0.43315, 0.00426), which leaves the strip up to (-0.43275, 0.00495) to face 3.
            .cara(5).vertice(1).x = -0.433149929841767
            .cara(5).vertice(1).y = 0.00425907900034089
            .cara(5).vertice(1).z = 0.265
            .cara(5).vertice(2).x = -0.435608910249114
            .cara(5).vertice(2).y = -5.88668003231874E-17
            .cara(5).vertice(2).z = 0.265
            .cara(5).vertice(3).x = -0.507749929841767
            .cara(5).vertice(3).y = -0.124951911244297
            .cara(5).vertice(3).z = 0.265
            ' (-0.3083, -0.4595) is the turned (-0.05, -0.265): -0.0433 - 0.1325 - 0.1325 in x and
            ' 0.025 - 0.2295 - 0.255 in y.
            .cara(5).vertice(4).x = -0.308301292555058
            .cara(5).vertice(4).y = -0.459496737963341
            .cara(5).vertice(4).z = 0.265
            .cara(5).vertice(5).x = -0.265000022365836
            .cara(5).vertice(5).y = -0.484496737963341
            .cara(5).vertice(5).z = 0.265
            .cara(5).vertice(6).x = -0.0000000223658362941137
            .cara(5).vertice(6).y = -0.0255032739575882
            .cara(5).vertice(6).z = 0.265
            .cara(5).vertice(7).x = -0.0433012925550583
            .cara(5).vertice(7).y = -0.000503273957588229
            .cara(5).vertice(7).z = 0.265
            .cara(5).vertice(8).x = -0.432753712059118
            .cara(5).vertice(8).y = 0.00354534833075143
            .cara(5).vertice(8).z = 0.265
            .cara(6).numero_de_vertices = 7
            ' Face 6 is the bottom of the lower box at z = -0.265. Unlike face 5, it has no wedge
            ' point at (-0.4356, 0) and goes from the 0.0742 corner through the 0.07378 point
            ' straight to the front strip.
            .cara(6).vertice(1).x = -0.265000022365836
            .cara(6).vertice(1).y = -0.484496737963341
            .cara(6).vertice(1).z = -0.265
            .cara(6).vertice(2).x = -0.308301292555058
            .cara(6).vertice(2).y = -0.459496737963341
            .cara(6).vertice(2).z = -0.265
            .cara(6).vertice(3).x = -0.507749929841767
            .cara(6).vertice(3).y = -0.124951911244297
            .cara(6).vertice(3).z = -0.265
            .cara(6).vertice(4).x = -0.433149929841767
            .cara(6).vertice(4).y = 0.00425907900034089
            .cara(6).vertice(4).z = -0.265
            .cara(6).vertice(5).x = -0.432753712059118
            .cara(6).vertice(5).y = 0.00354534833075143
            .cara(6).vertice(5).z = -0.265
            .cara(6).vertice(6).x = -0.0433012925550583
            .cara(6).vertice(6).y = -0.000503273957588229
            .cara(6).vertice(6).z = -0.265
            .cara(6).vertice(7).x = -0.0000000223658362941137
            .cara(6).vertice(7).y = -0.0255032739575882
            .cara(6).vertice(7).z = -0.265
            .cara(7).numero_de_vertices = 4
            ' Face 7 is the 0.05 step at the outer end of the lower front. Its length is √(0.0433²
            ' + 0.025²) = 0.05, and it spans the full height in z.
            .cara(7).vertice(1).x = -0.308301292555058
            .cara(7).vertice(1).y = -0.459496737963341
            .cara(7).vertice(1).z = -0.265
            .cara(7).vertice(2).x = -0.265000022365836
            .cara(7).vertice(2).y = -0.484496737963341
            .cara(7).vertice(2).z = -0.265
            .cara(7).vertice(3).x = -0.265000022365836
            .cara(7).vertice(3).y = -0.484496737963341
            .cara(7).vertice(3).z = 0.265
            .cara(7).vertice(4).x = -0.308301292555058
            .cara(7).vertice(4).y = -0.459496737963341
            .cara(7).vertice(4).z = 0.265
            .cara(8).numero_de_vertices = 4
            ' Face 8 is the lower box's outer slanted side. Its length, √(0.19945² + 0.33454²) ≈
            ' 0.3895, equals that of the SM60F slant from (-0.39, -0.075) to (-0.05, -0.265).
            .cara(8).vertice(1).x = -0.507749929841767
            .cara(8).vertice(1).y = -0.124951911244297
            .cara(8).vertice(1).z = -0.265
            .cara(8).vertice(2).x = -0.308301292555058
            .cara(8).vertice(2).y = -0.459496737963341
            .cara(8).vertice(2).z = -0.265
            .cara(8).vertice(3).x = -0.308301292555058
            .cara(8).vertice(3).y = -0.459496737963341
            .cara(8).vertice(3).z = 0.265
            .cara(8).vertice(4).x = -0.507749929841767
            .cara(8).vertice(4).y = -0.124951911244297
            .cara(8).vertice(4).z = 0.265
            .cara(9).numero_de_vertices = 4
            ' Face 9 is the upper box's counterpart of SM60F face 7, the sliver at z = 0.265
            ' between the slant and the outer back corner, at most 0.0008 wide.
            .cara(9).vertice(1).x = -0.507749929841767
            .cara(9).vertice(1).y = 0.124951911244297
            .cara(9).vertice(1).z = 0.265
            .cara(9).vertice(2).x = -0.308301292555058
            .cara(9).vertice(2).y = 0.459496737963341
            .cara(9).vertice(2).z = 0.265
            .cara(9).vertice(3).x = -0.506533712059118
            .cara(9).vertice(3).y = 0.12424536025168
            .cara(9).vertice(3).z = 0.265
            .cara(9).vertice(4).x = -0.507349929841767
            .cara(9).vertice(4).y = 0.12425909092127
            .cara(9).vertice(4).z = 0.265
            .cara(10).numero_de_vertices = 4
            .cara(10).vertice(1).x = -0.308301292555058
            .cara(10).vertice(1).y = 0.459496737963341
            .cara(10).vertice(1).z = 0.265
            .cara(10).vertice(2).x = -0.507749929841767
            .cara(10).vertice(2).y = 0.124951911244297
            .cara(10).vertice(2).z = 0.265
            .cara(10).vertice(3).x = -0.507749929841767
            .cara(10).vertice(3).y = 0.124951911244297
            .cara(10).vertice(3).z = -0.265
            .cara(10).vertice(4).x = -0.308301292555058
            .cara(10).vertice(4).y = 0.459496737963341
            .cara(10).vertice(4).z = -0.265
            .cara(11).numero_de_vertices = 4
            .cara(11).vertice(1).x = -0.265000022365836
            .cara(11).vertice(1).y = 0.484496737963341
            .cara(11).vertice(1).z = 0.265
            .cara(11).vertice(2).x = -0.308301292555058
            .cara(11).vertice(2).y = 0.459496737963341
            .cara(11).vertice(2).z = 0.265
            .cara(11).vertice(3).x = -0.308301292555058
            .cara(11).vertice(3).y = 0.459496737963341
            .cara(11).vertice(3).z = -0.265
            .cara(11).vertice(4).x = -0.265000022365836
            .cara(11).vertice(4).y = 0.484496737963341
            .cara(11).vertice(4).z = -0.265
            .cara(12).numero_de_vertices = 7
            ' Face 12 is the bottom of the upper box at z = -0.265. Its outline goes from
            ' (-0.50653, 0.12425) to (-0.50735, 0.12426) without the corner (-0.50775, 0.12495),
            ' and it has no point at (-0.4356, 0).
            .cara(12).vertice(1).x = -0.265000022365836
            .cara(12).vertice(1).y = 0.484496737963341
            .cara(12).vertice(1).z = -0.265
            .cara(12).vertice(2).x = -0.308301292555058
            .cara(12).vertice(2).y = 0.459496737963341
            .cara(12).vertice(2).z = -0.265
            .cara(12).vertice(3).x = -0.506533712059118
            .cara(12).vertice(3).y = 0.12424536025168
            .cara(12).vertice(3).z = -0.265
            .cara(12).vertice(4).x = -0.507349929841767
            .cara(12).vertice(4).y = 0.12425909092127
            .cara(12).vertice(4).z = -0.265
            .cara(12).vertice(5).x = -0.432749929841767
            .cara(12).vertice(5).y = -0.00495189932336843
            .cara(12).vertice(5).z = -0.265
            .cara(12).vertice(6).x = -0.0433012925550583
            .cara(12).vertice(6).y = 0.000503273957588285
            .cara(12).vertice(6).z = -0.265
            .cara(12).vertice(7).x = -0.0000000223658362941137
            .cara(12).vertice(7).y = 0.0255032739575882
            .cara(12).vertice(7).z = -0.265
            .cara(13).numero_de_vertices = 4
            ' Face 13 is the 0.05 step at the inner end of the lower front, running from (-0.0433,
            ' -0.0005) to the front corner at y = -0.0255. Face 16 is its upper-box twin.
            .cara(13).vertice(1).x = -0.0433012925550583
            .cara(13).vertice(1).y = -0.000503273957588229
            .cara(13).vertice(1).z = 0.265
            .cara(13).vertice(2).x = -0.0000000223658362941137
            .cara(13).vertice(2).y = -0.0255032739575882
            .cara(13).vertice(2).z = 0.265
            .cara(13).vertice(3).x = -0.0000000223658362941137
            .cara(13).vertice(3).y = -0.0255032739575882
            .cara(13).vertice(3).z = -0.265
            .cara(13).vertice(4).x = -0.0433012925550583
            .cara(13).vertice(4).y = -0.000503273957588229
            .cara(13).vertice(4).z = -0.265
            ' The upper box matches the SM60F outline turned 30° about z. Its face at x ≈ 0 runs
            ' from (0, 0.0255) to (-0.265, 0.4845), a length of 0.53, because 0.53·sin 30° = 0.265
            ' and 0.0255 + 0.53·cos 30° = 0.4845.
            .cara(14).numero_de_vertices = 4
            .cara(14).vertice(1).x = -0.265000022365836
            .cara(14).vertice(1).y = 0.484496737963341
            .cara(14).vertice(1).z = -0.265
            .cara(14).vertice(2).x = -0.0000000223658362941137
            .cara(14).vertice(2).y = 0.0255032739575882
            .cara(14).vertice(2).z = -0.265
            .cara(14).vertice(3).x = -0.0000000223658362941137
            .cara(14).vertice(3).y = 0.0255032739575882
            .cara(14).vertice(3).z = 0.265
            .cara(14).vertice(4).x = -0.265000022365836
            .cara(14).vertice(4).y = 0.484496737963341
            .cara(14).vertice(4).z = 0.265
            .cara(15).numero_de_vertices = 4
            ' Face 15 is the lower box's 0.53-wide front, SM60F face 10 turned -30°. Its ends (0,
            ' -0.0255) and (-0.265, -0.4845) come from -0.255 ± 0.2294967 in y.
            .cara(15).vertice(1).x = -0.265000022365836
            .cara(15).vertice(1).y = -0.484496737963341
            .cara(15).vertice(1).z = -0.265
            .cara(15).vertice(2).x = -0.0000000223658362941137
            .cara(15).vertice(2).y = -0.0255032739575882
            .cara(15).vertice(2).z = -0.265
            .cara(15).vertice(3).x = -0.0000000223658362941137
            .cara(15).vertice(3).y = -0.0255032739575882
            .cara(15).vertice(3).z = 0.265
            .cara(15).vertice(4).x = -0.265000022365836
            .cara(15).vertice(4).y = -0.484496737963341
            .cara(15).vertice(4).z = 0.265
            ' This 0.05 step from (0, 0.0255) to (-0.0433, 0.0005) is the SM60F 0.05 step turned
            ' by the same 30°: 0.05·cos 30° = 0.0433 and 0.05·sin 30° = 0.025.
            .cara(16).numero_de_vertices = 4
            .cara(16).vertice(1).x = -0.0000000223658362941137
            .cara(16).vertice(1).y = 0.0255032739575882
            .cara(16).vertice(1).z = -0.265
            .cara(16).vertice(2).x = -0.0433012925550583
            .cara(16).vertice(2).y = 0.000503273957588285
            .cara(16).vertice(2).z = -0.265
            .cara(16).vertice(3).x = -0.0433012925550583
            .cara(16).vertice(3).y = 0.000503273957588285
            .cara(16).vertice(3).z = 0.265
            .cara(16).vertice(4).x = -0.0000000223658362941137
            .cara(16).vertice(4).y = 0.0255032739575882
            .cara(16).vertice(4).z = 0.265
        End With

    End Sub


End Class
