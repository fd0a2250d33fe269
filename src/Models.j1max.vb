' Builds the "J1 MAX" entry in the shared speakerModel table. It claims the next slot, sets its
' scalar fields, fills it from an embedded text resource through
' lee_txt_y_cargalo_a_modelo_caja_numero, duplicates one slice of patron, and then writes a
' 31-face polyhedron into its forma. The order matters: the counter must advance before the Model
' is created, and the patron copy reads values that exist only after the resource has been loaded.
' Everything is addressed through the class-wide numero_de_modelos_speaker index, so each run
' changes that shared state for whatever registers next.
Partial Public Class Models

    ''' <summary>
    ''' Private and Shared, so only code inside Models can call it. Each call adds another entry, so
    ''' calling it twice registers the model twice, at two consecutive indices.
    ''' </summary>
    Private Shared Sub j1max()

        ' Advance the counter first so the new entry goes one past the last registered model. For
        ' example, if two models are already loaded, the counter moves from 2 to 3 and every line
        ' below targets slot 3. The speakerModel array must already have room for that index.
        numero_de_modelos_speaker += 1
        ' Puts a fresh instance in the slot. Each With block below re-reads speakerModel at the
        ' same index, so all of them bind to this object.
        speakerModel(numero_de_modelos_speaker) = New Model("J1 MAX")
        With speakerModel(numero_de_modelos_speaker)
            ' Weight is stored as 176 scaled by Constantes.factorLibrasKg, not as a ready-made
            ' figure. To change this model's weight, edit the 176 and leave the shared factor
            ' alone, because other code can rely on it.
            .setPesoKg(Constantes.factorLibrasKg * 176)
            ' Power rating and maximum level are stored as written, with no scaling, unlike the
            ' weight above.
            .setPowerRating(1000)
            ' Records the slot index on the model itself so the entry knows its own position in
            ' speakerModel. It has to be assigned after the increment so the two agree.
            .numeroDeListaEnDirect = numero_de_modelos_speaker
            .setMaxSpl(160.0)
            ' The cluster type constant and the base model name are set together. Both are plain
            ' assignments, so nothing here checks that "SH25" names a registered model.
            .setTipoCluster(Model.CLUSTER_2)
            .nombreModeloBaseDeCluster = "SH25"
        End With
        ' Wraps the embedded text resource in a reader so the shared loader can consume it as a
        ' TextReader instead of a file on disk.
        Dim sr = New IO.StringReader(My.Resources.sh25_2)
        ' Passes the slot index rather than the object, so the loader fills the same speakerModel
        ' entry configured above. It must run before the patron copy below, which reads what this
        ' call writes.
        lee_txt_y_cargalo_a_modelo_caja_numero(sr, numero_de_modelos_speaker)
        ' The reader is closed once parsing finishes, and nothing later reads from it.
        sr.Close()

        ' Re-enters the same entry after loading so the values the loader stored are what the copy
        ' below reads.
        With speakerModel(numero_de_modelos_speaker)
            ' Copies slice 0 of patron into slice 72 for every i from 1 to 31 and j from 0 to 36,
            ' so the last slice in the third dimension equals the first. For example, patron(5,
            ' 10, 72) takes the value just loaded into patron(5, 10, 0). If the loader's ranges
            ' ever change, these bounds must change with them or some cells stay uncopied.
            For i = 1 To 31
                For j = 0 To 36
                    .patron(i, j, 72) = .patron(i, j, 0)
                Next
            Next

            ' The shape is a list of planar polygons. Face and vertex indices start at 1, and each
            ' face sets numero_de_vertices before its points, which tells readers how many vertice
            ' entries are valid.
            With .forma
                ' Must equal the highest cara index filled below, which is 31. A face added at
                ' index 32 would fall outside this count unless it is raised too.
                .numero_de_caras = 31
                ' Face 2 mirrors face 1 across y = 0: every y is negated and the last two points
                ' are swapped. A reflection reverses a polygon's turning direction, and reversing
                ' the list turns it back. Faces 9 and 10 relate the same way.
                .cara(1).numero_de_vertices = 3
                .cara(1).vertice(1).x = -1.20845983552107
                .cara(1).vertice(1).y = 0.135151784749096
                .cara(1).vertice(1).z = 0
                .cara(1).vertice(2).x = -0.136940632532283
                .cara(1).vertice(2).y = 0.00002068887729062
                .cara(1).vertice(2).z = 0.355
                ' Corner points are repeated literally in every face that touches them. For
                ' example, (-0.284557933012893, 0.694464107643711, 0.355) appears in faces 1, 3,
                ' 12, 13, 15 and 17. To move a corner, edit every copy with identical digits, or
                ' neighbouring faces will no longer meet along a shared edge.
                .cara(1).vertice(3).x = -0.284557933012893
                .cara(1).vertice(3).y = 0.694464107643711
                .cara(1).vertice(3).z = 0.355
                .cara(2).numero_de_vertices = 3
                .cara(2).vertice(1).x = -1.20845983552107
                .cara(2).vertice(1).y = -0.135151784749096
                .cara(2).vertice(1).z = 0
                .cara(2).vertice(2).x = -0.284557933012893
                .cara(2).vertice(2).y = -0.694464107643711
                .cara(2).vertice(2).z = 0.355
                .cara(2).vertice(3).x = -0.136940632532283
                .cara(2).vertice(3).y = -0.0000206888772905367
                .cara(2).vertice(3).z = 0.355
                ' Faces 3 to 8 fan out from the two points at x = -1.20845983552107, z = 0, to the
                ' corners at z = 0.355 and z = -0.355, one group on each side of y = 0.
                .cara(3).numero_de_vertices = 3
                .cara(3).vertice(1).x = -0.284557933012893
                .cara(3).vertice(1).y = 0.694464107643711
                .cara(3).vertice(1).z = -0.355
                .cara(3).vertice(2).x = -1.20845983552107
                .cara(3).vertice(2).y = 0.135151784749096
                .cara(3).vertice(2).z = 0
                .cara(3).vertice(3).x = -0.284557933012893
                .cara(3).vertice(3).y = 0.694464107643711
                .cara(3).vertice(3).z = 0.355
                .cara(4).numero_de_vertices = 3
                .cara(4).vertice(1).x = -1.20845983552107
                .cara(4).vertice(1).y = 0.135151784749096
                .cara(4).vertice(1).z = 0
                .cara(4).vertice(2).x = -0.136940632532283
                .cara(4).vertice(2).y = 0.00002068887729062
                .cara(4).vertice(2).z = -0.355
                .cara(4).vertice(3).x = -0.136940632532283
                .cara(4).vertice(3).y = 0.00002068887729062
                .cara(4).vertice(3).z = 0.355
                .cara(5).numero_de_vertices = 3
                .cara(5).vertice(1).x = -0.136940632532283
                .cara(5).vertice(1).y = 0.00002068887729062
                .cara(5).vertice(1).z = -0.355
                .cara(5).vertice(2).x = -1.20845983552107
                .cara(5).vertice(2).y = 0.135151784749096
                .cara(5).vertice(2).z = 0
                .cara(5).vertice(3).x = -0.284557933012893
                .cara(5).vertice(3).y = 0.694464107643711
                .cara(5).vertice(3).z = -0.355
                .cara(6).numero_de_vertices = 3
                .cara(6).vertice(1).x = -1.20845983552107
                .cara(6).vertice(1).y = -0.135151784749096
                .cara(6).vertice(1).z = 0
                .cara(6).vertice(2).x = -0.284557933012893
                .cara(6).vertice(2).y = -0.694464107643711
                .cara(6).vertice(2).z = -0.355
                .cara(6).vertice(3).x = -0.284557933012893
                .cara(6).vertice(3).y = -0.694464107643711
                .cara(6).vertice(3).z = 0.355
                .cara(7).numero_de_vertices = 3
                .cara(7).vertice(1).x = -0.136940632532283
                .cara(7).vertice(1).y = -0.0000206888772905367
                .cara(7).vertice(1).z = -0.355
                .cara(7).vertice(2).x = -1.20845983552107
                .cara(7).vertice(2).y = -0.135151784749096
                .cara(7).vertice(2).z = 0
                .cara(7).vertice(3).x = -0.136940632532283
                .cara(7).vertice(3).y = -0.0000206888772905367
                .cara(7).vertice(3).z = 0.355
                .cara(8).numero_de_vertices = 3
                .cara(8).vertice(1).x = -1.20845983552107
                .cara(8).vertice(1).y = -0.135151784749096
                .cara(8).vertice(1).z = 0
                .cara(8).vertice(2).x = -0.136940632532283
                .cara(8).vertice(2).y = -0.0000206888772905367
                .cara(8).vertice(2).z = -0.355
                .cara(8).vertice(3).x = -0.284557933012893
                .cara(8).vertice(3).y = -0.694464107643711
                .cara(8).vertice(3).z = -0.355
                ' Faces 9 and 10 are the rearmost quads, with x between -1.3236 and -1.3672 and z
                ' = ±0.105. This makes the back 0.21 deep in z against 0.71 at the front corners
                ' (2 × 0.105 versus 2 × 0.355).
                .cara(9).numero_de_vertices = 4
                .cara(9).vertice(1).x = -1.32356977208794
                .cara(9).vertice(1).y = -0.0033386499575597
                .cara(9).vertice(1).z = 0.105
                .cara(9).vertice(2).x = -1.36723122715966
                .cara(9).vertice(2).y = -0.208749646111659
                .cara(9).vertice(2).z = 0.105
                .cara(9).vertice(3).x = -1.36723122715966
                .cara(9).vertice(3).y = -0.208749646111659
                .cara(9).vertice(3).z = -0.105
                .cara(9).vertice(4).x = -1.32356977208794
                .cara(9).vertice(4).y = -0.0033386499575597
                .cara(9).vertice(4).z = -0.105
                .cara(10).numero_de_vertices = 4
                .cara(10).vertice(1).x = -1.36723122715966
                .cara(10).vertice(1).y = 0.208749646111659
                .cara(10).vertice(1).z = 0.105
                .cara(10).vertice(2).x = -1.32356977208794
                .cara(10).vertice(2).y = 0.00333864995755948
                .cara(10).vertice(2).z = 0.105
                .cara(10).vertice(3).x = -1.32356977208794
                .cara(10).vertice(3).y = 0.00333864995755948
                .cara(10).vertice(3).z = -0.105
                .cara(10).vertice(4).x = -1.36723122715966
                .cara(10).vertice(4).y = 0.208749646111659
                .cara(10).vertice(4).z = -0.105
                ' Faces 11 to 14 join edges of the rear quads at z = ±0.105 to corners at z =
                ' ±0.355. They taper the shape from its narrow back to its full z range.
                .cara(11).numero_de_vertices = 4
                .cara(11).vertice(1).x = -1.36723122715966
                .cara(11).vertice(1).y = -0.208749646111659
                .cara(11).vertice(1).z = 0.105
                .cara(11).vertice(2).x = -0.284557933012893
                .cara(11).vertice(2).y = -0.694464107643711
                .cara(11).vertice(2).z = 0.355
                .cara(11).vertice(3).x = -0.284557933012893
                .cara(11).vertice(3).y = -0.694464107643711
                .cara(11).vertice(3).z = -0.355
                .cara(11).vertice(4).x = -1.36723122715966
                .cara(11).vertice(4).y = -0.208749646111659
                .cara(11).vertice(4).z = -0.105
                .cara(12).numero_de_vertices = 4
                .cara(12).vertice(1).x = -0.284557933012893
                .cara(12).vertice(1).y = 0.694464107643711
                .cara(12).vertice(1).z = 0.355
                .cara(12).vertice(2).x = -1.36723122715966
                .cara(12).vertice(2).y = 0.208749646111659
                .cara(12).vertice(2).z = 0.105
                .cara(12).vertice(3).x = -1.36723122715966
                .cara(12).vertice(3).y = 0.208749646111659
                .cara(12).vertice(3).z = -0.105
                .cara(12).vertice(4).x = -0.284557933012893
                .cara(12).vertice(4).y = 0.694464107643711
                .cara(12).vertice(4).z = -0.355
                .cara(13).numero_de_vertices = 4
                .cara(13).vertice(1).x = -0.136940632532283
                .cara(13).vertice(1).y = 0.00002068887729062
                .cara(13).vertice(1).z = 0.355
                .cara(13).vertice(2).x = -1.32356977208794
                .cara(13).vertice(2).y = 0.00333864995755948
                .cara(13).vertice(2).z = 0.105
                .cara(13).vertice(3).x = -1.36723122715966
                .cara(13).vertice(3).y = 0.208749646111659
                .cara(13).vertice(3).z = 0.105
                .cara(13).vertice(4).x = -0.284557933012893
                .cara(13).vertice(4).y = 0.694464107643711
                .cara(13).vertice(4).z = 0.355
                .cara(14).numero_de_vertices = 4
                .cara(14).vertice(1).x = -1.32356977208794
                .cara(14).vertice(1).y = -0.0033386499575597
                .cara(14).vertice(1).z = 0.105
                .cara(14).vertice(2).x = -0.136940632532283
                .cara(14).vertice(2).y = -0.0000206888772905367
                .cara(14).vertice(2).z = 0.355
                .cara(14).vertice(3).x = -0.284557933012893
                .cara(14).vertice(3).y = -0.694464107643711
                .cara(14).vertice(3).z = 0.355
                .cara(14).vertice(4).x = -1.36723122715966
                .cara(14).vertice(4).y = -0.208749646111659
                .cara(14).vertice(4).z = 0.105
                ' Face 15 is a thin strip at y between 0.694 and 0.724 that runs the whole z range
                ' from -0.355 to 0.355. Face 24 is the matching strip at negative y.
                .cara(15).numero_de_vertices = 4
                .cara(15).vertice(1).x = -0.147617268910153
                .cara(15).vertice(1).y = 0.723571744358197
                .cara(15).vertice(1).z = 0.355
                .cara(15).vertice(2).x = -0.284557933012893
                .cara(15).vertice(2).y = 0.694464107643711
                .cara(15).vertice(2).z = 0.355
                .cara(15).vertice(3).x = -0.284557933012893
                .cara(15).vertice(3).y = 0.694464107643711
                .cara(15).vertice(3).z = -0.355
                .cara(15).vertice(4).x = -0.147617268910153
                .cara(15).vertice(4).y = 0.723571744358197
                .cara(15).vertice(4).z = -0.355
                ' Face 16 reaches x = 3.15704566933306E-08, which is effectively 0 and the largest
                ' x anywhere in the shape, at y = 0.0291. The y value 4.65886552426797E-17 is
                ' likewise effectively zero, so those points sit on the plane y = 0.
                .cara(16).numero_de_vertices = 6
                .cara(16).vertice(1).x = -0.13684329901725
                .cara(16).vertice(1).y = 4.65886552426797E-17
                .cara(16).vertice(1).z = 0.355
                .cara(16).vertice(2).x = 3.15704566933306E-08
                .cara(16).vertice(2).y = 0.0290869478371958
                .cara(16).vertice(2).z = 0.355
                .cara(16).vertice(3).x = 3.15704566933306E-08
                .cara(16).vertice(3).y = 0.0290869478371958
                .cara(16).vertice(3).z = -0.355
                .cara(16).vertice(4).x = -0.13684329901725
                .cara(16).vertice(4).y = 4.65886552426797E-17
                .cara(16).vertice(4).z = -0.355
                .cara(16).vertice(5).x = -0.136940632532283
                .cara(16).vertice(5).y = -0.0000206888772905367
                .cara(16).vertice(5).z = -0.355
                .cara(16).vertice(6).x = -0.136940632532283
                .cara(16).vertice(6).y = -0.0000206888772905367
                .cara(16).vertice(6).z = 0.355
                ' Faces 17 and 18 lie entirely in the plane z = 0.355, one on each side of y = 0,
                ' and faces 21 and 23 do the same at z = -0.355. Together with the small triangles
                ' 19 and 22, they close the flat faces at those two z levels.
                .cara(17).numero_de_vertices = 5
                .cara(17).vertice(1).x = 3.15704566933306E-08
                .cara(17).vertice(1).y = 0.0290869478371958
                .cara(17).vertice(1).z = 0.355
                .cara(17).vertice(2).x = -0.13684329901725
                .cara(17).vertice(2).y = 4.65886552426797E-17
                .cara(17).vertice(2).z = 0.355
                .cara(17).vertice(3).x = -0.136940632532283
                .cara(17).vertice(3).y = 0.00002068887729062
                .cara(17).vertice(3).z = 0.355
                .cara(17).vertice(4).x = -0.284557933012893
                .cara(17).vertice(4).y = 0.694464107643711
                .cara(17).vertice(4).z = 0.355
                .cara(17).vertice(5).x = -0.147617268910153
                .cara(17).vertice(5).y = 0.723571744358197
                .cara(17).vertice(5).z = 0.355
                .cara(18).numero_de_vertices = 5
                .cara(18).vertice(1).x = -0.13684329901725
                .cara(18).vertice(1).y = 4.65886552426797E-17
                .cara(18).vertice(1).z = 0.355
                .cara(18).vertice(2).x = -0.136940632532283
                .cara(18).vertice(2).y = -0.0000206888772905367
                .cara(18).vertice(2).z = 0.355
                .cara(18).vertice(3).x = -0.284557933012893
                .cara(18).vertice(3).y = -0.694464107643711
                .cara(18).vertice(3).z = 0.355
                .cara(18).vertice(4).x = -0.147617268910153
                .cara(18).vertice(4).y = -0.723571744358197
                .cara(18).vertice(4).z = 0.355
                .cara(18).vertice(5).x = 3.15704566933306E-08
                .cara(18).vertice(5).y = -0.0290869478371956
                .cara(18).vertice(5).z = 0.355
                ' The points at x = -0.136940632532283 with y = ±0.0000207 are two distinct
                ' vertices straddling y = 0. This triangle, like face 22 at the other z level,
                ' bridges them through a third point whose y is effectively zero. Merging the two
                ' points would collapse these triangles to zero area.
                .cara(19).numero_de_vertices = 3
                .cara(19).vertice(1).x = -0.136940632532283
                .cara(19).vertice(1).y = -0.0000206888772905367
                .cara(19).vertice(1).z = 0.355
                .cara(19).vertice(2).x = -0.13684329901725
                .cara(19).vertice(2).y = 4.65886552426797E-17
                .cara(19).vertice(2).z = 0.355
                .cara(19).vertice(3).x = -0.136940632532283
                .cara(19).vertice(3).y = 0.00002068887729062
                .cara(19).vertice(3).z = 0.355
                ' Face 20 is the six-point face on the negative-y side of x ≈ 0, with y = -0.0291.
                ' It is not a point-for-point mirror of face 16, because it uses the vertices at
                ' positive y = 0.0000207 instead of negative.
                .cara(20).numero_de_vertices = 6
                .cara(20).vertice(1).x = 3.15704566933306E-08
                .cara(20).vertice(1).y = -0.0290869478371956
                .cara(20).vertice(1).z = 0.355
                .cara(20).vertice(2).x = 3.15704566933306E-08
                .cara(20).vertice(2).y = -0.0290869478371956
                .cara(20).vertice(2).z = -0.355
                .cara(20).vertice(3).x = -0.13684329901725
                .cara(20).vertice(3).y = 4.65886552426797E-17
                .cara(20).vertice(3).z = -0.355
                .cara(20).vertice(4).x = -0.136940632532283
                .cara(20).vertice(4).y = 0.00002068887729062
                .cara(20).vertice(4).z = -0.355
                .cara(20).vertice(5).x = -0.136940632532283
                .cara(20).vertice(5).y = 0.00002068887729062
                .cara(20).vertice(5).z = 0.355
                .cara(20).vertice(6).x = -0.13684329901725
                .cara(20).vertice(6).y = 4.65886552426797E-17
                .cara(20).vertice(6).z = 0.355
                .cara(21).numero_de_vertices = 5
                .cara(21).vertice(1).x = -0.136940632532283
                .cara(21).vertice(1).y = 0.00002068887729062
                .cara(21).vertice(1).z = -0.355
                .cara(21).vertice(2).x = -0.13684329901725
                .cara(21).vertice(2).y = 4.65886552426797E-17
                .cara(21).vertice(2).z = -0.355
                .cara(21).vertice(3).x = 3.15704566933306E-08
                .cara(21).vertice(3).y = 0.0290869478371958
                .cara(21).vertice(3).z = -0.355
                .cara(21).vertice(4).x = -0.147617268910153
                .cara(21).vertice(4).y = 0.723571744358197
                .cara(21).vertice(4).z = -0.355
                .cara(21).vertice(5).x = -0.284557933012893
                .cara(21).vertice(5).y = 0.694464107643711
                .cara(21).vertice(5).z = -0.355
                .cara(22).numero_de_vertices = 3
                .cara(22).vertice(1).x = -0.13684329901725
                .cara(22).vertice(1).y = 4.65886552426797E-17
                .cara(22).vertice(1).z = -0.355
                .cara(22).vertice(2).x = -0.136940632532283
                .cara(22).vertice(2).y = 0.00002068887729062
                .cara(22).vertice(2).z = -0.355
                .cara(22).vertice(3).x = -0.136940632532283
                .cara(22).vertice(3).y = -0.0000206888772905367
                .cara(22).vertice(3).z = -0.355
                .cara(23).numero_de_vertices = 5
                .cara(23).vertice(1).x = 3.15704566933306E-08
                .cara(23).vertice(1).y = -0.0290869478371956
                .cara(23).vertice(1).z = -0.355
                .cara(23).vertice(2).x = -0.13684329901725
                .cara(23).vertice(2).y = 4.65886552426797E-17
                .cara(23).vertice(2).z = -0.355
                .cara(23).vertice(3).x = -0.136940632532283
                .cara(23).vertice(3).y = -0.0000206888772905367
                .cara(23).vertice(3).z = -0.355
                .cara(23).vertice(4).x = -0.284557933012893
                .cara(23).vertice(4).y = -0.694464107643711
                .cara(23).vertice(4).z = -0.355
                .cara(23).vertice(5).x = -0.147617268910153
                .cara(23).vertice(5).y = -0.723571744358197
                .cara(23).vertice(5).z = -0.355
                .cara(24).numero_de_vertices = 4
                .cara(24).vertice(1).x = -0.147617268910153
                .cara(24).vertice(1).y = -0.723571744358197
                .cara(24).vertice(1).z = 0.355
                .cara(24).vertice(2).x = -0.284557933012893
                .cara(24).vertice(2).y = -0.694464107643711
                .cara(24).vertice(2).z = 0.355
                .cara(24).vertice(3).x = -0.284557933012893
                .cara(24).vertice(3).y = -0.694464107643711
                .cara(24).vertice(3).z = -0.355
                .cara(24).vertice(4).x = -0.147617268910153
                .cara(24).vertice(4).y = -0.723571744358197
                .cara(24).vertice(4).z = -0.355
                ' Faces 25 to 29 share the point (-0.144248625522751, effectively 0,
                ' -0.353460346045184), which has no counterpart at positive z. This group is
                ' therefore not symmetric in z, unlike most other faces, so edit it on its own
                ' rather than by mirroring.
                .cara(25).numero_de_vertices = 5
                .cara(25).vertice(1).x = -1.32356977208794
                .cara(25).vertice(1).y = -0.0033386499575597
                .cara(25).vertice(1).z = -0.105
                .cara(25).vertice(2).x = -0.144248625522751
                .cara(25).vertice(2).y = 4.07766051827019E-17
                .cara(25).vertice(2).z = -0.353460346045184
                .cara(25).vertice(3).x = -0.136940632532283
                .cara(25).vertice(3).y = 0.00002068887729062
                .cara(25).vertice(3).z = -0.355
                .cara(25).vertice(4).x = -0.136940632532283
                .cara(25).vertice(4).y = 0.00002068887729062
                .cara(25).vertice(4).z = 0.355
                .cara(25).vertice(5).x = -1.32356977208794
                .cara(25).vertice(5).y = -0.0033386499575597
                .cara(25).vertice(5).z = 0.105
                .cara(26).numero_de_vertices = 5
                .cara(26).vertice(1).x = -0.144248625522751
                .cara(26).vertice(1).y = 4.07766051827019E-17
                .cara(26).vertice(1).z = -0.353460346045184
                .cara(26).vertice(2).x = -1.32356977208794
                .cara(26).vertice(2).y = -0.0033386499575597
                .cara(26).vertice(2).z = -0.105
                .cara(26).vertice(3).x = -1.36723122715966
                .cara(26).vertice(3).y = -0.208749646111659
                .cara(26).vertice(3).z = -0.105
                .cara(26).vertice(4).x = -0.284557933012893
                .cara(26).vertice(4).y = -0.694464107643711
                .cara(26).vertice(4).z = -0.355
                .cara(26).vertice(5).x = -0.136940632532283
                .cara(26).vertice(5).y = -0.0000206888772905367
                .cara(26).vertice(5).z = -0.355
                .cara(27).numero_de_vertices = 3
                .cara(27).vertice(1).x = -0.136940632532283
                .cara(27).vertice(1).y = 0.00002068887729062
                .cara(27).vertice(1).z = -0.355
                .cara(27).vertice(2).x = -0.144248625522751
                .cara(27).vertice(2).y = 4.07766051827019E-17
                .cara(27).vertice(2).z = -0.353460346045184
                .cara(27).vertice(3).x = -0.136940632532283
                .cara(27).vertice(3).y = -0.0000206888772905367
                .cara(27).vertice(3).z = -0.355
                .cara(28).numero_de_vertices = 5
                .cara(28).vertice(1).x = -0.144248625522751
                .cara(28).vertice(1).y = 4.07766051827019E-17
                .cara(28).vertice(1).z = -0.353460346045184
                .cara(28).vertice(2).x = -1.32356977208794
                .cara(28).vertice(2).y = 0.00333864995755948
                .cara(28).vertice(2).z = -0.105
                .cara(28).vertice(3).x = -1.32356977208794
                .cara(28).vertice(3).y = 0.00333864995755948
                .cara(28).vertice(3).z = 0.105
                .cara(28).vertice(4).x = -0.136940632532283
                .cara(28).vertice(4).y = -0.0000206888772905367
                .cara(28).vertice(4).z = 0.355
                .cara(28).vertice(5).x = -0.136940632532283
                .cara(28).vertice(5).y = -0.0000206888772905367
                .cara(28).vertice(5).z = -0.355
                .cara(29).numero_de_vertices = 3
                .cara(29).vertice(1).x = -0.144248625522751
                .cara(29).vertice(1).y = 4.07766051827019E-17
                .cara(29).vertice(1).z = -0.353460346045184
                .cara(29).vertice(2).x = -0.136940632532283
                .cara(29).vertice(2).y = -0.0000206888772905367
                .cara(29).vertice(2).z = -0.355
                .cara(29).vertice(3).x = -0.136940632532283
                .cara(29).vertice(3).y = 0.00002068887729062
                .cara(29).vertice(3).z = -0.355
                ' Face 30 spans z from -0.355 to 0.355 between the rear points at x =
                ' -1.32356977208794 and the front points at x = -0.136940632532283, all just above
                ' y = 0.
                .cara(30).numero_de_vertices = 4
                .cara(30).vertice(1).x = -0.136940632532283
                .cara(30).vertice(1).y = 0.00002068887729062
                .cara(30).vertice(1).z = -0.355
                .cara(30).vertice(2).x = -1.32356977208794
                .cara(30).vertice(2).y = 0.00333864995755948
                .cara(30).vertice(2).z = -0.105
                .cara(30).vertice(3).x = -1.32356977208794
                .cara(30).vertice(3).y = 0.00333864995755948
                .cara(30).vertice(3).z = 0.105
                .cara(30).vertice(4).x = -0.136940632532283
                .cara(30).vertice(4).y = 0.00002068887729062
                .cara(30).vertice(4).z = 0.355
                ' Face 31 uses the same four points as face 13 with z negated, listed in the
                ' opposite direction. The z reflection reverses the turning order, and reversing
                ' the list restores it.
                .cara(31).numero_de_vertices = 4
                .cara(31).vertice(1).x = -1.32356977208794
                .cara(31).vertice(1).y = 0.00333864995755948
                .cara(31).vertice(1).z = -0.105
                .cara(31).vertice(2).x = -0.136940632532283
                .cara(31).vertice(2).y = 0.00002068887729062
                .cara(31).vertice(2).z = -0.355
                .cara(31).vertice(3).x = -0.284557933012893
                .cara(31).vertice(3).y = 0.694464107643711
                .cara(31).vertice(3).z = -0.355
                .cara(31).vertice(4).x = -1.36723122715966
                .cara(31).vertice(4).y = 0.208749646111659
                .cara(31).vertice(4).z = -0.105
            End With
        End With

    End Sub

End Class
