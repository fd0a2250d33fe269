' Registers one speaker model in the shared speakerModel table, with its ratings, the data read
' from the embedded sm60_3 text resource, and a hard-coded polyhedral enclosure. The shared
' counter is bumped first and the new index i is then used for every later step, so the
' constructor, the setters, the resource loader and the geometry all write to the same slot. The
' geometry is a closed solid of 26 faces lying between the planes z = -0.265 and z = +0.265. It
' has a middle section and two side sections that mirror each other across y = 0.
Partial Public Class Models
    Private Shared Sub sm60_3()
        ' The counter is incremented before it is used, so the new model takes the next free
        ' index. If the counter starts at 0, the first model lands at index 1. speakerModel must
        ' already have a slot at that index.
        numero_de_modelos_speaker = numero_de_modelos_speaker + 1
        Dim i = numero_de_modelos_speaker
        ' Everything below writes into this freshly created object through speakerModel(i), so
        ' this assignment must come first.
        speakerModel(i) = New Model("SM60_3")

        ' Stores the table index on the model itself, so the object carries its own position in
        ' speakerModel.
        speakerModel(i).numeroDeListaEnDirect = i
        speakerModel(i).setMaxSpl(142.5)
        ' The weight is not given directly. The figure 50 is multiplied by
        ' Constantes.factorLibrasKg, and the product is what setPesoKg receives.
        speakerModel(i).setPesoKg(Constantes.factorLibrasKg * 50)
        speakerModel(i).setPowerRating(800)
        ' Marks this entry as a CLUSTER_3 variant and names "SM60" as its base model, linking it
        ' by name to that model's entry.
        speakerModel(i).setTipoCluster(Model.CLUSTER_3)
        speakerModel(i).nombreModeloBaseDeCluster = "SM60"

        ' The text resource is read through a StringReader so the loader can consume it like a
        ' file. The reader is closed once loading returns.
        Dim sr As New IO.StringReader(My.Resources.sm60_3)
        ' Passing i makes the loader write into the same slot created above. The geometry is
        ' assigned after this call, so if the loader also fills .forma, the values below are the
        ' ones that remain.
        lee_txt_y_cargalo_a_modelo_caja_numero(sr, i)
        sr.Close()

        ' All coordinates below share one frame. x runs from about 0 at the front plane back to
        ' about -0.52, y runs from -0.583 to +0.583, and z runs from -0.265 to +0.265. Each face
        ' is stored as an ordered vertex loop indexed from 1.
        With speakerModel(i)
            With .forma
                ' This point lies on the symmetry plane y = 0 and midway in z. At x = -0.31 it
                ' falls inside the middle section, whose back wall is at x = -0.39.
                .vertice_radiante.y = 0
                .vertice_radiante.x = -0.31
                .vertice_radiante.z = 0
                ' Faces 1 through 26 are all filled below, so this count must change together with
                ' the face list. Each numero_de_vertices likewise matches the number of vertices
                ' set for its face.
                .numero_de_caras = 26
                ' Outline of the negative-y side section on the z = +0.265 plane. Its front edge
                ' runs from (-0.0305, -0.3178) to (-0.4895, -0.5828): dx = 0.459 and dy = 0.265,
                ' giving a length of sqrt(0.2107 + 0.0702) = 0.53 and a slope of 0.265 / 0.459 ≈
                ' tan 30°.
                .cara(1).numero_de_vertices = 7
                .cara(1).vertice(1).x = -0.0305032638247981
                .cara(1).vertice(1).y = -0.317833209967908
                .cara(1).vertice(1).z = 0.265
                .cara(1).vertice(2).x = -0.0555032638247981
                .cara(1).vertice(2).y = -0.274531939778686
                .cara(1).vertice(2).z = 0.265
                .cara(1).vertice(3).x = -0.390754641536459
                .cara(1).vertice(3).y = -0.0762995202746261
                .cara(1).vertice(3).z = 0.265
                .cara(1).vertice(4).x = -0.390740910866869
                .cara(1).vertice(4).y = -0.075483302491977
                .cara(1).vertice(4).z = 0.265
                .cara(1).vertice(5).x = -0.519951901111508
                .cara(1).vertice(5).y = -0.150083302491977
                .cara(1).vertice(5).z = 0.265
                .cara(1).vertice(6).x = -0.514496727830551
                .cara(1).vertice(6).y = -0.539531939778686
                .cara(1).vertice(6).z = 0.265
                .cara(1).vertice(7).x = -0.489496727830551
                .cara(1).vertice(7).y = -0.582833209967908
                .cara(1).vertice(7).z = 0.265
                ' Wall between the two z planes. It repeats one edge of face 1 at z = +0.265 and
                ' then at z = -0.265. Every mixed-z face below follows this pattern of one outline
                ' edge swept through the 0.53 depth.
                .cara(2).numero_de_vertices = 4
                .cara(2).vertice(1).x = -0.0555032638247981
                .cara(2).vertice(1).y = -0.274531939778686
                .cara(2).vertice(1).z = 0.265
                .cara(2).vertice(2).x = -0.0305032638247981
                .cara(2).vertice(2).y = -0.317833209967908
                .cara(2).vertice(2).z = 0.265
                .cara(2).vertice(3).x = -0.0305032638247981
                .cara(2).vertice(3).y = -0.317833209967908
                .cara(2).vertice(3).z = -0.265
                .cara(2).vertice(4).x = -0.0555032638247981
                .cara(2).vertice(4).y = -0.274531939778686
                .cara(2).vertice(4).z = -0.265
                ' Outline of the middle section on the z = +0.265 plane. It is 0.53 wide at the
                ' front (y = ±0.265), keeps that width for 0.05 in x, then narrows to y = ±0.075
                ' at x = -0.39. Every x here carries the same offset of about 6.6e-9, so
                ' differences such as 0.05 and 0.39 come out exact.
                .cara(3).numero_de_vertices = 7
                .cara(3).vertice(1).x = -0.0499999934434891
                .cara(3).vertice(1).y = -0.265
                .cara(3).vertice(1).z = 0.265
                .cara(3).vertice(2).x = 0.00000000655651091752141
                .cara(3).vertice(2).y = -0.265
                .cara(3).vertice(2).z = 0.265
                .cara(3).vertice(3).x = 0.00000000655651091752141
                .cara(3).vertice(3).y = 0.265
                .cara(3).vertice(3).z = 0.265
                .cara(3).vertice(4).x = -0.0499999934434891
                .cara(3).vertice(4).y = 0.265
                .cara(3).vertice(4).z = 0.265
                .cara(3).vertice(5).x = -0.389299993443489
                .cara(3).vertice(5).y = 0.07378
                .cara(3).vertice(5).z = 0.265
                .cara(3).vertice(6).x = -0.389999993443489
                .cara(3).vertice(6).y = 0.0742
                .cara(3).vertice(6).z = 0.265
                .cara(3).vertice(7).x = -0.389999993443489
                .cara(3).vertice(7).y = -0.075
                .cara(3).vertice(7).z = 0.265
                ' Short wall at y = -0.265 covering the first 0.05 of the middle section's depth
                ' in x.
                .cara(4).numero_de_vertices = 4
                .cara(4).vertice(1).x = 0.00000000655651091752141
                .cara(4).vertice(1).y = -0.265
                .cara(4).vertice(1).z = 0.265
                .cara(4).vertice(2).x = -0.0499999934434891
                .cara(4).vertice(2).y = -0.265
                .cara(4).vertice(2).z = 0.265
                .cara(4).vertice(3).x = -0.0499999934434891
                .cara(4).vertice(3).y = -0.265
                .cara(4).vertice(3).z = -0.265
                .cara(4).vertice(4).x = 0.00000000655651091752141
                .cara(4).vertice(4).y = -0.265
                .cara(4).vertice(4).z = -0.265
                ' Joint between the negative-y side section and the middle section's back corner.
                ' Its six vertices include two points 0.0007 apart in x, (-0.39074, -0.07548) and
                ' (-0.39005, -0.07508), so the loop keeps a small step rather than a single
                ' corner.
                .cara(5).numero_de_vertices = 6
                .cara(5).vertice(1).x = -0.519951901111508
                .cara(5).vertice(1).y = -0.150083302491977
                .cara(5).vertice(1).z = -0.265
                .cara(5).vertice(2).x = -0.519951901111508
                .cara(5).vertice(2).y = -0.150083302491977
                .cara(5).vertice(2).z = 0.265
                .cara(5).vertice(3).x = -0.390740910866869
                .cara(5).vertice(3).y = -0.075483302491977
                .cara(5).vertice(3).z = 0.265
                .cara(5).vertice(4).x = -0.390048090543842
                .cara(5).vertice(4).y = -0.075083302491977
                .cara(5).vertice(4).z = 0.265
                .cara(5).vertice(5).x = -0.390048090543842
                .cara(5).vertice(5).y = -0.075083302491977
                .cara(5).vertice(5).z = -0.265
                .cara(5).vertice(6).x = -0.390740910866869
                .cara(5).vertice(6).y = -0.075483302491977
                .cara(5).vertice(6).z = -0.265
                ' Rear wall of the negative-y side section. It runs from (-0.51995, -0.15008) to
                ' (-0.51450, -0.53953), nearly parallel to the y axis.
                .cara(6).numero_de_vertices = 4
                .cara(6).vertice(1).x = -0.519951901111508
                .cara(6).vertice(1).y = -0.150083302491977
                .cara(6).vertice(1).z = 0.265
                .cara(6).vertice(2).x = -0.519951901111508
                .cara(6).vertice(2).y = -0.150083302491977
                .cara(6).vertice(2).z = -0.265
                .cara(6).vertice(3).x = -0.514496727830551
                .cara(6).vertice(3).y = -0.539531939778686
                .cara(6).vertice(3).z = -0.265
                .cara(6).vertice(4).x = -0.514496727830551
                .cara(6).vertice(4).y = -0.539531939778686
                .cara(6).vertice(4).z = 0.265
                ' Same seven points as face 1, placed on the z = -0.265 plane. The loop starts at
                ' a different vertex and runs in the opposite direction, so the two caps face
                ' opposite ways when seen from outside.
                .cara(7).numero_de_vertices = 7
                .cara(7).vertice(1).x = -0.514496727830551
                .cara(7).vertice(1).y = -0.539531939778686
                .cara(7).vertice(1).z = -0.265
                .cara(7).vertice(2).x = -0.519951901111508
                .cara(7).vertice(2).y = -0.150083302491977
                .cara(7).vertice(2).z = -0.265
                .cara(7).vertice(3).x = -0.390740910866869
                .cara(7).vertice(3).y = -0.075483302491977
                .cara(7).vertice(3).z = -0.265
                .cara(7).vertice(4).x = -0.390754641536459
                .cara(7).vertice(4).y = -0.0762995202746261
                .cara(7).vertice(4).z = -0.265
                .cara(7).vertice(5).x = -0.0555032638247981
                .cara(7).vertice(5).y = -0.274531939778686
                .cara(7).vertice(5).z = -0.265
                .cara(7).vertice(6).x = -0.0305032638247981
                .cara(7).vertice(6).y = -0.317833209967908
                .cara(7).vertice(6).z = -0.265
                .cara(7).vertice(7).x = -0.489496727830551
                .cara(7).vertice(7).y = -0.582833209967908
                .cara(7).vertice(7).z = -0.265
                ' Counterpart of face 3 on the z = -0.265 plane, with its points listed in reverse
                ' order.
                .cara(8).numero_de_vertices = 7
                .cara(8).vertice(1).x = 0.00000000655651091752141
                .cara(8).vertice(1).y = -0.265
                .cara(8).vertice(1).z = -0.265
                .cara(8).vertice(2).x = -0.0499999934434891
                .cara(8).vertice(2).y = -0.265
                .cara(8).vertice(2).z = -0.265
                .cara(8).vertice(3).x = -0.389999993443489
                .cara(8).vertice(3).y = -0.075
                .cara(8).vertice(3).z = -0.265
                .cara(8).vertice(4).x = -0.389999993443489
                .cara(8).vertice(4).y = 0.0742
                .cara(8).vertice(4).z = -0.265
                .cara(8).vertice(5).x = -0.389299993443489
                .cara(8).vertice(5).y = 0.07378
                .cara(8).vertice(5).z = -0.265
                .cara(8).vertice(6).x = -0.0499999934434891
                .cara(8).vertice(6).y = 0.265
                .cara(8).vertice(6).z = -0.265
                .cara(8).vertice(7).x = 0.00000000655651091752141
                .cara(8).vertice(7).y = 0.265
                .cara(8).vertice(7).z = -0.265
                ' Outline of the positive-y side section on the z = -0.265 plane. Its y values
                ' mirror faces 1 and 7, but its corner near the middle section differs: it uses
                ' points such as (-0.51855, 0.15008) and (-0.51926, 0.14968) in place of the
                ' negative side's (-0.39075, -0.07630).
                .cara(9).numero_de_vertices = 7
                .cara(9).vertice(1).x = -0.0555032638247991
                .cara(9).vertice(1).y = 0.274531939778686
                .cara(9).vertice(1).z = -0.265
                .cara(9).vertice(2).x = -0.0305032638247991
                .cara(9).vertice(2).y = 0.317833209967908
                .cara(9).vertice(2).z = -0.265
                .cara(9).vertice(3).x = -0.489496727830551
                .cara(9).vertice(3).y = 0.582833209967908
                .cara(9).vertice(3).z = -0.265
                .cara(9).vertice(4).x = -0.514496727830551
                .cara(9).vertice(4).y = 0.539531939778686
                .cara(9).vertice(4).z = -0.265
                .cara(9).vertice(5).x = -0.518545350118891
                .cara(9).vertice(5).y = 0.150079520274626
                .cara(9).vertice(5).z = -0.265
                .cara(9).vertice(6).x = -0.51925908078848
                .cara(9).vertice(6).y = 0.149683302491977
                .cara(9).vertice(6).z = -0.265
                .cara(9).vertice(7).x = -0.390048090543842
                .cara(9).vertice(7).y = 0.075083302491977
                .cara(9).vertice(7).z = -0.265
                ' Mirror of face 2 across y = 0. It closes the 0.05 edge between the middle
                ' section and the positive-y side section.
                .cara(10).numero_de_vertices = 4
                .cara(10).vertice(1).x = -0.0305032638247991
                .cara(10).vertice(1).y = 0.317833209967908
                .cara(10).vertice(1).z = -0.265
                .cara(10).vertice(2).x = -0.0555032638247991
                .cara(10).vertice(2).y = 0.274531939778686
                .cara(10).vertice(2).z = -0.265
                .cara(10).vertice(3).x = -0.0555032638247991
                .cara(10).vertice(3).y = 0.274531939778686
                .cara(10).vertice(3).z = 0.265
                .cara(10).vertice(4).x = -0.0305032638247991
                .cara(10).vertice(4).y = 0.317833209967908
                .cara(10).vertice(4).z = 0.265
                ' Counterpart of face 9 on the z = +0.265 plane, with its points listed in reverse
                ' order.
                .cara(11).numero_de_vertices = 7
                .cara(11).vertice(1).x = -0.0305032638247991
                .cara(11).vertice(1).y = 0.317833209967908
                .cara(11).vertice(1).z = 0.265
                .cara(11).vertice(2).x = -0.0555032638247991
                .cara(11).vertice(2).y = 0.274531939778686
                .cara(11).vertice(2).z = 0.265
                .cara(11).vertice(3).x = -0.390048090543842
                .cara(11).vertice(3).y = 0.075083302491977
                .cara(11).vertice(3).z = 0.265
                .cara(11).vertice(4).x = -0.51925908078848
                .cara(11).vertice(4).y = 0.149683302491977
                .cara(11).vertice(4).z = 0.265
                .cara(11).vertice(5).x = -0.518545350118891
                .cara(11).vertice(5).y = 0.150079520274626
                .cara(11).vertice(5).z = 0.265
                .cara(11).vertice(6).x = -0.514496727830551
                .cara(11).vertice(6).y = 0.539531939778686
                .cara(11).vertice(6).z = 0.265
                .cara(11).vertice(7).x = -0.489496727830551
                .cara(11).vertice(7).y = 0.582833209967908
                .cara(11).vertice(7).z = 0.265
                ' Six-vertex joint on the positive-y side. It plays the same role as face 5, built
                ' from the corner points this side uses.
                .cara(12).numero_de_vertices = 6
                .cara(12).vertice(1).x = -0.51925908078848
                .cara(12).vertice(1).y = 0.149683302491977
                .cara(12).vertice(1).z = 0.265
                .cara(12).vertice(2).x = -0.390048090543842
                .cara(12).vertice(2).y = 0.075083302491977
                .cara(12).vertice(2).z = 0.265
                .cara(12).vertice(3).x = -0.390048090543842
                .cara(12).vertice(3).y = 0.075083302491977
                .cara(12).vertice(3).z = -0.265
                .cara(12).vertice(4).x = -0.51925908078848
                .cara(12).vertice(4).y = 0.149683302491977
                .cara(12).vertice(4).z = -0.265
                .cara(12).vertice(5).x = -0.519951901111508
                .cara(12).vertice(5).y = 0.150083302491977
                .cara(12).vertice(5).z = -0.265
                .cara(12).vertice(6).x = -0.519951901111508
                .cara(12).vertice(6).y = 0.150083302491977
                .cara(12).vertice(6).z = 0.265
                ' Back wall of the middle section, lying wholly in the plane x = -0.39. It spans y
                ' from -0.075 to +0.075 and keeps the extra point at y = 0.0742, so it shares that
                ' vertex with faces 3 and 8.
                .cara(13).numero_de_vertices = 6
                .cara(13).vertice(1).x = -0.389999993443489
                .cara(13).vertice(1).y = -0.075
                .cara(13).vertice(1).z = -0.265
                .cara(13).vertice(2).x = -0.389999993443489
                .cara(13).vertice(2).y = -0.075
                .cara(13).vertice(2).z = 0.265
                .cara(13).vertice(3).x = -0.389999993443489
                .cara(13).vertice(3).y = 0.0742
                .cara(13).vertice(3).z = 0.265
                .cara(13).vertice(4).x = -0.389999993443489
                .cara(13).vertice(4).y = 0.075
                .cara(13).vertice(4).z = 0.265
                .cara(13).vertice(5).x = -0.389999993443489
                .cara(13).vertice(5).y = 0.075
                .cara(13).vertice(5).z = -0.265
                .cara(13).vertice(6).x = -0.389999993443489
                .cara(13).vertice(6).y = 0.0742
                .cara(13).vertice(6).z = -0.265
                ' Slanted wall of the middle section, running from (-0.05, -0.265) back to (-0.39,
                ' -0.075): dx = -0.34 and dy = 0.19.
                .cara(14).numero_de_vertices = 4
                .cara(14).vertice(1).x = -0.389999993443489
                .cara(14).vertice(1).y = -0.075
                .cara(14).vertice(1).z = 0.265
                .cara(14).vertice(2).x = -0.389999993443489
                .cara(14).vertice(2).y = -0.075
                .cara(14).vertice(2).z = -0.265
                .cara(14).vertice(3).x = -0.0499999934434891
                .cara(14).vertice(3).y = -0.265
                .cara(14).vertice(3).z = -0.265
                .cara(14).vertice(4).x = -0.0499999934434891
                .cara(14).vertice(4).y = -0.265
                .cara(14).vertice(4).z = 0.265
                ' Unlike the walls, this small quad lies entirely on the z = -0.265 plane. It
                ' spans the points between (-0.5145, 0.5395) and the corner cluster near (-0.519,
                ' 0.150).
                .cara(15).numero_de_vertices = 4
                .cara(15).vertice(1).x = -0.514496727830551
                .cara(15).vertice(1).y = 0.539531939778686
                .cara(15).vertice(1).z = -0.265
                .cara(15).vertice(2).x = -0.519951901111508
                .cara(15).vertice(2).y = 0.150083302491977
                .cara(15).vertice(2).z = -0.265
                .cara(15).vertice(3).x = -0.51925908078848
                .cara(15).vertice(3).y = 0.149683302491977
                .cara(15).vertice(3).z = -0.265
                .cara(15).vertice(4).x = -0.518545350118891
                .cara(15).vertice(4).y = 0.150079520274626
                .cara(15).vertice(4).z = -0.265
                ' Rear wall of the positive-y side section, mirroring face 6 across y = 0.
                .cara(16).numero_de_vertices = 4
                .cara(16).vertice(1).x = -0.519951901111508
                .cara(16).vertice(1).y = 0.150083302491977
                .cara(16).vertice(1).z = -0.265
                .cara(16).vertice(2).x = -0.514496727830551
                .cara(16).vertice(2).y = 0.539531939778686
                .cara(16).vertice(2).z = -0.265
                .cara(16).vertice(3).x = -0.514496727830551
                .cara(16).vertice(3).y = 0.539531939778686
                .cara(16).vertice(3).z = 0.265
                .cara(16).vertice(4).x = -0.519951901111508
                .cara(16).vertice(4).y = 0.150083302491977
                .cara(16).vertice(4).z = 0.265
                ' End wall of the positive-y side section. It is 0.05 long: from (-0.5145, 0.5395)
                ' to (-0.4895, 0.5828), dx = 0.025 and dy = 0.0433.
                .cara(17).numero_de_vertices = 4
                .cara(17).vertice(1).x = -0.514496727830551
                .cara(17).vertice(1).y = 0.539531939778686
                .cara(17).vertice(1).z = -0.265
                .cara(17).vertice(2).x = -0.489496727830551
                .cara(17).vertice(2).y = 0.582833209967908
                .cara(17).vertice(2).z = -0.265
                .cara(17).vertice(3).x = -0.489496727830551
                .cara(17).vertice(3).y = 0.582833209967908
                .cara(17).vertice(3).z = 0.265
                .cara(17).vertice(4).x = -0.514496727830551
                .cara(17).vertice(4).y = 0.539531939778686
                .cara(17).vertice(4).z = 0.265
                ' Short wall at y = +0.265 covering the first 0.05 of the middle section,
                ' mirroring face 4.
                .cara(18).numero_de_vertices = 4
                .cara(18).vertice(1).x = 0.00000000655651091752141
                .cara(18).vertice(1).y = 0.265
                .cara(18).vertice(1).z = -0.265
                .cara(18).vertice(2).x = -0.0499999934434891
                .cara(18).vertice(2).y = 0.265
                .cara(18).vertice(2).z = -0.265
                .cara(18).vertice(3).x = -0.0499999934434891
                .cara(18).vertice(3).y = 0.265
                .cara(18).vertice(3).z = 0.265
                .cara(18).vertice(4).x = 0.00000000655651091752141
                .cara(18).vertice(4).y = 0.265
                .cara(18).vertice(4).z = 0.265
                ' Another face confined to the z = -0.265 plane. It joins (-0.05, 0.265) with the
                ' three near-coincident points around (-0.39, 0.074 to 0.075).
                .cara(19).numero_de_vertices = 4
                .cara(19).vertice(1).x = -0.0499999934434891
                .cara(19).vertice(1).y = 0.265
                .cara(19).vertice(1).z = -0.265
                .cara(19).vertice(2).x = -0.389299993443489
                .cara(19).vertice(2).y = 0.07378
                .cara(19).vertice(2).z = -0.265
                .cara(19).vertice(3).x = -0.389999993443489
                .cara(19).vertice(3).y = 0.0742
                .cara(19).vertice(3).z = -0.265
                .cara(19).vertice(4).x = -0.389999993443489
                .cara(19).vertice(4).y = 0.075
                .cara(19).vertice(4).z = -0.265
                ' Slanted wall on the positive-y side of the middle section, running from (-0.05,
                ' 0.265) to (-0.3893, 0.07378). It mirrors face 14 except for the slightly shifted
                ' back point.
                .cara(20).numero_de_vertices = 4
                .cara(20).vertice(1).x = -0.0499999934434891
                .cara(20).vertice(1).y = 0.265
                .cara(20).vertice(1).z = -0.265
                .cara(20).vertice(2).x = -0.389299993443489
                .cara(20).vertice(2).y = 0.07378
                .cara(20).vertice(2).z = -0.265
                .cara(20).vertice(3).x = -0.389299993443489
                .cara(20).vertice(3).y = 0.07378
                .cara(20).vertice(3).z = 0.265
                .cara(20).vertice(4).x = -0.0499999934434891
                .cara(20).vertice(4).y = 0.265
                .cara(20).vertice(4).z = 0.265
                ' Wall from the side-section corner (-0.0555, 0.2745) back to (-0.3900, 0.0751),
                ' bounding the positive-y side section where it meets the middle section.
                .cara(21).numero_de_vertices = 4
                .cara(21).vertice(1).x = -0.0555032638247991
                .cara(21).vertice(1).y = 0.274531939778686
                .cara(21).vertice(1).z = -0.265
                .cara(21).vertice(2).x = -0.390048090543842
                .cara(21).vertice(2).y = 0.075083302491977
                .cara(21).vertice(2).z = -0.265
                .cara(21).vertice(3).x = -0.390048090543842
                .cara(21).vertice(3).y = 0.075083302491977
                .cara(21).vertice(3).z = 0.265
                .cara(21).vertice(4).x = -0.0555032638247991
                .cara(21).vertice(4).y = 0.274531939778686
                .cara(21).vertice(4).z = 0.265
                ' Front face of the positive-y side section. It is 0.53 long and tilted 30° from
                ' the y axis, mirroring face 24.
                .cara(22).numero_de_vertices = 4
                .cara(22).vertice(1).x = -0.489496727830551
                .cara(22).vertice(1).y = 0.582833209967908
                .cara(22).vertice(1).z = -0.265
                .cara(22).vertice(2).x = -0.0305032638247991
                .cara(22).vertice(2).y = 0.317833209967908
                .cara(22).vertice(2).z = -0.265
                .cara(22).vertice(3).x = -0.0305032638247991
                .cara(22).vertice(3).y = 0.317833209967908
                .cara(22).vertice(3).z = 0.265
                .cara(22).vertice(4).x = -0.489496727830551
                .cara(22).vertice(4).y = 0.582833209967908
                .cara(22).vertice(4).z = 0.265
                ' Front face of the middle section, lying in the plane x ≈ 6.6e-9. It is a 0.53 by
                ' 0.53 square spanning y and z = ±0.265.
                .cara(23).numero_de_vertices = 4
                .cara(23).vertice(1).x = 0.00000000655651091752141
                .cara(23).vertice(1).y = -0.265
                .cara(23).vertice(1).z = -0.265
                .cara(23).vertice(2).x = 0.00000000655651091752141
                .cara(23).vertice(2).y = 0.265
                .cara(23).vertice(2).z = -0.265
                .cara(23).vertice(3).x = 0.00000000655651091752141
                .cara(23).vertice(3).y = 0.265
                .cara(23).vertice(3).z = 0.265
                .cara(23).vertice(4).x = 0.00000000655651091752141
                .cara(23).vertice(4).y = -0.265
                .cara(23).vertice(4).z = 0.265
                ' Front face of the negative-y side section. Its edge direction (0.459, 0.265) is
                ' at 30° to the middle front face, and its length, 0.53, matches that face's
                ' width.
                .cara(24).numero_de_vertices = 4
                .cara(24).vertice(1).x = -0.489496727830551
                .cara(24).vertice(1).y = -0.582833209967908
                .cara(24).vertice(1).z = -0.265
                .cara(24).vertice(2).x = -0.0305032638247981
                .cara(24).vertice(2).y = -0.317833209967908
                .cara(24).vertice(2).z = -0.265
                .cara(24).vertice(3).x = -0.0305032638247981
                .cara(24).vertice(3).y = -0.317833209967908
                .cara(24).vertice(3).z = 0.265
                .cara(24).vertice(4).x = -0.489496727830551
                .cara(24).vertice(4).y = -0.582833209967908
                .cara(24).vertice(4).z = 0.265
                ' Wall of the negative-y side section facing the middle section, from (-0.0555,
                ' -0.2745) back to (-0.3908, -0.0763).
                .cara(25).numero_de_vertices = 4
                .cara(25).vertice(1).x = -0.0555032638247981
                .cara(25).vertice(1).y = -0.274531939778686
                .cara(25).vertice(1).z = -0.265
                .cara(25).vertice(2).x = -0.390754641536459
                .cara(25).vertice(2).y = -0.0762995202746261
                .cara(25).vertice(2).z = -0.265
                .cara(25).vertice(3).x = -0.390754641536459
                .cara(25).vertice(3).y = -0.0762995202746261
                .cara(25).vertice(3).z = 0.265
                .cara(25).vertice(4).x = -0.0555032638247981
                .cara(25).vertice(4).y = -0.274531939778686
                .cara(25).vertice(4).z = 0.265
                ' End wall of the negative-y side section. Its direction (-0.025, 0.0433) has a
                ' dot product of -0.01148 + 0.01148 = 0 with the front edge (0.459, 0.265), so it
                ' meets face 24 at a right angle.
                .cara(26).numero_de_vertices = 4
                .cara(26).vertice(1).x = -0.489496727830551
                .cara(26).vertice(1).y = -0.582833209967908
                .cara(26).vertice(1).z = 0.265
                .cara(26).vertice(2).x = -0.514496727830551
                .cara(26).vertice(2).y = -0.539531939778686
                .cara(26).vertice(2).z = 0.265
                .cara(26).vertice(3).x = -0.514496727830551
                .cara(26).vertice(3).y = -0.539531939778686
                .cara(26).vertice(3).z = -0.265
                .cara(26).vertice(4).x = -0.489496727830551
                .cara(26).vertice(4).y = -0.582833209967908
                .cara(26).vertice(4).z = -0.265
            End With
        End With
    End Sub
End Class
