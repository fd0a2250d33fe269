' Registers the "SH60 3" speaker entry. It takes the next slot in the shared speakerModel table
' and sets the entry's ratings and cluster settings. It then loads more per-model data from an
' embedded text resource through lee_txt_y_cargalo_a_modelo_caja_numero. Last, it writes the
' enclosure outline into the entry's forma as 27 planar polygons plus a radiating point. The
' shared counter numero_de_modelos_speaker is both read and advanced here, so the slot this entry
' lands in depends on how many registrations ran before it. The shape is written after the
' resource load, so for this slot these shape values replace any the loader sets in the same
' fields.
Imports System.Math
Imports OpenTK.Graphics.OpenGL
Imports OpenTK.Graphics
Imports QuickFont
Partial Public Class Models

    ''' <summary>
    ''' Each call appends a new entry. Nothing checks whether an "SH60 3" entry already exists, so
    ''' two calls leave two copies at consecutive indices.
    ''' </summary>
    Private Shared Sub sh60_3()
        ' The counter is advanced before it is copied, so indice is the counter's new value. For
        ' example, if three models were registered earlier, the counter goes from 3 to 4 and this
        ' model is stored at speakerModel(4).
        numero_de_modelos_speaker = numero_de_modelos_speaker + 1
        Dim indice As Integer = numero_de_modelos_speaker
        speakerModel(indice) = New Model("SH60 3")
        ' Stores the slot number on the model itself, so the Model object carries its own position
        ' in speakerModel.
        speakerModel(indice).numeroDeListaEnDirect = indice
        speakerModel(indice).setMaxSpl(145.4)
        ' The weight is 127.0 scaled by the shared Constantes.factorLibrasKg rather than a
        ' literal, so the stored figure follows whatever that factor holds.
        speakerModel(indice).setPesoKg(Constantes.factorLibrasKg * 127.0)
        speakerModel(indice).setPowerRating(1000.0)
        ' Together with the base name below, this marks the entry as a CLUSTER_3 variant of
        ' "SH60". The base name is kept separate from the display name "SH60 3" passed to the
        ' constructor.
        speakerModel(indice).setTipoCluster(Model.CLUSTER_3)
        speakerModel(indice).nombreModeloBaseDeCluster = "SH60"
        ' Wrapping the embedded text resource in a StringReader lets the shared loader read it
        ' line by line, as it would a file, and fill the slot given by indice.
        Dim Sr As New IO.StringReader(My.Resources.sh60_3)
        lee_txt_y_cargalo_a_modelo_caja_numero(Sr, indice)
        Sr.Close()
        With speakerModel(indice)
            ' Both With blocks target the same entry. The inner one scopes the assignments to its
            ' forma.
            With speakerModel(indice).forma
                ' The radiating point sits on the x axis, midway between the two z planes used by
                ' every face. Its x of -0.68364 is 0.135 behind the channel's rear wall at x =
                ' -0.54864, which face 25 writes.
                .vertice_radiante.y = 0
                ' Most x values carry the same tiny shift as the front plane at
                ' -1.27410888506319E-08. For example, -0.683640012741089 is -0.68364 minus that
                ' amount, and -0.0762000127410888 is -0.0762 minus it. Moving the model along x
                ' means shifting every x below by one amount.
                .vertice_radiante.x = -0.683640012741089
                .vertice_radiante.z = 0
                ' Faces are filled at indices 1 through 27, matching this count, so adding or
                ' removing a face means changing it too. Every vertex z below is +0.3556 or
                ' -0.3556, so each face lies flat in one of those two planes or is a wall spanning
                ' both.
                .numero_de_caras = 27
                ' Face 1 lies in the z = +0.3556 plane and outlines the region between the inner
                ' channel and the upper wing (y > 0). Its count of 8 matches the vertices written
                ' for it, as each face's count does below.
                .cara(1).numero_de_vertices = 8
                .cara(1).vertice(1).x = -0.553448439125551
                .cara(1).vertice(1).y = 0.0807184295108992
                .cara(1).vertice(1).z = 0.3556
                .cara(1).vertice(2).x = -0.297542706351434
                .cara(1).vertice(2).y = 0.222913385281971
                .cara(1).vertice(2).z = 0.3556
                .cara(1).vertice(3).x = -0.0762000127410888
                .cara(1).vertice(3).y = 0.3556
                .cara(1).vertice(3).z = 0.3556
                .cara(1).vertice(4).x = -0.0677227509340143
                .cara(1).vertice(4).y = 0.3556
                .cara(1).vertice(4).z = 0.3556
                .cara(1).vertice(5).x = -0.0338613845197608
                .cara(1).vertice(5).y = 0.414249607043194
                .cara(1).vertice(5).z = 0.3556
                .cara(1).vertice(6).x = -0.649778651691253
                .cara(1).vertice(6).y = 0.769849607043194
                .cara(1).vertice(6).z = 0.3556
                .cara(1).vertice(7).x = -0.687878651691253
                .cara(1).vertice(7).y = 0.703858471274819
                .cara(1).vertice(7).z = 0.3556
                .cara(1).vertice(8).x = -0.678831597085463
                .cara(1).vertice(8).y = 0.153108429510899
                .cara(1).vertice(8).z = 0.3556
                ' Face 2 is the wall along the outer edge of that region, from (-0.5534, 0.0807)
                ' to (-0.0720, 0.3483). Both of its segments have a slope of about 0.5557 (rise
                ' 0.1422 over run 0.2559, then 0.1253 over 0.2256), so the edge is straight.
                .cara(2).numero_de_vertices = 6
                .cara(2).vertice(1).x = -0.297542706351434
                .cara(2).vertice(1).y = 0.222913385281971
                .cara(2).vertice(1).z = 0.3556
                .cara(2).vertice(2).x = -0.553448439125551
                .cara(2).vertice(2).y = 0.0807184295108992
                .cara(2).vertice(2).z = 0.3556
                .cara(2).vertice(3).x = -0.553448439125551
                .cara(2).vertice(3).y = 0.0807184295108992
                .cara(2).vertice(3).z = -0.3556
                .cara(2).vertice(4).x = -0.297542706351434
                .cara(2).vertice(4).y = 0.222913385281971
                .cara(2).vertice(4).z = -0.3556
                .cara(2).vertice(5).x = -0.0719613845197609
                .cara(2).vertice(5).y = 0.348258471274819
                .cara(2).vertice(5).z = -0.3556
                .cara(2).vertice(6).x = -0.0719613845197609
                .cara(2).vertice(6).y = 0.348258471274819
                .cara(2).vertice(6).z = 0.3556
                ' Face 3 is the upper channel wall, running from (-0.0762, 0.3556) to (-0.54864,
                ' 0.07239). Its segments rise 0.13269 over 0.22134 and 0.15052 over 0.25110, both
                ' a slope of about 0.5995, so the middle vertex at x = -0.29754 lies on one
                ' straight line. The channel therefore narrows from 0.7112 wide to 0.14478 over a
                ' depth of 0.47244.
                .cara(3).numero_de_vertices = 6
                .cara(3).vertice(1).x = -0.0762000127410888
                .cara(3).vertice(1).y = 0.3556
                .cara(3).vertice(1).z = 0.3556
                .cara(3).vertice(2).x = -0.297542706351434
                .cara(3).vertice(2).y = 0.222913385281971
                .cara(3).vertice(2).z = 0.3556
                .cara(3).vertice(3).x = -0.548640012741089
                .cara(3).vertice(3).y = 0.07239
                .cara(3).vertice(3).z = 0.3556
                .cara(3).vertice(4).x = -0.548640012741089
                .cara(3).vertice(4).y = 0.07239
                .cara(3).vertice(4).z = -0.3556
                .cara(3).vertice(5).x = -0.297542706351434
                .cara(3).vertice(5).y = 0.222913385281971
                .cara(3).vertice(5).z = -0.3556
                .cara(3).vertice(6).x = -0.0762000127410888
                .cara(3).vertice(6).y = 0.3556
                .cara(3).vertice(6).z = -0.3556
                ' Face 4 is face 13 with y negated: the small patch in the z = +0.3556 plane where
                ' the lower channel wall meets the front strip.
                .cara(4).numero_de_vertices = 4
                .cara(4).vertice(1).x = -0.0719613845197599
                .cara(4).vertice(1).y = -0.348258471274819
                .cara(4).vertice(1).z = 0.3556
                .cara(4).vertice(2).x = -0.0677227509340134
                .cara(4).vertice(2).y = -0.3556
                .cara(4).vertice(2).z = 0.3556
                .cara(4).vertice(3).x = -0.0762000127410888
                .cara(4).vertice(3).y = -0.3556
                .cara(4).vertice(3).z = 0.3556
                .cara(4).vertice(4).x = -0.297542706351441
                .cara(4).vertice(4).y = -0.222913385281966
                .cara(4).vertice(4).z = 0.3556
                ' Face 5 is face 2 reflected in y = 0. Its vertices run in the same order with y
                ' negated, so the lower outer wall matches the upper one.
                .cara(5).numero_de_vertices = 6
                .cara(5).vertice(1).x = -0.0719613845197599
                .cara(5).vertice(1).y = -0.348258471274819
                .cara(5).vertice(1).z = 0.3556
                .cara(5).vertice(2).x = -0.297542706351441
                .cara(5).vertice(2).y = -0.222913385281966
                .cara(5).vertice(2).z = 0.3556
                .cara(5).vertice(3).x = -0.553448439125551
                .cara(5).vertice(3).y = -0.0807184295108992
                .cara(5).vertice(3).z = 0.3556
                .cara(5).vertice(4).x = -0.553448439125551
                .cara(5).vertice(4).y = -0.0807184295108992
                .cara(5).vertice(4).z = -0.3556
                .cara(5).vertice(5).x = -0.297542706351441
                .cara(5).vertice(5).y = -0.222913385281966
                .cara(5).vertice(5).z = -0.3556
                .cara(5).vertice(6).x = -0.0719613845197599
                .cara(5).vertice(6).y = -0.348258471274819
                .cara(5).vertice(6).z = -0.3556
                ' Face 6 repeats face 13's outline in the z = -0.3556 plane.
                .cara(6).numero_de_vertices = 4
                .cara(6).vertice(1).x = -0.0719613845197609
                .cara(6).vertice(1).y = 0.348258471274819
                .cara(6).vertice(1).z = -0.3556
                .cara(6).vertice(2).x = -0.297542706351434
                .cara(6).vertice(2).y = 0.222913385281971
                .cara(6).vertice(2).z = -0.3556
                .cara(6).vertice(3).x = -0.0762000127410888
                .cara(6).vertice(3).y = 0.3556
                .cara(6).vertice(3).z = -0.3556
                .cara(6).vertice(4).x = -0.0677227509340143
                .cara(6).vertice(4).y = 0.3556
                .cara(6).vertice(4).z = -0.3556
                ' Face 7 lies in the z = -0.3556 plane and traces the whole channel. It goes from
                ' the top front corner back along both channel walls to the rear at x = -0.54864,
                ' then forward to the front plane at x ≈ 0 and around to (-0.0677, 0.3556).
                .cara(7).numero_de_vertices = 9
                .cara(7).vertice(1).x = -0.0762000127410888
                .cara(7).vertice(1).y = 0.3556
                .cara(7).vertice(1).z = -0.3556
                .cara(7).vertice(2).x = -0.297542706351434
                .cara(7).vertice(2).y = 0.222913385281971
                .cara(7).vertice(2).z = -0.3556
                .cara(7).vertice(3).x = -0.548640012741089
                .cara(7).vertice(3).y = 0.07239
                .cara(7).vertice(3).z = -0.3556
                .cara(7).vertice(4).x = -0.548640012741089
                .cara(7).vertice(4).y = -0.07239
                .cara(7).vertice(4).z = -0.3556
                .cara(7).vertice(5).x = -0.297542706351441
                .cara(7).vertice(5).y = -0.222913385281966
                .cara(7).vertice(5).z = -0.3556
                .cara(7).vertice(6).x = -0.0762000127410888
                .cara(7).vertice(6).y = -0.3556
                .cara(7).vertice(6).z = -0.3556
                ' These two vertices sit on the front plane x = -1.27410888506319E-08, the same
                ' plane that face 15 fills.
                .cara(7).vertice(7).x = -1.27410888506319E-08
                .cara(7).vertice(7).y = -0.3556
                .cara(7).vertice(7).z = -0.3556
                .cara(7).vertice(8).x = -1.27410888506319E-08
                .cara(7).vertice(8).y = 0.3556
                .cara(7).vertice(8).z = -0.3556
                .cara(7).vertice(9).x = -0.0677227509340143
                .cara(7).vertice(9).y = 0.3556
                .cara(7).vertice(9).z = -0.3556
                ' Face 8 is the lower outer region in the z = -0.3556 plane. It is the back-plane
                ' counterpart of face 17.
                .cara(8).numero_de_vertices = 7
                .cara(8).vertice(1).x = -0.0719613845197599
                .cara(8).vertice(1).y = -0.348258471274819
                .cara(8).vertice(1).z = -0.3556
                .cara(8).vertice(2).x = -0.297542706351441
                .cara(8).vertice(2).y = -0.222913385281966
                .cara(8).vertice(2).z = -0.3556
                .cara(8).vertice(3).x = -0.553448439125551
                .cara(8).vertice(3).y = -0.0807184295108992
                .cara(8).vertice(3).z = -0.3556
                .cara(8).vertice(4).x = -0.678831597085462
                .cara(8).vertice(4).y = -0.153108429510899
                .cara(8).vertice(4).z = -0.3556
                .cara(8).vertice(5).x = -0.687878651691253
                .cara(8).vertice(5).y = -0.703858471274819
                .cara(8).vertice(5).z = -0.3556
                .cara(8).vertice(6).x = -0.649778651691253
                .cara(8).vertice(6).y = -0.769849607043194
                .cara(8).vertice(6).z = -0.3556
                .cara(8).vertice(7).x = -0.0338613845197608
                .cara(8).vertice(7).y = -0.414249607043193
                .cara(8).vertice(7).z = -0.3556
                ' Face 9 closes the upper wing tip between (-0.6499, 0.7698) and (-0.6879,
                ' 0.7039). That edge runs 0.0381 in x and 0.0660 in y, a length of about 0.0762.
                .cara(9).numero_de_vertices = 4
                .cara(9).vertice(1).x = -0.649778651691253
                .cara(9).vertice(1).y = 0.769849607043194
                .cara(9).vertice(1).z = -0.3556
                .cara(9).vertice(2).x = -0.687878651691253
                .cara(9).vertice(2).y = 0.703858471274819
                .cara(9).vertice(2).z = -0.3556
                .cara(9).vertice(3).x = -0.687878651691253
                .cara(9).vertice(3).y = 0.703858471274819
                .cara(9).vertice(3).z = 0.3556
                .cara(9).vertice(4).x = -0.649778651691253
                .cara(9).vertice(4).y = 0.769849607043194
                .cara(9).vertice(4).z = 0.3556
                ' Face 10 is the long upper wing wall, from (-0.0339, 0.4142) to (-0.6498,
                ' 0.7698). It runs -0.61592 in x and 0.3556 in y, a slope of about 0.577 and a
                ' length of sqrt(0.37935 + 0.12645) ≈ 0.7112. Face 27 mirrors it.
                .cara(10).numero_de_vertices = 4
                .cara(10).vertice(1).x = -0.0338613845197608
                .cara(10).vertice(1).y = 0.414249607043194
                .cara(10).vertice(1).z = -0.3556
                .cara(10).vertice(2).x = -0.649778651691253
                .cara(10).vertice(2).y = 0.769849607043194
                .cara(10).vertice(2).z = -0.3556
                .cara(10).vertice(3).x = -0.649778651691253
                .cara(10).vertice(3).y = 0.769849607043194
                .cara(10).vertice(3).z = 0.3556
                .cara(10).vertice(4).x = -0.0338613845197608
                .cara(10).vertice(4).y = 0.414249607043194
                .cara(10).vertice(4).z = 0.3556
                ' Face 11 is face 1 moved to the z = -0.3556 plane, with the same eight points
                ' listed in a different order.
                .cara(11).numero_de_vertices = 8
                .cara(11).vertice(1).x = -0.0338613845197608
                .cara(11).vertice(1).y = 0.414249607043194
                .cara(11).vertice(1).z = -0.3556
                .cara(11).vertice(2).x = -0.0677227509340143
                .cara(11).vertice(2).y = 0.3556
                .cara(11).vertice(2).z = -0.3556
                .cara(11).vertice(3).x = -0.0762000127410888
                .cara(11).vertice(3).y = 0.3556
                .cara(11).vertice(3).z = -0.3556
                .cara(11).vertice(4).x = -0.297542706351434
                .cara(11).vertice(4).y = 0.222913385281971
                .cara(11).vertice(4).z = -0.3556
                .cara(11).vertice(5).x = -0.553448439125551
                .cara(11).vertice(5).y = 0.0807184295108992
                .cara(11).vertice(5).z = -0.3556
                .cara(11).vertice(6).x = -0.678831597085463
                .cara(11).vertice(6).y = 0.153108429510899
                .cara(11).vertice(6).z = -0.3556
                .cara(11).vertice(7).x = -0.687878651691253
                .cara(11).vertice(7).y = 0.703858471274819
                .cara(11).vertice(7).z = -0.3556
                .cara(11).vertice(8).x = -0.649778651691253
                .cara(11).vertice(8).y = 0.769849607043194
                .cara(11).vertice(8).z = -0.3556
                ' Face 12 is the wall on the short front edge of the upper wing. Its points
                ' (-0.0720, 0.3483), (-0.0677, 0.3556) and (-0.0339, 0.4142) are collinear. This
                ' edge runs (-0.0381, -0.0660), and its dot product with face 10's direction
                ' (-0.6159, 0.3556) is 0.02347 - 0.02347 ≈ 0. So in the xy view the wing is a
                ' 0.7112 by 0.0762 rectangle, its tip edge (face 9) parallel to this one.
                .cara(12).numero_de_vertices = 6
                .cara(12).vertice(1).x = -0.0719613845197609
                .cara(12).vertice(1).y = 0.348258471274819
                .cara(12).vertice(1).z = -0.3556
                .cara(12).vertice(2).x = -0.0677227509340143
                .cara(12).vertice(2).y = 0.3556
                .cara(12).vertice(2).z = -0.3556
                .cara(12).vertice(3).x = -0.0338613845197608
                .cara(12).vertice(3).y = 0.414249607043194
                .cara(12).vertice(3).z = -0.3556
                .cara(12).vertice(4).x = -0.0338613845197608
                .cara(12).vertice(4).y = 0.414249607043194
                .cara(12).vertice(4).z = 0.3556
                .cara(12).vertice(5).x = -0.0677227509340143
                .cara(12).vertice(5).y = 0.3556
                .cara(12).vertice(5).z = 0.3556
                .cara(12).vertice(6).x = -0.0719613845197609
                .cara(12).vertice(6).y = 0.348258471274819
                .cara(12).vertice(6).z = 0.3556
                ' Face 13 is the small patch in the z = +0.3556 plane where the upper channel
                ' wall, the outer wall and the front strip meet near x = -0.07.
                .cara(13).numero_de_vertices = 4
                .cara(13).vertice(1).x = -0.0677227509340143
                .cara(13).vertice(1).y = 0.3556
                .cara(13).vertice(1).z = 0.3556
                .cara(13).vertice(2).x = -0.0719613845197609
                .cara(13).vertice(2).y = 0.348258471274819
                .cara(13).vertice(2).z = 0.3556
                .cara(13).vertice(3).x = -0.297542706351434
                .cara(13).vertice(3).y = 0.222913385281971
                .cara(13).vertice(3).z = 0.3556
                .cara(13).vertice(4).x = -0.0762000127410888
                .cara(13).vertice(4).y = 0.3556
                .cara(13).vertice(4).z = 0.3556
                ' Face 14 lies in the plane y = +0.3556. It covers the strip from the front plane
                ' back to x = -0.0762 and includes the corner at x = -0.0677, so its edges line up
                ' with faces 12 and 13.
                .cara(14).numero_de_vertices = 6
                .cara(14).vertice(1).x = -0.0677227509340143
                .cara(14).vertice(1).y = 0.3556
                .cara(14).vertice(1).z = 0.3556
                .cara(14).vertice(2).x = -0.0762000127410888
                .cara(14).vertice(2).y = 0.3556
                .cara(14).vertice(2).z = 0.3556
                .cara(14).vertice(3).x = -0.0762000127410888
                .cara(14).vertice(3).y = 0.3556
                .cara(14).vertice(3).z = -0.3556
                .cara(14).vertice(4).x = -0.0677227509340143
                .cara(14).vertice(4).y = 0.3556
                .cara(14).vertice(4).z = -0.3556
                .cara(14).vertice(5).x = -1.27410888506319E-08
                .cara(14).vertice(5).y = 0.3556
                .cara(14).vertice(5).z = -0.3556
                .cara(14).vertice(6).x = -1.27410888506319E-08
                .cara(14).vertice(6).y = 0.3556
                .cara(14).vertice(6).z = 0.3556
                ' Face 15 is the front plane at x ≈ 0. It is a square with y and z both spanning
                ' ±0.3556, so each side is 0.7112.
                .cara(15).numero_de_vertices = 4
                .cara(15).vertice(1).x = -1.27410888506319E-08
                .cara(15).vertice(1).y = -0.3556
                .cara(15).vertice(1).z = 0.3556
                .cara(15).vertice(2).x = -1.27410888506319E-08
                .cara(15).vertice(2).y = 0.3556
                .cara(15).vertice(2).z = 0.3556
                .cara(15).vertice(3).x = -1.27410888506319E-08
                .cara(15).vertice(3).y = 0.3556
                .cara(15).vertice(3).z = -0.3556
                .cara(15).vertice(4).x = -1.27410888506319E-08
                .cara(15).vertice(4).y = -0.3556
                .cara(15).vertice(4).z = -0.3556
                ' Face 16 is the z = +0.3556 counterpart of face 7. It goes around the channel
                ' from the bottom front corner through the rear wall to the top front corner, with
                ' 10 vertices including both ±0.3483 points.
                .cara(16).numero_de_vertices = 10
                .cara(16).vertice(1).x = -1.27410888506319E-08
                .cara(16).vertice(1).y = -0.3556
                .cara(16).vertice(1).z = 0.3556
                .cara(16).vertice(2).x = -0.0677227509340134
                .cara(16).vertice(2).y = -0.3556
                .cara(16).vertice(2).z = 0.3556
                .cara(16).vertice(3).x = -0.0719613845197599
                .cara(16).vertice(3).y = -0.348258471274819
                .cara(16).vertice(3).z = 0.3556
                .cara(16).vertice(4).x = -0.297542706351441
                .cara(16).vertice(4).y = -0.222913385281966
                .cara(16).vertice(4).z = 0.3556
                .cara(16).vertice(5).x = -0.548640012741089
                .cara(16).vertice(5).y = -0.07239
                .cara(16).vertice(5).z = 0.3556
                .cara(16).vertice(6).x = -0.548640012741089
                .cara(16).vertice(6).y = 0.07239
                .cara(16).vertice(6).z = 0.3556
                .cara(16).vertice(7).x = -0.297542706351434
                .cara(16).vertice(7).y = 0.222913385281971
                .cara(16).vertice(7).z = 0.3556
                .cara(16).vertice(8).x = -0.0719613845197609
                .cara(16).vertice(8).y = 0.348258471274819
                .cara(16).vertice(8).z = 0.3556
                .cara(16).vertice(9).x = -0.0677227509340143
                .cara(16).vertice(9).y = 0.3556
                .cara(16).vertice(9).z = 0.3556
                .cara(16).vertice(10).x = -1.27410888506319E-08
                .cara(16).vertice(10).y = 0.3556
                .cara(16).vertice(10).z = 0.3556
                ' Face 17 is face 1 with y negated: the lower outer region in the z = +0.3556
                ' plane.
                .cara(17).numero_de_vertices = 8
                .cara(17).vertice(1).x = -0.553448439125551
                .cara(17).vertice(1).y = -0.0807184295108992
                .cara(17).vertice(1).z = 0.3556
                .cara(17).vertice(2).x = -0.297542706351441
                .cara(17).vertice(2).y = -0.222913385281966
                .cara(17).vertice(2).z = 0.3556
                .cara(17).vertice(3).x = -0.0762000127410888
                .cara(17).vertice(3).y = -0.3556
                .cara(17).vertice(3).z = 0.3556
                .cara(17).vertice(4).x = -0.0677227509340134
                .cara(17).vertice(4).y = -0.3556
                .cara(17).vertice(4).z = 0.3556
                .cara(17).vertice(5).x = -0.0338613845197608
                .cara(17).vertice(5).y = -0.414249607043193
                .cara(17).vertice(5).z = 0.3556
                .cara(17).vertice(6).x = -0.649778651691253
                .cara(17).vertice(6).y = -0.769849607043194
                .cara(17).vertice(6).z = 0.3556
                .cara(17).vertice(7).x = -0.687878651691253
                .cara(17).vertice(7).y = -0.703858471274819
                .cara(17).vertice(7).z = 0.3556
                .cara(17).vertice(8).x = -0.678831597085462
                .cara(17).vertice(8).y = -0.153108429510899
                .cara(17).vertice(8).z = 0.3556
                ' Face 18 lies in the plane y = -0.3556 and is the lower counterpart of face 14.
                ' It has five points, two of them at x = -0.0762.
                .cara(18).numero_de_vertices = 5
                .cara(18).vertice(1).x = -0.0677227509340134
                .cara(18).vertice(1).y = -0.3556
                .cara(18).vertice(1).z = 0.3556
                .cara(18).vertice(2).x = -1.27410888506319E-08
                .cara(18).vertice(2).y = -0.3556
                .cara(18).vertice(2).z = 0.3556
                .cara(18).vertice(3).x = -1.27410888506319E-08
                .cara(18).vertice(3).y = -0.3556
                .cara(18).vertice(3).z = -0.3556
                .cara(18).vertice(4).x = -0.0762000127410888
                .cara(18).vertice(4).y = -0.3556
                .cara(18).vertice(4).z = -0.3556
                .cara(18).vertice(5).x = -0.0762000127410888
                .cara(18).vertice(5).y = -0.3556
                .cara(18).vertice(5).z = 0.3556
                ' Face 19 is face 9 with y negated and closes the lower wing tip.
                .cara(19).numero_de_vertices = 4
                .cara(19).vertice(1).x = -0.687878651691253
                .cara(19).vertice(1).y = -0.703858471274819
                .cara(19).vertice(1).z = 0.3556
                .cara(19).vertice(2).x = -0.649778651691253
                .cara(19).vertice(2).y = -0.769849607043194
                .cara(19).vertice(2).z = 0.3556
                .cara(19).vertice(3).x = -0.649778651691253
                .cara(19).vertice(3).y = -0.769849607043194
                .cara(19).vertice(3).z = -0.3556
                .cara(19).vertice(4).x = -0.687878651691253
                .cara(19).vertice(4).y = -0.703858471274819
                .cara(19).vertice(4).z = -0.3556
                ' Face 20 is the rear outer wall of the lower wing. It is nearly parallel to the y
                ' axis, as x moves only from -0.6788 to -0.6879 while y goes from -0.1531 to
                ' -0.7039. Face 23 mirrors it.
                .cara(20).numero_de_vertices = 4
                .cara(20).vertice(1).x = -0.678831597085462
                .cara(20).vertice(1).y = -0.153108429510899
                .cara(20).vertice(1).z = 0.3556
                .cara(20).vertice(2).x = -0.687878651691253
                .cara(20).vertice(2).y = -0.703858471274819
                .cara(20).vertice(2).z = 0.3556
                .cara(20).vertice(3).x = -0.687878651691253
                .cara(20).vertice(3).y = -0.703858471274819
                .cara(20).vertice(3).z = -0.3556
                .cara(20).vertice(4).x = -0.678831597085462
                .cara(20).vertice(4).y = -0.153108429510899
                .cara(20).vertice(4).z = -0.3556
                ' Face 21 joins the rear of the lower outer wall at (-0.5534, -0.0807) to the
                ' wing's rear corner at (-0.6788, -0.1531). Face 24 mirrors it.
                .cara(21).numero_de_vertices = 4
                .cara(21).vertice(1).x = -0.553448439125551
                .cara(21).vertice(1).y = -0.0807184295108992
                .cara(21).vertice(1).z = 0.3556
                .cara(21).vertice(2).x = -0.678831597085462
                .cara(21).vertice(2).y = -0.153108429510899
                .cara(21).vertice(2).z = 0.3556
                .cara(21).vertice(3).x = -0.678831597085462
                .cara(21).vertice(3).y = -0.153108429510899
                .cara(21).vertice(3).z = -0.3556
                .cara(21).vertice(4).x = -0.553448439125551
                .cara(21).vertice(4).y = -0.0807184295108992
                .cara(21).vertice(4).z = -0.3556
                ' Face 22 is the short front edge wall of the lower wing. It follows the same line
                ' as face 12 with y negated, but is listed with five points.
                .cara(22).numero_de_vertices = 5
                .cara(22).vertice(1).x = -0.0677227509340134
                .cara(22).vertice(1).y = -0.3556
                .cara(22).vertice(1).z = 0.3556
                .cara(22).vertice(2).x = -0.0719613845197599
                .cara(22).vertice(2).y = -0.348258471274819
                .cara(22).vertice(2).z = 0.3556
                .cara(22).vertice(3).x = -0.0719613845197599
                .cara(22).vertice(3).y = -0.348258471274819
                .cara(22).vertice(3).z = -0.3556
                .cara(22).vertice(4).x = -0.0338613845197608
                .cara(22).vertice(4).y = -0.414249607043193
                .cara(22).vertice(4).z = -0.3556
                .cara(22).vertice(5).x = -0.0338613845197608
                .cara(22).vertice(5).y = -0.414249607043193
                .cara(22).vertice(5).z = 0.3556
                ' Face 23 is face 20 reflected to y > 0, spanning both z planes.
                .cara(23).numero_de_vertices = 4
                .cara(23).vertice(1).x = -0.678831597085463
                .cara(23).vertice(1).y = 0.153108429510899
                .cara(23).vertice(1).z = -0.3556
                .cara(23).vertice(2).x = -0.678831597085463
                .cara(23).vertice(2).y = 0.153108429510899
                .cara(23).vertice(2).z = 0.3556
                .cara(23).vertice(3).x = -0.687878651691253
                .cara(23).vertice(3).y = 0.703858471274819
                .cara(23).vertice(3).z = 0.3556
                .cara(23).vertice(4).x = -0.687878651691253
                .cara(23).vertice(4).y = 0.703858471274819
                .cara(23).vertice(4).z = -0.3556
                ' Face 24 is face 21 reflected to y > 0.
                .cara(24).numero_de_vertices = 4
                .cara(24).vertice(1).x = -0.678831597085463
                .cara(24).vertice(1).y = 0.153108429510899
                .cara(24).vertice(1).z = 0.3556
                .cara(24).vertice(2).x = -0.678831597085463
                .cara(24).vertice(2).y = 0.153108429510899
                .cara(24).vertice(2).z = -0.3556
                .cara(24).vertice(3).x = -0.553448439125551
                .cara(24).vertice(3).y = 0.0807184295108992
                .cara(24).vertice(3).z = -0.3556
                .cara(24).vertice(4).x = -0.553448439125551
                .cara(24).vertice(4).y = 0.0807184295108992
                .cara(24).vertice(4).z = 0.3556
                ' Face 25 is the channel's rear wall in the plane x = -0.54864. It is 0.14478
                ' across in y (±0.07239) by 0.7112 in z.
                .cara(25).numero_de_vertices = 4
                .cara(25).vertice(1).x = -0.548640012741089
                .cara(25).vertice(1).y = 0.07239
                .cara(25).vertice(1).z = 0.3556
                .cara(25).vertice(2).x = -0.548640012741089
                .cara(25).vertice(2).y = -0.07239
                .cara(25).vertice(2).z = 0.3556
                .cara(25).vertice(3).x = -0.548640012741089
                .cara(25).vertice(3).y = -0.07239
                .cara(25).vertice(3).z = -0.3556
                .cara(25).vertice(4).x = -0.548640012741089
                .cara(25).vertice(4).y = 0.07239
                .cara(25).vertice(4).z = -0.3556
                ' Face 26 is face 3 with y negated and forms the lower channel wall down to the
                ' rear corner at y = -0.07239.
                .cara(26).numero_de_vertices = 6
                .cara(26).vertice(1).x = -0.548640012741089
                .cara(26).vertice(1).y = -0.07239
                .cara(26).vertice(1).z = 0.3556
                .cara(26).vertice(2).x = -0.297542706351441
                .cara(26).vertice(2).y = -0.222913385281966
                .cara(26).vertice(2).z = 0.3556
                .cara(26).vertice(3).x = -0.0762000127410888
                .cara(26).vertice(3).y = -0.3556
                .cara(26).vertice(3).z = 0.3556
                .cara(26).vertice(4).x = -0.0762000127410888
                .cara(26).vertice(4).y = -0.3556
                .cara(26).vertice(4).z = -0.3556
                .cara(26).vertice(5).x = -0.297542706351441
                .cara(26).vertice(5).y = -0.222913385281966
                .cara(26).vertice(5).z = -0.3556
                .cara(26).vertice(6).x = -0.548640012741089
                .cara(26).vertice(6).y = -0.07239
                .cara(26).vertice(6).z = -0.3556
                ' Face 27, the last of the 27 counted above, is face 10 with y negated: the long
                ' wall of the lower wing.
                .cara(27).numero_de_vertices = 4
                .cara(27).vertice(1).x = -0.649778651691253
                .cara(27).vertice(1).y = -0.769849607043194
                .cara(27).vertice(1).z = 0.3556
                .cara(27).vertice(2).x = -0.0338613845197608
                .cara(27).vertice(2).y = -0.414249607043193
                .cara(27).vertice(2).z = 0.3556
                .cara(27).vertice(3).x = -0.0338613845197608
                .cara(27).vertice(3).y = -0.414249607043193
                .cara(27).vertice(3).z = -0.3556
                .cara(27).vertice(4).x = -0.649778651691253
                .cara(27).vertice(4).y = -0.769849607043194
                .cara(27).vertice(4).z = -0.3556
            End With
        End With
    End Sub

End Class
