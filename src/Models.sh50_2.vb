' Registers the SH50 2 speaker model in the shared speakerModel table and gives it a 3D wireframe
' written out as literal coordinates. The single routine claims the next slot by advancing the
' shared model counter and fills in the rating values. It then passes that slot to
' lee_txt_y_cargalo_a_modelo_caja_numero, which reads further data from an embedded text resource.
' Last, it writes 28 polygon faces directly into the model's forma. The counter and the table are
' shared with the rest of the partial class, so the slot index has to be taken before anything is
' written to it.
Partial Public Class Models
#Region "CODIGO PARA CREAR SPEAKERS"

    ''' <summary>
    ''' Takes no arguments and returns nothing; all of its output goes into speakerModel(s) and the
    ''' shared counter. Each call adds a new entry, so calling it twice leaves two SH50 2 models in
    ''' two consecutive slots instead of replacing the first one.
    ''' </summary>
    Private Shared Sub sh50_2()
        ' The counter is advanced before it is used, so the new model lands one past the last
        ' registered model. For example, with three models already loaded the counter becomes 4
        ' and slot 4 is filled. speakerModel must already reach this index.
        numero_de_modelos_speaker = numero_de_modelos_speaker + 1
        Dim M As Model
        Dim F As Wireframe
        ' s holds the slot number locally, so every write below goes to the same entry.
        Dim s As Integer = numero_de_modelos_speaker
        speakerModel(s) = New Model("SH50 2")
        ' The model stores its own slot number, so code that holds only the Model can still find
        ' its position in speakerModel.
        speakerModel(s).numeroDeListaEnDirect = s
        speakerModel(s).setMaxSpl(139)
        ' The weight is 142 multiplied by Constantes.factorLibrasKg, and that product is what
        ' setPesoKg receives.
        speakerModel(s).setPesoKg(Constantes.factorLibrasKg * 142)
        speakerModel(s).setPowerRating(1000)
        ' Model.CLUSTER_2 together with nombreModeloBaseDeCluster = "SH50" ties this entry to the
        ' SH50 base name.
        speakerModel(s).setTipoCluster(Model.CLUSTER_2)
        speakerModel(s).nombreModeloBaseDeCluster = "SH50"
        ' The embedded resource sh50_2 is wrapped in a StringReader, so the loader reads it
        ' through a TextReader instead of opening a file.
        Dim d As New System.IO.StringReader(My.Resources.sh50_2)
        ' Must run after slot s has been created and filled above. The loader receives only the
        ' reader and the index, and it works on the entry at that index rather than returning a
        ' value.
        lee_txt_y_cargalo_a_modelo_caja_numero(d, s)
        ' Releases the reader once the loader has finished with it.
        d.Close()
        M = speakerModel(s)
        F = speakerModel(s).forma
        ' The face count is 28, which matches the highest cara index written below. Faces are
        ' numbered from 1, and each face sets numero_de_vertices before its vertices, which are
        ' also numbered from 1. Whenever a face's vertex list changes, its count must be changed
        ' to match.
        F.numero_de_caras = 28
        ' Faces 1 and 2 are mirror images across y = 0: each vertex of face 2 is the matching
        ' vertex of face 1 with y negated, so (-0.598, 0.185, -0.05) becomes (-0.598, -0.185,
        ' -0.05). Each is a full-depth strip that narrows to z = ±0.05 at x ≈ -0.598 and widens to
        ' z = ±0.35 at x ≈ -0.341.
        F.cara(1).numero_de_vertices = 4
        F.cara(1).vertice(1).x = -0.598093384095336
        F.cara(1).vertice(1).y = 0.185315389947879
        F.cara(1).vertice(1).z = -0.05
        F.cara(1).vertice(2).x = -0.341148145586228
        F.cara(1).vertice(2).y = 0.636144298079886
        F.cara(1).vertice(2).z = -0.35
        F.cara(1).vertice(3).x = -0.341148145586228
        F.cara(1).vertice(3).y = 0.636144298079886
        F.cara(1).vertice(3).z = 0.35
        F.cara(1).vertice(4).x = -0.598093384095336
        F.cara(1).vertice(4).y = 0.185315389947879
        F.cara(1).vertice(4).z = 0.05
        F.cara(2).numero_de_vertices = 4
        F.cara(2).vertice(1).x = -0.598093384095336
        F.cara(2).vertice(1).y = -0.185315389947879
        F.cara(2).vertice(1).z = -0.05
        F.cara(2).vertice(2).x = -0.341148145586228
        F.cara(2).vertice(2).y = -0.636144298079886
        F.cara(2).vertice(2).z = -0.35
        F.cara(2).vertice(3).x = -0.341148145586228
        F.cara(2).vertice(3).y = -0.636144298079886
        F.cara(2).vertice(3).z = 0.35
        F.cara(2).vertice(4).x = -0.598093384095336
        F.cara(2).vertice(4).y = -0.185315389947879
        F.cara(2).vertice(4).z = 0.05
        ' Faces 3 and 4 are a y-mirrored pair on the positive-z side. Each links a point just off
        ' the y = 0 line at x ≈ -0.045 to the outer corner at y = ±0.636.
        F.cara(3).numero_de_vertices = 4
        F.cara(3).vertice(1).x = -0.0453153623677387
        F.cara(3).vertice(1).y = -0.00172884715423111
        F.cara(3).vertice(1).z = 0.35
        F.cara(3).vertice(2).x = -0.555831557921266
        F.cara(3).vertice(2).y = -0.094684611244214
        F.cara(3).vertice(2).z = 0.05
        F.cara(3).vertice(3).x = -0.598093384095336
        F.cara(3).vertice(3).y = -0.185315389947879
        F.cara(3).vertice(3).z = 0.05
        F.cara(3).vertice(4).x = -0.341148145586228
        F.cara(3).vertice(4).y = -0.636144298079886
        F.cara(3).vertice(4).z = 0.35
        F.cara(4).numero_de_vertices = 4
        F.cara(4).vertice(1).x = -0.0453153623677387
        F.cara(4).vertice(1).y = 0.00172884715423105
        F.cara(4).vertice(1).z = 0.35
        F.cara(4).vertice(2).x = -0.555831557921266
        F.cara(4).vertice(2).y = 0.094684611244214
        F.cara(4).vertice(2).z = 0.05
        F.cara(4).vertice(3).x = -0.598093384095336
        F.cara(4).vertice(3).y = 0.185315389947879
        F.cara(4).vertice(3).z = 0.05
        F.cara(4).vertice(4).x = -0.341148145586228
        F.cara(4).vertice(4).y = 0.636144298079886
        F.cara(4).vertice(4).z = 0.35
        ' Faces 5 and 7 are the matching y-mirrored pair on the negative-z side, using z = -0.05
        ' and -0.35 in place of 0.05 and 0.35.
        F.cara(5).numero_de_vertices = 4
        F.cara(5).vertice(1).x = -0.555831557921266
        F.cara(5).vertice(1).y = 0.094684611244214
        F.cara(5).vertice(1).z = -0.05
        F.cara(5).vertice(2).x = -0.0453153623677387
        F.cara(5).vertice(2).y = 0.00172884715423105
        F.cara(5).vertice(2).z = -0.35
        F.cara(5).vertice(3).x = -0.341148145586228
        F.cara(5).vertice(3).y = 0.636144298079886
        F.cara(5).vertice(3).z = -0.35
        F.cara(5).vertice(4).x = -0.598093384095336
        F.cara(5).vertice(4).y = 0.185315389947879
        F.cara(5).vertice(4).z = -0.05
        ' Face 6 runs the full depth from z = -0.35 to 0.35 using only two distinct (x, y) points,
        ' (-0.045, 0.0017) and (-0.556, 0.095), so it is a flat rectangle. Face 8 repeats it at
        ' negative y.
        F.cara(6).numero_de_vertices = 4
        F.cara(6).vertice(1).x = -0.0453153623677387
        F.cara(6).vertice(1).y = 0.00172884715423105
        F.cara(6).vertice(1).z = -0.35
        F.cara(6).vertice(2).x = -0.555831557921266
        F.cara(6).vertice(2).y = 0.094684611244214
        F.cara(6).vertice(2).z = -0.05
        F.cara(6).vertice(3).x = -0.555831557921266
        F.cara(6).vertice(3).y = 0.094684611244214
        F.cara(6).vertice(3).z = 0.05
        F.cara(6).vertice(4).x = -0.0453153623677387
        F.cara(6).vertice(4).y = 0.00172884715423105
        F.cara(6).vertice(4).z = 0.35
        F.cara(7).numero_de_vertices = 4
        F.cara(7).vertice(1).x = -0.555831557921266
        F.cara(7).vertice(1).y = -0.094684611244214
        F.cara(7).vertice(1).z = -0.05
        F.cara(7).vertice(2).x = -0.0453153623677387
        F.cara(7).vertice(2).y = -0.00172884715423111
        F.cara(7).vertice(2).z = -0.35
        F.cara(7).vertice(3).x = -0.341148145586228
        F.cara(7).vertice(3).y = -0.636144298079886
        F.cara(7).vertice(3).z = -0.35
        F.cara(7).vertice(4).x = -0.598093384095336
        F.cara(7).vertice(4).y = -0.185315389947879
        F.cara(7).vertice(4).z = -0.05
        F.cara(8).numero_de_vertices = 4
        F.cara(8).vertice(1).x = -0.0453153623677387
        F.cara(8).vertice(1).y = -0.00172884715423111
        F.cara(8).vertice(1).z = -0.35
        F.cara(8).vertice(2).x = -0.555831557921266
        F.cara(8).vertice(2).y = -0.094684611244214
        F.cara(8).vertice(2).z = -0.05
        F.cara(8).vertice(3).x = -0.555831557921266
        F.cara(8).vertice(3).y = -0.094684611244214
        F.cara(8).vertice(3).z = 0.05
        F.cara(8).vertice(4).x = -0.0453153623677387
        F.cara(8).vertice(4).y = -0.00172884715423111
        F.cara(8).vertice(4).z = 0.35
        ' Face 9 has six vertices and mixes z = 0.35 with z = -0.35, so it is a full-depth band
        ' lying close to y = 0 and not one of the end caps.
        F.cara(9).numero_de_vertices = 6
        F.cara(9).vertice(1).x = -0.0453153623677387
        F.cara(9).vertice(1).y = 0.00172884715423105
        F.cara(9).vertice(1).z = 0.35
        F.cara(9).vertice(2).x = -0.308452859760699
        ' A value such as -1.19848575508286E-17 is zero to within double rounding, so this point
        ' sits on y = 0.
        F.cara(9).vertice(2).y = -1.19848575508286E-17
        F.cara(9).vertice(2).z = 0.35
        F.cara(9).vertice(3).x = -0.338513724024796
        F.cara(9).vertice(3).y = -0.00019750373911591
        F.cara(9).vertice(3).z = 0.35
        F.cara(9).vertice(4).x = -0.705320056568421
        F.cara(9).vertice(4).y = -0.00260746845510984
        F.cara(9).vertice(4).z = 0.35
        F.cara(9).vertice(5).x = -0.705320056568421
        F.cara(9).vertice(5).y = -0.00260746845510984
        F.cara(9).vertice(5).z = -0.35
        F.cara(9).vertice(6).x = -0.0453153623677387
        F.cara(9).vertice(6).y = 0.00172884715423105
        F.cara(9).vertice(6).z = -0.35
        ' Faces 10 through 14 all lie in the plane z = 0.35 and together tile that end. Face 10
        ' covers the positive-y half with seven vertices and face 14 covers the negative-y half.
        ' Faces 11, 12 and 13 fill the thin sliver near y = 0 between them.
        F.cara(10).numero_de_vertices = 7
        F.cara(10).vertice(1).x = -0.768712795829526
        F.cara(10).vertice(1).y = 0.133338699600388
        F.cara(10).vertice(1).z = 0.35
        F.cara(10).vertice(2).x = -0.707342113745234
        F.cara(10).vertice(2).y = 0.00172884715423104
        F.cara(10).vertice(2).z = 0.35
        F.cara(10).vertice(3).x = -0.705733681705014
        F.cara(10).vertice(3).y = 0.00172044648718935
        F.cara(10).vertice(3).z = 0.35
        F.cara(10).vertice(4).x = -0.705320056568421
        F.cara(10).vertice(4).y = 0.00260746845510987
        F.cara(10).vertice(4).z = 0.35
        F.cara(10).vertice(5).x = -0.308452859760699
        F.cara(10).vertice(5).y = -1.19848575508286E-17
        F.cara(10).vertice(5).z = 0.35
        F.cara(10).vertice(6).x = -0.0453153623677387
        F.cara(10).vertice(6).y = 0.00172884715423105
        F.cara(10).vertice(6).z = 0.35
        F.cara(10).vertice(7).x = -0.341148145586228
        F.cara(10).vertice(7).y = 0.636144298079886
        F.cara(10).vertice(7).z = 0.35
        F.cara(11).numero_de_vertices = 4
        F.cara(11).vertice(1).x = -0.705320056568421
        F.cara(11).vertice(1).y = 0.00260746845510987
        F.cara(11).vertice(1).z = 0.35
        F.cara(11).vertice(2).x = -0.705733681705014
        F.cara(11).vertice(2).y = 0.00172044648718935
        F.cara(11).vertice(2).z = 0.35
        F.cara(11).vertice(3).x = -0.338513724024796
        F.cara(11).vertice(3).y = -0.00019750373911591
        F.cara(11).vertice(3).z = 0.35
        F.cara(11).vertice(4).x = -0.308452859760699
        F.cara(11).vertice(4).y = -1.19848575508286E-17
        F.cara(11).vertice(4).z = 0.35
        ' Face 12 is the only triangle in the list. Faces 10 and 14 are the largest, with seven
        ' vertices each.
        F.cara(12).numero_de_vertices = 3
        F.cara(12).vertice(1).x = -0.338513724024796
        F.cara(12).vertice(1).y = -0.00019750373911591
        F.cara(12).vertice(1).z = 0.35
        F.cara(12).vertice(2).x = -0.0453153623677387
        F.cara(12).vertice(2).y = -0.00172884715423111
        F.cara(12).vertice(2).z = 0.35
        F.cara(12).vertice(3).x = -0.308452859760699
        F.cara(12).vertice(3).y = -1.19848575508286E-17
        F.cara(12).vertice(3).z = 0.35
        F.cara(13).numero_de_vertices = 4
        F.cara(13).vertice(1).x = -0.338513724024796
        F.cara(13).vertice(1).y = -0.00019750373911591
        F.cara(13).vertice(1).z = 0.35
        F.cara(13).vertice(2).x = -0.705733681705014
        F.cara(13).vertice(2).y = 0.00172044648718935
        F.cara(13).vertice(2).z = 0.35
        F.cara(13).vertice(3).x = -0.707342113745234
        F.cara(13).vertice(3).y = 0.00172884715423104
        F.cara(13).vertice(3).z = 0.35
        F.cara(13).vertice(4).x = -0.705320056568421
        F.cara(13).vertice(4).y = -0.00260746845510984
        F.cara(13).vertice(4).z = 0.35
        F.cara(14).numero_de_vertices = 7
        F.cara(14).vertice(1).x = -0.0453153623677387
        F.cara(14).vertice(1).y = -0.00172884715423111
        F.cara(14).vertice(1).z = 0.35
        F.cara(14).vertice(2).x = -0.338513724024796
        F.cara(14).vertice(2).y = -0.00019750373911591
        F.cara(14).vertice(2).z = 0.35
        F.cara(14).vertice(3).x = -0.705320056568421
        F.cara(14).vertice(3).y = -0.00260746845510984
        F.cara(14).vertice(3).z = 0.35
        F.cara(14).vertice(4).x = -0.707342113745234
        F.cara(14).vertice(4).y = 0.00172884715423104
        F.cara(14).vertice(4).z = 0.35
        F.cara(14).vertice(5).x = -0.705733681705014
        F.cara(14).vertice(5).y = 0.00172044648718935
        F.cara(14).vertice(5).z = 0.35
        F.cara(14).vertice(6).x = -0.768712795829526
        F.cara(14).vertice(6).y = -0.133338699600388
        F.cara(14).vertice(6).z = 0.35
        F.cara(14).vertice(7).x = -0.341148145586228
        F.cara(14).vertice(7).y = -0.636144298079886
        F.cara(14).vertice(7).z = 0.35
        ' Faces 15 and 17 both lie in the plane z = -0.35 and cover the main part of that end.
        ' They meet near the point (-0.7065, 0), whose y value of about 1.6E-17 is zero to within
        ' rounding.
        F.cara(15).numero_de_vertices = 5
        F.cara(15).vertice(1).x = -0.705320056568421
        F.cara(15).vertice(1).y = 0.00260746845510987
        F.cara(15).vertice(1).z = -0.35
        F.cara(15).vertice(2).x = -0.706535939077436
        F.cara(15).vertice(2).y = 1.60385593694912E-17
        F.cara(15).vertice(2).z = -0.35
        F.cara(15).vertice(3).x = -0.768712795829526
        F.cara(15).vertice(3).y = -0.133338699600388
        F.cara(15).vertice(3).z = -0.35
        F.cara(15).vertice(4).x = -0.341148145586228
        F.cara(15).vertice(4).y = -0.636144298079886
        F.cara(15).vertice(4).z = -0.35
        F.cara(15).vertice(5).x = -0.0453153623677387
        F.cara(15).vertice(5).y = -0.00172884715423111
        F.cara(15).vertice(5).z = -0.35
        ' Faces 16 and 18 pair points at z = -0.35 with points at z = 0.35, which makes them
        ' full-depth bands around the small notch between x ≈ -0.705 and x ≈ -0.769. Face 16 is on
        ' the negative-y side and face 18 on the positive-y side.
        F.cara(16).numero_de_vertices = 6
        F.cara(16).vertice(1).x = -0.706535939077436
        F.cara(16).vertice(1).y = 1.60385593694912E-17
        F.cara(16).vertice(1).z = -0.35
        F.cara(16).vertice(2).x = -0.705320056568421
        F.cara(16).vertice(2).y = 0.00260746845510987
        F.cara(16).vertice(2).z = -0.35
        F.cara(16).vertice(3).x = -0.705320056568421
        F.cara(16).vertice(3).y = 0.00260746845510987
        F.cara(16).vertice(3).z = 0.35
        F.cara(16).vertice(4).x = -0.705733681705014
        F.cara(16).vertice(4).y = 0.00172044648718935
        F.cara(16).vertice(4).z = 0.35
        F.cara(16).vertice(5).x = -0.768712795829526
        F.cara(16).vertice(5).y = -0.133338699600388
        F.cara(16).vertice(5).z = 0.35
        F.cara(16).vertice(6).x = -0.768712795829526
        F.cara(16).vertice(6).y = -0.133338699600388
        F.cara(16).vertice(6).z = -0.35
        F.cara(17).numero_de_vertices = 5
        F.cara(17).vertice(1).x = -0.706535939077436
        F.cara(17).vertice(1).y = 1.60385593694912E-17
        F.cara(17).vertice(1).z = -0.35
        F.cara(17).vertice(2).x = -0.768712795829526
        F.cara(17).vertice(2).y = 0.133338699600388
        F.cara(17).vertice(2).z = -0.35
        F.cara(17).vertice(3).x = -0.341148145586228
        F.cara(17).vertice(3).y = 0.636144298079886
        F.cara(17).vertice(3).z = -0.35
        F.cara(17).vertice(4).x = -0.0453153623677387
        F.cara(17).vertice(4).y = 0.00172884715423105
        F.cara(17).vertice(4).z = -0.35
        F.cara(17).vertice(5).x = -0.705320056568421
        F.cara(17).vertice(5).y = -0.00260746845510984
        F.cara(17).vertice(5).z = -0.35
        F.cara(18).numero_de_vertices = 6
        F.cara(18).vertice(1).x = -0.768712795829526
        F.cara(18).vertice(1).y = 0.133338699600388
        F.cara(18).vertice(1).z = -0.35
        F.cara(18).vertice(2).x = -0.706535939077436
        F.cara(18).vertice(2).y = 1.60385593694912E-17
        F.cara(18).vertice(2).z = -0.35
        F.cara(18).vertice(3).x = -0.705320056568421
        F.cara(18).vertice(3).y = -0.00260746845510984
        F.cara(18).vertice(3).z = -0.35
        F.cara(18).vertice(4).x = -0.705320056568421
        F.cara(18).vertice(4).y = -0.00260746845510984
        F.cara(18).vertice(4).z = 0.35
        F.cara(18).vertice(5).x = -0.707342113745234
        F.cara(18).vertice(5).y = 0.00172884715423104
        F.cara(18).vertice(5).z = 0.35
        F.cara(18).vertice(6).x = -0.768712795829526
        F.cara(18).vertice(6).y = 0.133338699600388
        F.cara(18).vertice(6).z = 0.35
        ' Faces 19 and 20 are the outer full-depth walls. Each joins the corner at x = -0.341, y =
        ' ±0.636 to the corner at x = -0.769, y = ±0.133; face 19 is at negative y and face 20 at
        ' positive y.
        F.cara(19).numero_de_vertices = 4
        F.cara(19).vertice(1).x = -0.341148145586228
        F.cara(19).vertice(1).y = -0.636144298079886
        F.cara(19).vertice(1).z = 0.35
        F.cara(19).vertice(2).x = -0.768712795829526
        F.cara(19).vertice(2).y = -0.133338699600388
        F.cara(19).vertice(2).z = 0.35
        F.cara(19).vertice(3).x = -0.768712795829526
        F.cara(19).vertice(3).y = -0.133338699600388
        F.cara(19).vertice(3).z = -0.35
        F.cara(19).vertice(4).x = -0.341148145586228
        F.cara(19).vertice(4).y = -0.636144298079886
        F.cara(19).vertice(4).z = -0.35
        F.cara(20).numero_de_vertices = 4
        F.cara(20).vertice(1).x = -0.768712795829526
        F.cara(20).vertice(1).y = 0.133338699600388
        F.cara(20).vertice(1).z = 0.35
        F.cara(20).vertice(2).x = -0.341148145586228
        F.cara(20).vertice(2).y = 0.636144298079886
        F.cara(20).vertice(2).z = 0.35
        F.cara(20).vertice(3).x = -0.341148145586228
        F.cara(20).vertice(3).y = 0.636144298079886
        F.cara(20).vertice(3).z = -0.35
        F.cara(20).vertice(4).x = -0.768712795829526
        F.cara(20).vertice(4).y = 0.133338699600388
        F.cara(20).vertice(4).z = -0.35
        ' Faces 21 to 28 add a thin wing that reaches from the inner points near x = -0.045 out to
        ' points at x ≈ 0 and x ≈ -0.296. The largest |y| in the whole shape, 0.657, occurs here.
        ' Face 21 closes the positive-y part at z = -0.35, face 23 closes it at z = 0.35, and face
        ' 22 joins the two along the outer edge.
        F.cara(21).numero_de_vertices = 4
        F.cara(21).vertice(1).x = -0.341148145586228
        F.cara(21).vertice(1).y = 0.636144298079886
        F.cara(21).vertice(1).z = -0.35
        F.cara(21).vertice(2).x = -0.295832756234396
        F.cara(21).vertice(2).y = 0.657275211166921
        F.cara(21).vertice(2).z = -0.35
        ' An x of 0.0000000269840942923594 is zero to within about 3E-8. It is also the only
        ' non-negative x in the shape, since every other vertex has negative x.
        F.cara(21).vertice(3).x = 0.0000000269840942923594
        F.cara(21).vertice(3).y = 0.0228597602412662
        F.cara(21).vertice(3).z = -0.35
        F.cara(21).vertice(4).x = -0.0453153623677387
        F.cara(21).vertice(4).y = 0.00172884715423105
        F.cara(21).vertice(4).z = -0.35
        F.cara(22).numero_de_vertices = 4
        F.cara(22).vertice(1).x = -0.295832756234396
        F.cara(22).vertice(1).y = 0.657275211166921
        F.cara(22).vertice(1).z = -0.35
        F.cara(22).vertice(2).x = -0.341148145586228
        F.cara(22).vertice(2).y = 0.636144298079886
        F.cara(22).vertice(2).z = -0.35
        F.cara(22).vertice(3).x = -0.341148145586228
        F.cara(22).vertice(3).y = 0.636144298079886
        F.cara(22).vertice(3).z = 0.35
        F.cara(22).vertice(4).x = -0.295832756234396
        F.cara(22).vertice(4).y = 0.657275211166921
        F.cara(22).vertice(4).z = 0.35
        F.cara(23).numero_de_vertices = 4
        F.cara(23).vertice(1).x = -0.295832756234396
        F.cara(23).vertice(1).y = 0.657275211166921
        F.cara(23).vertice(1).z = 0.35
        F.cara(23).vertice(2).x = -0.341148145586228
        F.cara(23).vertice(2).y = 0.636144298079886
        F.cara(23).vertice(2).z = 0.35
        F.cara(23).vertice(3).x = -0.0453153623677387
        F.cara(23).vertice(3).y = 0.00172884715423105
        F.cara(23).vertice(3).z = 0.35
        F.cara(23).vertice(4).x = 0.0000000269840942923594
        F.cara(23).vertice(4).y = 0.0228597602412662
        F.cara(23).vertice(4).z = 0.35
        ' Faces 24 to 27 repeat the wing at negative y. Face 24 is the z = -0.35 end, face 26 is
        ' the z = 0.35 end, face 27 is the full-depth outer edge, and face 25 is the full-depth
        ' inner edge from x ≈ -0.045 to x ≈ 0.
        F.cara(24).numero_de_vertices = 4
        F.cara(24).vertice(1).x = 0.0000000269840942923594
        ' This y is -0.022859760241266, while the positive-y wing uses 0.0228597602412662, so the
        ' mirror symmetry holds only to about 1E-16.
        F.cara(24).vertice(1).y = -0.022859760241266
        F.cara(24).vertice(1).z = -0.35
        F.cara(24).vertice(2).x = -0.0453153623677387
        F.cara(24).vertice(2).y = -0.00172884715423111
        F.cara(24).vertice(2).z = -0.35
        F.cara(24).vertice(3).x = -0.341148145586228
        F.cara(24).vertice(3).y = -0.636144298079886
        F.cara(24).vertice(3).z = -0.35
        F.cara(24).vertice(4).x = -0.295832756234396
        F.cara(24).vertice(4).y = -0.657275211166921
        F.cara(24).vertice(4).z = -0.35
        F.cara(25).numero_de_vertices = 4
        F.cara(25).vertice(1).x = -0.0453153623677387
        F.cara(25).vertice(1).y = -0.00172884715423111
        F.cara(25).vertice(1).z = -0.35
        F.cara(25).vertice(2).x = 0.0000000269840942923594
        F.cara(25).vertice(2).y = -0.022859760241266
        F.cara(25).vertice(2).z = -0.35
        F.cara(25).vertice(3).x = 0.0000000269840942923594
        F.cara(25).vertice(3).y = -0.022859760241266
        F.cara(25).vertice(3).z = 0.35
        F.cara(25).vertice(4).x = -0.0453153623677387
        F.cara(25).vertice(4).y = -0.00172884715423111
        F.cara(25).vertice(4).z = 0.35
        F.cara(26).numero_de_vertices = 4
        F.cara(26).vertice(1).x = -0.341148145586228
        F.cara(26).vertice(1).y = -0.636144298079886
        F.cara(26).vertice(1).z = 0.35
        F.cara(26).vertice(2).x = -0.295832756234396
        F.cara(26).vertice(2).y = -0.657275211166921
        F.cara(26).vertice(2).z = 0.35
        F.cara(26).vertice(3).x = 0.0000000269840942923594
        F.cara(26).vertice(3).y = -0.022859760241266
        F.cara(26).vertice(3).z = 0.35
        F.cara(26).vertice(4).x = -0.0453153623677387
        F.cara(26).vertice(4).y = -0.00172884715423111
        F.cara(26).vertice(4).z = 0.35
        F.cara(27).numero_de_vertices = 4
        F.cara(27).vertice(1).x = -0.295832756234396
        F.cara(27).vertice(1).y = -0.657275211166921
        F.cara(27).vertice(1).z = 0.35
        F.cara(27).vertice(2).x = -0.341148145586228
        F.cara(27).vertice(2).y = -0.636144298079886
        F.cara(27).vertice(2).z = 0.35
        F.cara(27).vertice(3).x = -0.341148145586228
        F.cara(27).vertice(3).y = -0.636144298079886
        F.cara(27).vertice(3).z = -0.35
        F.cara(27).vertice(4).x = -0.295832756234396
        F.cara(27).vertice(4).y = -0.657275211166921
        F.cara(27).vertice(4).z = -0.35
        ' Face 28 closes the positive-y wing across the full depth, along the same edge that face
        ' 25 covers at negative y, from (-0.045, 0.0017) to (≈0, 0.0229). It is the last face and
        ' matches the count of 28 set above, so adding a face means raising numero_de_caras as
        ' well.
        F.cara(28).numero_de_vertices = 4
        F.cara(28).vertice(1).x = 0.0000000269840942923594
        F.cara(28).vertice(1).y = 0.0228597602412662
        F.cara(28).vertice(1).z = 0.35
        F.cara(28).vertice(2).x = -0.0453153623677387
        F.cara(28).vertice(2).y = 0.00172884715423105
        F.cara(28).vertice(2).z = 0.35
        F.cara(28).vertice(3).x = -0.0453153623677387
        F.cara(28).vertice(3).y = 0.00172884715423105
        F.cara(28).vertice(3).z = -0.35
        F.cara(28).vertice(4).x = 0.0000000269840942923594
        F.cara(28).vertice(4).y = 0.0228597602412662
        F.cara(28).vertice(4).z = -0.35
    End Sub
#End Region

End Class
