' Adds one more speaker model to the shared speakerModel table, in the slot given by the next
' value of the shared counter numero_de_modelos_speaker. It builds the model from fixed settings
' and from an embedded text resource. The single Shared routine first stores weight, power,
' maximum level, cluster type and base model name. It then gives the same slot index to
' lee_txt_y_cargalo_a_modelo_caja_numero, which reads the resource text into that model. After the
' load it copies one slice of the patron array so that third index 72 matches index 0. Finally it
' writes a 31-face polygon shape into the model vertex by vertex, and every step finds the model
' through the counter value set at the start.
Partial Public Class Models


    ''' <summary>
    ''' Takes no arguments and returns nothing, and its whole effect is on shared state. Each call
    ''' increments the counter and creates a New Model, so calling it twice adds two separate
    ''' entries with the same name and data instead of refreshing one.
    ''' </summary>
    Private Shared Sub sh25_2()
        ' The incremented value is both the slot written on the next line and the list number
        ' stored below, so those two always agree for this model.
        numero_de_modelos_speaker = numero_de_modelos_speaker + 1

        ' A fresh Model goes into the reserved slot, so anything that was at that index before is
        ' replaced.
        speakerModel(numero_de_modelos_speaker) = New Model("SH25 2")
        With speakerModel(numero_de_modelos_speaker)
            ' The weight is stored as 176 multiplied by Constantes.factorLibrasKg, so the
            ' resulting figure depends on whatever that shared factor holds.
            .setPesoKg(Constantes.factorLibrasKg * 176)
            .setPowerRating(1000)
            ' Stores on the model the same index it occupies in speakerModel, so the model carries
            ' its own position in the table.
            .numeroDeListaEnDirect = numero_de_modelos_speaker
            .setMaxSpl(160)
            ' Cluster type and base model name are stored as plain settings; nothing here checks
            ' them against other entries in the table.
            .setTipoCluster(Model.CLUSTER_2)
            .nombreModeloBaseDeCluster = "SH25"
        End With

        ' The model data comes from the embedded resource text My.Resources.sh25_2. It is read in
        ' memory through a StringReader, not from a file on disk.
        Dim direccion_archivo_modelo_a_cargar As New IO.StringReader(My.Resources.sh25_2)
        ' The loader receives the slot index rather than the model object, so it fills whatever
        ' sits at speakerModel(numero_de_modelos_speaker): the entry created and configured just
        ' above.
        lee_txt_y_cargalo_a_modelo_caja_numero(direccion_archivo_modelo_a_cargar, numero_de_modelos_speaker)
        ' Releases the reader after the loader has read from it.
        direccion_archivo_modelo_a_cargar.Close()

        ' Reopens the same slot so that the post-load adjustments and the shape apply to the model
        ' just loaded.
        With speakerModel(numero_de_modelos_speaker)

            ' Runs only after the load, so it copies whatever sits at third index 0 at that
            ' moment. For each i from 1 to 31 and j from 0 to 36, the value at third index 72 is
            ' overwritten by the one at index 0. For example, patron(5, 10, 72) ends up equal to
            ' patron(5, 10, 0). Entries with i = 0 are not touched.
            For i As Integer = 1 To 31
                For j = 0 To 36
                    .patron(i, j, 72) = .patron(i, j, 0)
                Next
            Next

            ' The shape is written into .forma after the resource load, so these are the last
            ' values this routine stores there.
            With .forma

                ' The face count has to match the highest face index filled below, which is 31.
                ' Faces and vertices are both numbered from 1, and each face states its used
                ' vertex count before its vertices are set. Every x lies between about -1.367 and
                ' 0, every y between about -0.724 and 0.724, and every z between -0.355 and 0.355.
                .numero_de_caras = 31
                ' Faces 1, 3, 4 and 5 are triangles sharing the corner (-1.208, 0.135, 0) on the
                ' positive-y side. Faces 1 and 5 are mirror images across z = 0.
                .cara(1).numero_de_vertices = 3
                    .cara(1).vertice(1).x = -1.20845983552107
                    .cara(1).vertice(1).y = 0.135151784749096
                    .cara(1).vertice(1).z = 0
                    .cara(1).vertice(2).x = -0.136940632532283
                    .cara(1).vertice(2).y = 2.068887729062E-05
                    .cara(1).vertice(2).z = 0.355
                    .cara(1).vertice(3).x = -0.284557933012893
                    .cara(1).vertice(3).y = 0.694464107643711
                    .cara(1).vertice(3).z = 0.355
                ' Face 2 is face 1 mirrored across y = 0, with its second and third vertices
                ' swapped so the mirrored triangle keeps the same winding sense. Faces 2, 6, 7 and
                ' 8 fan around (-1.208, -0.135, 0) the same way faces 1, 3, 4 and 5 fan around the
                ' positive-y corner.
                .cara(2).numero_de_vertices = 3
                    .cara(2).vertice(1).x = -1.20845983552107
                    .cara(2).vertice(1).y = -0.135151784749096
                    .cara(2).vertice(1).z = 0
                    .cara(2).vertice(2).x = -0.284557933012893
                    .cara(2).vertice(2).y = -0.694464107643711
                    .cara(2).vertice(2).z = 0.355
                    .cara(2).vertice(3).x = -0.136940632532283
                    .cara(2).vertice(3).y = -2.06888772905367E-05
                    .cara(2).vertice(3).z = 0.355
                ' Face 3 joins that shared corner to the edge running from (-0.285, 0.694, -0.355)
                ' to (-0.285, 0.694, 0.355).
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
                ' Face 4 joins the shared corner to the edge at x = -0.137, y = 2.07E-05, which
                ' spans z from -0.355 to 0.355. This closes the fan between faces 1 and 5.
                .cara(4).numero_de_vertices = 3
                    .cara(4).vertice(1).x = -1.20845983552107
                    .cara(4).vertice(1).y = 0.135151784749096
                    .cara(4).vertice(1).z = 0
                    .cara(4).vertice(2).x = -0.136940632532283
                    .cara(4).vertice(2).y = 2.068887729062E-05
                    .cara(4).vertice(2).z = -0.355
                    .cara(4).vertice(3).x = -0.136940632532283
                    .cara(4).vertice(3).y = 2.068887729062E-05
                    .cara(4).vertice(3).z = 0.355
                .cara(5).numero_de_vertices = 3
                    .cara(5).vertice(1).x = -0.136940632532283
                    .cara(5).vertice(1).y = 2.068887729062E-05
                    .cara(5).vertice(1).z = -0.355
                    .cara(5).vertice(2).x = -1.20845983552107
                    .cara(5).vertice(2).y = 0.135151784749096
                    .cara(5).vertice(2).z = 0
                    .cara(5).vertice(3).x = -0.284557933012893
                    .cara(5).vertice(3).y = 0.694464107643711
                    .cara(5).vertice(3).z = -0.355
                ' Face 6 is face 3 mirrored across y = 0, face 7 mirrors face 4, and face 8 is
                ' face 2 mirrored across z = 0.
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
                    .cara(7).vertice(1).y = -2.06888772905367E-05
                    .cara(7).vertice(1).z = -0.355
                    .cara(7).vertice(2).x = -1.20845983552107
                    .cara(7).vertice(2).y = -0.135151784749096
                    .cara(7).vertice(2).z = 0
                    .cara(7).vertice(3).x = -0.136940632532283
                    .cara(7).vertice(3).y = -2.06888772905367E-05
                    .cara(7).vertice(3).z = 0.355
                .cara(8).numero_de_vertices = 3
                    .cara(8).vertice(1).x = -1.20845983552107
                    .cara(8).vertice(1).y = -0.135151784749096
                    .cara(8).vertice(1).z = 0
                    .cara(8).vertice(2).x = -0.136940632532283
                    .cara(8).vertice(2).y = -2.06888772905367E-05
                    .cara(8).vertice(2).z = -0.355
                    .cara(8).vertice(3).x = -0.284557933012893
                    .cara(8).vertice(3).y = -0.694464107643711
                    .cara(8).vertice(3).z = -0.355
                ' Faces 9 and 10 are four-corner faces at the far end, with x from -1.324 to
                ' -1.367 and z = ±0.105. Face 10 is face 9 mirrored across y = 0.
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
                ' Faces 11 and 12 join the far-end edges at y = ±0.209 to the edges at x = -0.285,
                ' y = ±0.694. Along the way z widens from ±0.105 to ±0.355, and face 12 mirrors
                ' face 11 across y = 0.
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
                ' Faces 13 and 14 lie on the positive-z side, running from z = 0.105 at the far
                ' end to z = 0.355. Face 13 covers positive y and face 14 negative y; faces 31 and
                ' 26 play the same roles at negative z.
                .cara(13).numero_de_vertices = 4
                    .cara(13).vertice(1).x = -0.136940632532283
                    .cara(13).vertice(1).y = 2.068887729062E-05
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
                    .cara(14).vertice(2).y = -2.06888772905367E-05
                    .cara(14).vertice(2).z = 0.355
                    .cara(14).vertice(3).x = -0.284557933012893
                    .cara(14).vertice(3).y = -0.694464107643711
                    .cara(14).vertice(3).z = 0.355
                    .cara(14).vertice(4).x = -1.36723122715966
                    .cara(14).vertice(4).y = -0.208749646111659
                    .cara(14).vertice(4).z = 0.105
                ' Face 15 is a narrow strip from x = -0.285 to -0.148, with y between about 0.694
                ' and 0.724, spanning the full z range.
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
                ' Faces 16 and 20 each use six vertices and reach x close to 0 (3.16E-08) at y =
                ' ±0.029. Face 16 holds the positive-y end and face 20 the negative-y end, and
                ' each spans z from -0.355 to 0.355.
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
                    .cara(16).vertice(5).y = -2.06888772905367E-05
                    .cara(16).vertice(5).z = -0.355
                    .cara(16).vertice(6).x = -0.136940632532283
                    .cara(16).vertice(6).y = -2.06888772905367E-05
                    .cara(16).vertice(6).z = 0.355
                ' Faces 17, 18 and 19 all lie in the plane z = 0.355. Face 17 covers positive y
                ' and face 18 negative y.
                .cara(17).numero_de_vertices = 5
                    .cara(17).vertice(1).x = 3.15704566933306E-08
                    .cara(17).vertice(1).y = 0.0290869478371958
                    .cara(17).vertice(1).z = 0.355
                    .cara(17).vertice(2).x = -0.13684329901725
                    .cara(17).vertice(2).y = 4.65886552426797E-17
                    .cara(17).vertice(2).z = 0.355
                    .cara(17).vertice(3).x = -0.136940632532283
                    .cara(17).vertice(3).y = 2.068887729062E-05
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
                    .cara(18).vertice(2).y = -2.06888772905367E-05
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
                ' Face 19 is a sliver triangle whose three corners differ by only about 2E-05 in y
                ' and 1E-04 in x. It fills the small gap where faces 17 and 18 meet near y = 0.
                .cara(19).numero_de_vertices = 3
                    .cara(19).vertice(1).x = -0.136940632532283
                    .cara(19).vertice(1).y = -2.06888772905367E-05
                    .cara(19).vertice(1).z = 0.355
                    .cara(19).vertice(2).x = -0.13684329901725
                    .cara(19).vertice(2).y = 4.65886552426797E-17
                    .cara(19).vertice(2).z = 0.355
                    .cara(19).vertice(3).x = -0.136940632532283
                    .cara(19).vertice(3).y = 2.068887729062E-05
                    .cara(19).vertice(3).z = 0.355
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
                    .cara(20).vertice(4).y = 2.068887729062E-05
                    .cara(20).vertice(4).z = -0.355
                    .cara(20).vertice(5).x = -0.136940632532283
                    .cara(20).vertice(5).y = 2.068887729062E-05
                    .cara(20).vertice(5).z = 0.355
                    .cara(20).vertice(6).x = -0.13684329901725
                    .cara(20).vertice(6).y = 4.65886552426797E-17
                    .cara(20).vertice(6).z = 0.355
                ' Faces 21, 22 and 23 cover the plane z = -0.355 the way faces 17, 19 and 18 cover
                ' z = 0.355: positive y, the central sliver, then negative y.
                .cara(21).numero_de_vertices = 5
                    .cara(21).vertice(1).x = -0.136940632532283
                    .cara(21).vertice(1).y = 2.068887729062E-05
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
                ' Face 22 uses the same three x, y pairs as face 19, in the same cyclic order, but
                ' at z = -0.355.
                .cara(22).numero_de_vertices = 3
                    .cara(22).vertice(1).x = -0.13684329901725
                    .cara(22).vertice(1).y = 4.65886552426797E-17
                    .cara(22).vertice(1).z = -0.355
                    .cara(22).vertice(2).x = -0.136940632532283
                    .cara(22).vertice(2).y = 2.068887729062E-05
                    .cara(22).vertice(2).z = -0.355
                    .cara(22).vertice(3).x = -0.136940632532283
                    .cara(22).vertice(3).y = -2.06888772905367E-05
                    .cara(22).vertice(3).z = -0.355
                .cara(23).numero_de_vertices = 5
                    .cara(23).vertice(1).x = 3.15704566933306E-08
                    .cara(23).vertice(1).y = -0.0290869478371956
                    .cara(23).vertice(1).z = -0.355
                    .cara(23).vertice(2).x = -0.13684329901725
                    .cara(23).vertice(2).y = 4.65886552426797E-17
                    .cara(23).vertice(2).z = -0.355
                    .cara(23).vertice(3).x = -0.136940632532283
                    .cara(23).vertice(3).y = -2.06888772905367E-05
                    .cara(23).vertice(3).z = -0.355
                    .cara(23).vertice(4).x = -0.284557933012893
                    .cara(23).vertice(4).y = -0.694464107643711
                    .cara(23).vertice(4).z = -0.355
                    .cara(23).vertice(5).x = -0.147617268910153
                    .cara(23).vertice(5).y = -0.723571744358197
                    .cara(23).vertice(5).z = -0.355
                ' Face 24 is face 15 mirrored across y = 0, forming the strip at y near -0.72.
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
                ' Faces 25 to 29 each use the point (-0.144, about 0, -0.3535), the only vertex
                ' whose z is not 0, ±0.105 or ±0.355. It sits about 0.0073 further out in x and
                ' 0.0015 in from z = -0.355, compared with the corners at (-0.137, ±2.07E-05,
                ' -0.355).
                .cara(25).numero_de_vertices = 5
                    .cara(25).vertice(1).x = -1.32356977208794
                    .cara(25).vertice(1).y = -0.0033386499575597
                    .cara(25).vertice(1).z = -0.105
                    .cara(25).vertice(2).x = -0.144248625522751
                    .cara(25).vertice(2).y = 4.07766051827019E-17
                    .cara(25).vertice(2).z = -0.353460346045184
                    .cara(25).vertice(3).x = -0.136940632532283
                    .cara(25).vertice(3).y = 2.068887729062E-05
                    .cara(25).vertice(3).z = -0.355
                    .cara(25).vertice(4).x = -0.136940632532283
                    .cara(25).vertice(4).y = 2.068887729062E-05
                    .cara(25).vertice(4).z = 0.355
                    .cara(25).vertice(5).x = -1.32356977208794
                    .cara(25).vertice(5).y = -0.0033386499575597
                    .cara(25).vertice(5).z = 0.105
                ' Face 26 is the negative-z, negative-y counterpart of face 14, with that extra
                ' point added as a fifth corner next to x = -0.137.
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
                    .cara(26).vertice(5).y = -2.06888772905367E-05
                    .cara(26).vertice(5).z = -0.355
                ' Face 27 is the small triangle formed by that point and the two corners at
                ' (-0.137, ±2.07E-05, -0.355).
                .cara(27).numero_de_vertices = 3
                    .cara(27).vertice(1).x = -0.136940632532283
                    .cara(27).vertice(1).y = 2.068887729062E-05
                    .cara(27).vertice(1).z = -0.355
                    .cara(27).vertice(2).x = -0.144248625522751
                    .cara(27).vertice(2).y = 4.07766051827019E-17
                    .cara(27).vertice(2).z = -0.353460346045184
                    .cara(27).vertice(3).x = -0.136940632532283
                    .cara(27).vertice(3).y = -2.06888772905367E-05
                    .cara(27).vertice(3).z = -0.355
                ' Face 28 runs from that point to the far-end edge at (-1.324, 0.0033, ±0.105),
                ' then back to the corners at x = -0.137 on the negative-y side.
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
                    .cara(28).vertice(4).y = -2.06888772905367E-05
                    .cara(28).vertice(4).z = 0.355
                    .cara(28).vertice(5).x = -0.136940632532283
                    .cara(28).vertice(5).y = -2.06888772905367E-05
                    .cara(28).vertice(5).z = -0.355
                .cara(29).numero_de_vertices = 3
                    .cara(29).vertice(1).x = -0.144248625522751
                    .cara(29).vertice(1).y = 4.07766051827019E-17
                    .cara(29).vertice(1).z = -0.353460346045184
                    .cara(29).vertice(2).x = -0.136940632532283
                    .cara(29).vertice(2).y = -2.06888772905367E-05
                    .cara(29).vertice(2).z = -0.355
                    .cara(29).vertice(3).x = -0.136940632532283
                    .cara(29).vertice(3).y = 2.068887729062E-05
                    .cara(29).vertice(3).z = -0.355
                ' Face 30 joins the edge at x = -0.137, y = 2.07E-05 to the far-end edge at x =
                ' -1.324, y = 0.0033. Both edges span z, so the face lies close to the y = 0
                ' plane.
                .cara(30).numero_de_vertices = 4
                    .cara(30).vertice(1).x = -0.136940632532283
                    .cara(30).vertice(1).y = 2.068887729062E-05
                    .cara(30).vertice(1).z = -0.355
                    .cara(30).vertice(2).x = -1.32356977208794
                    .cara(30).vertice(2).y = 0.00333864995755948
                    .cara(30).vertice(2).z = -0.105
                    .cara(30).vertice(3).x = -1.32356977208794
                    .cara(30).vertice(3).y = 0.00333864995755948
                    .cara(30).vertice(3).z = 0.105
                    .cara(30).vertice(4).x = -0.136940632532283
                    .cara(30).vertice(4).y = 2.068887729062E-05
                    .cara(30).vertice(4).z = 0.355
                ' Face 31 is face 13 mirrored across z = 0, covering positive y from z = -0.105 at
                ' the far end to z = -0.355. It is the last face, matching numero_de_caras.
                .cara(31).numero_de_vertices = 4
                    .cara(31).vertice(1).x = -1.32356977208794
                    .cara(31).vertice(1).y = 0.00333864995755948
                    .cara(31).vertice(1).z = -0.105
                    .cara(31).vertice(2).x = -0.136940632532283
                    .cara(31).vertice(2).y = 2.068887729062E-05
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
