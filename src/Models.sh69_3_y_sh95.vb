Partial Public Class Models

    ''' <summary>
    ''' Registers SH69 3. It takes the next slot, sets its ratings, loads its text resource, then
    ''' writes a 31-face enclosure made of three sections.
    ''' </summary>
    Private Shared Sub sh69_3()

        ' The counter is incremented before use. A shared Integer starts at 0, so the first model
        ' registered takes slot 1, and slot 0 is never filled by these subs. Calling a sub twice
        ' registers the model twice, under two slots.
        numero_de_modelos_speaker += 1
        Dim indice As Integer = numero_de_modelos_speaker
        ' speakerModel must already be allocated with an upper bound of at least this index,
        ' because it is never resized here. A short array throws IndexOutOfRangeException, and an
        ' unallocated one throws NullReferenceException.
        speakerModel(indice) = New Model("SH69 3")
        ' The With target is evaluated once, so every dotted call in this block acts on the Model
        ' just stored in slot indice.
        With speakerModel(indice)
            ' The model records its own slot number. For the first registration this is 1, and it
            ' matches the model's position in speakerModel for as long as that array keeps its
            ' order.
            .numeroDeListaEnDirect = indice
            ' Ratings are plain literals for each model. SH95 passes 132 here, 400 for power and
            ' 58 for weight, so these two subs are where such figures are changed.
            .setMaxSpl(141.5)
            ' setPesoKg receives 116 multiplied by Constantes.factorLibrasKg. That factor is
            ' shared by every model, so a per-model change belongs in the 116.
            .setPesoKg(Constantes.factorLibrasKg * 116)
            .setPowerRating(1000)
            .setTipoCluster(Model.CLUSTER_3)
            ' Only sh69_3 sets this and a cluster type; SH95 sets neither.
            .nombreModeloBaseDeCluster = "SH69"
            ' The loader receives the slot number, not the model, so speakerModel(indice) has to
            ' be assigned before this call.
            Dim lector As New System.IO.StringReader(My.Resources.sh69_3)
            ' lector starts at the beginning of this model's resource text. The loader consumes it
            ' and writes into slot indice, and Close follows once it has returned.
            lee_txt_y_cargalo_a_modelo_caja_numero(lector, indice)
            lector.Close()
        End With

        ' This block runs after the text load, so any forma values that load sets are replaced
        ' here. Every face lists its vertices clockwise as seen from outside the cabinet, so the
        ' right-hand normal of the first three points inward. Keep that order when adding or
        ' editing faces. A corner shared by several faces is repeated as the same literal in each,
        ' so moving a corner means editing every copy.
        With speakerModel(indice).forma

            ' Only SH69 3 sets vertice_radiante; SH95 leaves it at whatever New Model gives. Here
            ' it sits at y = 0, z = 0, which is 0.23 behind the middle section's front plane.
            .vertice_radiante.y = 0
            ' x is the only nonzero coordinate. It places the point 0.11 in front of the apex
            ' (-0.34, 0, 0) where faces 24-27 meet, on the same y = 0, z = 0 axis.
            .vertice_radiante.x = -0.23
            .vertice_radiante.z = 0

            ' This must equal the highest cara index filled below. Each numero_de_vertices must
            ' equal the vertices given for that face, which is at most 6 here. Nothing here
            ' resizes cara or vertice, so forma must already hold that many.
            .numero_de_caras = 31
            ' Face 1 is the upper section's wall from A (-0.1012, 0.2720) to B (-0.4307, 0.0812).
            ' It is 0.3808 long, the same as the middle section's taper from (-0.1, 0.27) to
            ' (-0.43, 0.08), and it spans the full 0.87 from z = 0.435 to -0.435.
            .cara(1).numero_de_vertices = 4
            ' Face 1 lies about 0.0014 to 0.0024 outside face 3 of the middle section. The two
            ' walls are close but do not share vertices.
            .cara(1).vertice(1).x = -0.430717975445849
            .cara(1).vertice(1).y = 0.0812435565298214
            .cara(1).vertice(1).z = 0.435
            .cara(1).vertice(2).x = -0.101173148726806
            .cara(1).vertice(2).y = 0.272031939778686
            .cara(1).vertice(2).z = 0.435
            .cara(1).vertice(3).x = -0.101173148726806
            .cara(1).vertice(3).y = 0.272031939778686
            .cara(1).vertice(3).z = -0.435
            .cara(1).vertice(4).x = -0.430717975445849
            .cara(1).vertice(4).y = 0.0812435565298214
            .cara(1).vertice(4).z = -0.435
            ' Faces 2 and 11 are the outline of the upper section at z = 0.435 and z = -0.435.
            ' That section is tilted 30 degrees. For example, its front edge runs from (-0.0512,
            ' 0.3586) to (-0.5188, 0.6286), which is 0.27 up over 0.4677 across. That gives a
            ' length of 0.54, matching the middle section's front height from y = -0.27 to 0.27.
            .cara(2).numero_de_vertices = 6
            ' Name the corners of face 2 A to F in order. The edges then run 0.1 (F-A, face 19),
            ' 0.3808 (A-B, face 1), 0.16 (B-C, face 10), 0.3808 (C-D, face 13), 0.1 (D-E, face 14)
            ' and 0.54 (E-F, closed by faces 28-31), the same six lengths as the middle outline.
            .cara(2).vertice(1).x = -0.101173148726806
            .cara(2).vertice(1).y = 0.272031939778686
            .cara(2).vertice(1).z = 0.435
            .cara(2).vertice(2).x = -0.430717975445849
            .cara(2).vertice(2).y = 0.0812435565298214
            .cara(2).vertice(2).z = 0.435
            .cara(2).vertice(3).x = -0.569282040051359
            .cara(2).vertice(3).y = 0.161243556529821
            .cara(2).vertice(3).z = 0.435
            .cara(2).vertice(4).x = -0.568826866770403
            .cara(2).vertice(4).y = 0.542031939778686
            .cara(2).vertice(4).z = 0.435
            .cara(2).vertice(5).x = -0.518826866770403
            .cara(2).vertice(5).y = 0.62863448015713
            .cara(2).vertice(5).z = 0.435
            ' The upper outline is the middle outline turned 60 degrees counterclockwise about z,
            ' then shifted by about (-0.285, 0.4936). For example, the middle corner (0, -0.27)
            ' turns to (0.2338, -0.135), and the shift carries it to F (-0.0512, 0.3586).
            .cara(2).vertice(6).x = -0.0511731487268057
            .cara(2).vertice(6).y = 0.35863448015713
            .cara(2).vertice(6).z = 0.435
            ' Face 3 is the middle section's upper taper. It runs 0.33 back and 0.19 down from
            ' (-0.1, 0.27) to (-0.43, 0.08), rising at about 29.93 degrees, with a length of
            ' 0.3808.
            .cara(3).numero_de_vertices = 4
            ' Faces 3, 4, 7, 8, 17, 18 and 24-27 form the middle section. It narrows from y =
            ' ±0.27 at the front to ±0.08 at x = -0.43. Its x values carry a shift of
            ' -3.57627866209853E-09, so -0.1 appears as -0.100000003576279 and -0.43 as
            ' -0.430000003576279.
            .cara(3).vertice(1).x = -0.100000003576279
            .cara(3).vertice(1).y = 0.27
            .cara(3).vertice(1).z = 0.435
            .cara(3).vertice(2).x = -0.430000003576279
            .cara(3).vertice(2).y = 0.08
            .cara(3).vertice(2).z = 0.435
            .cara(3).vertice(3).x = -0.430000003576279
            .cara(3).vertice(3).y = 0.08
            .cara(3).vertice(3).z = -0.435
            .cara(3).vertice(4).x = -0.100000003576279
            .cara(3).vertice(4).y = 0.27
            .cara(3).vertice(4).z = -0.435
            ' Face 4 is the middle outline at z = 0.435. Its edges run 0.3808, 0.1, 0.54 (the
            ' front), 0.1 and 0.3808, and the 0.16 back edge closes from vertex 6 to vertex 1.
            .cara(4).numero_de_vertices = 6
            .cara(4).vertice(1).x = -0.430000003576279
            .cara(4).vertice(1).y = 0.08
            .cara(4).vertice(1).z = 0.435
            .cara(4).vertice(2).x = -0.100000003576279
            .cara(4).vertice(2).y = 0.27
            .cara(4).vertice(2).z = 0.435
            ' x = -3.57627866209853E-09 is the middle section's front plane. Faces 8, 17, 18 and
            ' 24-27 repeat it exactly.
            .cara(4).vertice(3).x = -3.57627866209853E-09
            .cara(4).vertice(3).y = 0.27
            .cara(4).vertice(3).z = 0.435
            .cara(4).vertice(4).x = -3.57627866209853E-09
            .cara(4).vertice(4).y = -0.27
            .cara(4).vertice(4).z = 0.435
            .cara(4).vertice(5).x = -0.100000003576279
            .cara(4).vertice(5).y = -0.27
            .cara(4).vertice(5).z = 0.435
            .cara(4).vertice(6).x = -0.430000003576279
            .cara(4).vertice(6).y = -0.08
            .cara(4).vertice(6).z = 0.435
            ' Face 5 is the lower section's 0.16 wall from (-0.4307, -0.0812) to (-0.5693,
            ' -0.1612), the y-mirror of face 10.
            .cara(5).numero_de_vertices = 4
            .cara(5).vertice(1).x = -0.430717975445849
            .cara(5).vertice(1).y = -0.0812435565298214
            .cara(5).vertice(1).z = 0.435
            .cara(5).vertice(2).x = -0.569282040051359
            .cara(5).vertice(2).y = -0.161243556529821
            .cara(5).vertice(2).z = 0.435
            .cara(5).vertice(3).x = -0.569282040051359
            .cara(5).vertice(3).y = -0.161243556529821
            .cara(5).vertice(3).z = -0.435
            .cara(5).vertice(4).x = -0.430717975445849
            .cara(5).vertice(4).y = -0.0812435565298214
            .cara(5).vertice(4).z = -0.435
            .cara(6).numero_de_vertices = 6
            ' Faces 5, 6, 9, 12, 15, 16 and 20-23 form the lower section, which is the upper
            ' section with y negated. A change to one section needs the mirrored change in the
            ' other.
            .cara(6).vertice(1).x = -0.569282040051359
            .cara(6).vertice(1).y = -0.161243556529821
            .cara(6).vertice(1).z = 0.435
            .cara(6).vertice(2).x = -0.430717975445849
            .cara(6).vertice(2).y = -0.0812435565298214
            .cara(6).vertice(2).z = 0.435
            .cara(6).vertice(3).x = -0.101173148726806
            .cara(6).vertice(3).y = -0.272031939778686
            .cara(6).vertice(3).z = 0.435
            .cara(6).vertice(4).x = -0.0511731487268057
            .cara(6).vertice(4).y = -0.35863448015713
            .cara(6).vertice(4).z = 0.435
            ' Several lower-section x literals end in 402 where their upper mirrors end in 403. A
            ' text search for an upper value will miss its mirror, so match these corners by value
            ' when editing.
            .cara(6).vertice(5).x = -0.518826866770402
            .cara(6).vertice(5).y = -0.62863448015713
            .cara(6).vertice(5).z = 0.435
            .cara(6).vertice(6).x = -0.568826866770402
            .cara(6).vertice(6).y = -0.542031939778686
            .cara(6).vertice(6).z = 0.435
            ' Face 7 is the middle section's back wall at x = -0.43. It is 0.16 high, from y =
            ' -0.08 to 0.08, and 0.87 deep. Upper corner B sits about 0.0014 from its top edge.
            .cara(7).numero_de_vertices = 4
            .cara(7).vertice(1).x = -0.430000003576279
            .cara(7).vertice(1).y = -0.08
            .cara(7).vertice(1).z = -0.435
            .cara(7).vertice(2).x = -0.430000003576279
            .cara(7).vertice(2).y = 0.08
            .cara(7).vertice(2).z = -0.435
            .cara(7).vertice(3).x = -0.430000003576279
            .cara(7).vertice(3).y = 0.08
            .cara(7).vertice(3).z = 0.435
            .cara(7).vertice(4).x = -0.430000003576279
            .cara(7).vertice(4).y = -0.08
            .cara(7).vertice(4).z = 0.435
            ' Face 8 repeats face 4's corners at z = -0.435 in the opposite direction around the
            ' outline. This keeps the clockwise-from-outside order for a face seen from the other
            ' side.
            .cara(8).numero_de_vertices = 6
            .cara(8).vertice(1).x = -0.430000003576279
            .cara(8).vertice(1).y = 0.08
            .cara(8).vertice(1).z = -0.435
            .cara(8).vertice(2).x = -0.430000003576279
            .cara(8).vertice(2).y = -0.08
            .cara(8).vertice(2).z = -0.435
            .cara(8).vertice(3).x = -0.100000003576279
            .cara(8).vertice(3).y = -0.27
            .cara(8).vertice(3).z = -0.435
            .cara(8).vertice(4).x = -3.57627866209853E-09
            .cara(8).vertice(4).y = -0.27
            .cara(8).vertice(4).z = -0.435
            .cara(8).vertice(5).x = -3.57627866209853E-09
            .cara(8).vertice(5).y = 0.27
            .cara(8).vertice(5).z = -0.435
            .cara(8).vertice(6).x = -0.100000003576279
            .cara(8).vertice(6).y = 0.27
            .cara(8).vertice(6).z = -0.435
            ' Face 9 takes face 11's corners with y negated and in reverse order. A reflection in
            ' y flips the winding, and the reversal restores it.
            .cara(9).numero_de_vertices = 6
            .cara(9).vertice(1).x = -0.430717975445849
            .cara(9).vertice(1).y = -0.0812435565298214
            .cara(9).vertice(1).z = -0.435
            .cara(9).vertice(2).x = -0.569282040051359
            .cara(9).vertice(2).y = -0.161243556529821
            .cara(9).vertice(2).z = -0.435
            .cara(9).vertice(3).x = -0.568826866770402
            .cara(9).vertice(3).y = -0.542031939778686
            .cara(9).vertice(3).z = -0.435
            .cara(9).vertice(4).x = -0.518826866770402
            .cara(9).vertice(4).y = -0.62863448015713
            .cara(9).vertice(4).z = -0.435
            .cara(9).vertice(5).x = -0.0511731487268057
            .cara(9).vertice(5).y = -0.35863448015713
            .cara(9).vertice(5).z = -0.435
            .cara(9).vertice(6).x = -0.101173148726806
            .cara(9).vertice(6).y = -0.272031939778686
            .cara(9).vertice(6).z = -0.435
            ' Face 10 is the upper section's 0.16 wall B-C, the rotated counterpart of the middle
            ' back wall, face 7. C lies 0.1386 further back and 0.08 higher than B.
            .cara(10).numero_de_vertices = 4
            .cara(10).vertice(1).x = -0.430717975445849
            .cara(10).vertice(1).y = 0.0812435565298214
            .cara(10).vertice(1).z = -0.435
            .cara(10).vertice(2).x = -0.569282040051359
            .cara(10).vertice(2).y = 0.161243556529821
            .cara(10).vertice(2).z = -0.435
            .cara(10).vertice(3).x = -0.569282040051359
            .cara(10).vertice(3).y = 0.161243556529821
            .cara(10).vertice(3).z = 0.435
            .cara(10).vertice(4).x = -0.430717975445849
            .cara(10).vertice(4).y = 0.0812435565298214
            .cara(10).vertice(4).z = 0.435
            ' Face 11 holds the same six corners as face 2, at z = -0.435, starting from C and
            ' running the other way round.
            .cara(11).numero_de_vertices = 6
            .cara(11).vertice(1).x = -0.569282040051359
            .cara(11).vertice(1).y = 0.161243556529821
            .cara(11).vertice(1).z = -0.435
            .cara(11).vertice(2).x = -0.430717975445849
            .cara(11).vertice(2).y = 0.0812435565298214
            .cara(11).vertice(2).z = -0.435
            .cara(11).vertice(3).x = -0.101173148726806
            .cara(11).vertice(3).y = 0.272031939778686
            .cara(11).vertice(3).z = -0.435
            .cara(11).vertice(4).x = -0.0511731487268057
            .cara(11).vertice(4).y = 0.35863448015713
            .cara(11).vertice(4).z = -0.435
            .cara(11).vertice(5).x = -0.518826866770403
            .cara(11).vertice(5).y = 0.62863448015713
            .cara(11).vertice(5).z = -0.435
            .cara(11).vertice(6).x = -0.568826866770403
            .cara(11).vertice(6).y = 0.542031939778686
            .cara(11).vertice(6).z = -0.435
            ' Face 12 is the lower mirror of face 13 and is likewise vertical to within a fraction
            ' of a degree.
            .cara(12).numero_de_vertices = 4
            .cara(12).vertice(1).x = -0.569282040051359
            .cara(12).vertice(1).y = -0.161243556529821
            .cara(12).vertice(1).z = 0.435
            .cara(12).vertice(2).x = -0.568826866770402
            .cara(12).vertice(2).y = -0.542031939778686
            .cara(12).vertice(2).z = 0.435
            .cara(12).vertice(3).x = -0.568826866770402
            .cara(12).vertice(3).y = -0.542031939778686
            .cara(12).vertice(3).z = -0.435
            .cara(12).vertice(4).x = -0.569282040051359
            .cara(12).vertice(4).y = -0.161243556529821
            .cara(12).vertice(4).z = -0.435
            ' Face 13 is the rotated copy of face 3. C and D differ by only 0.000455 in x over
            ' 0.3808 in y, so the 29.93-degree rise plus the 60-degree turn leaves it about 0.07
            ' degrees off vertical.
            .cara(13).numero_de_vertices = 4
            .cara(13).vertice(1).x = -0.568826866770403
            .cara(13).vertice(1).y = 0.542031939778686
            .cara(13).vertice(1).z = 0.435
            .cara(13).vertice(2).x = -0.569282040051359
            .cara(13).vertice(2).y = 0.161243556529821
            .cara(13).vertice(2).z = 0.435
            .cara(13).vertice(3).x = -0.569282040051359
            .cara(13).vertice(3).y = 0.161243556529821
            .cara(13).vertice(3).z = -0.435
            .cara(13).vertice(4).x = -0.568826866770403
            .cara(13).vertice(4).y = 0.542031939778686
            .cara(13).vertice(4).z = -0.435
            ' Face 14 is the upper section's 0.1 wall D-E, 0.05 across and 0.0866 up. It is the
            ' rotated counterpart of the middle top wall, face 18.
            .cara(14).numero_de_vertices = 4
            .cara(14).vertice(1).x = -0.518826866770403
            .cara(14).vertice(1).y = 0.62863448015713
            .cara(14).vertice(1).z = 0.435
            .cara(14).vertice(2).x = -0.568826866770403
            .cara(14).vertice(2).y = 0.542031939778686
            .cara(14).vertice(2).z = 0.435
            .cara(14).vertice(3).x = -0.568826866770403
            .cara(14).vertice(3).y = 0.542031939778686
            .cara(14).vertice(3).z = -0.435
            .cara(14).vertice(4).x = -0.518826866770403
            .cara(14).vertice(4).y = 0.62863448015713
            .cara(14).vertice(4).z = -0.435
            ' Face 15 is the lower mirror of face 14, the 0.1 wall between the lower back corner
            ' and the front edge.
            .cara(15).numero_de_vertices = 4
            .cara(15).vertice(1).x = -0.568826866770402
            .cara(15).vertice(1).y = -0.542031939778686
            .cara(15).vertice(1).z = 0.435
            .cara(15).vertice(2).x = -0.518826866770402
            .cara(15).vertice(2).y = -0.62863448015713
            .cara(15).vertice(2).z = 0.435
            .cara(15).vertice(3).x = -0.518826866770402
            .cara(15).vertice(3).y = -0.62863448015713
            .cara(15).vertice(3).z = -0.435
            .cara(15).vertice(4).x = -0.568826866770402
            .cara(15).vertice(4).y = -0.542031939778686
            .cara(15).vertice(4).z = -0.435
            ' Face 16 is the lower mirror of face 19. It is 0.1 long, from (-0.1012, -0.2720) to
            ' (-0.0512, -0.3586).
            .cara(16).numero_de_vertices = 4
            .cara(16).vertice(1).x = -0.101173148726806
            .cara(16).vertice(1).y = -0.272031939778686
            .cara(16).vertice(1).z = -0.435
            .cara(16).vertice(2).x = -0.0511731487268057
            .cara(16).vertice(2).y = -0.35863448015713
            .cara(16).vertice(2).z = -0.435
            .cara(16).vertice(3).x = -0.0511731487268057
            .cara(16).vertice(3).y = -0.35863448015713
            .cara(16).vertice(3).z = 0.435
            .cara(16).vertice(4).x = -0.101173148726806
            .cara(16).vertice(4).y = -0.272031939778686
            .cara(16).vertice(4).z = 0.435
            ' Face 17 is the middle section's 0.1 bottom wall at y = -0.27. It runs from the front
            ' plane back to x = -0.1, where the taper begins.
            .cara(17).numero_de_vertices = 4
            .cara(17).vertice(1).x = -3.57627866209853E-09
            .cara(17).vertice(1).y = -0.27
            .cara(17).vertice(1).z = -0.435
            .cara(17).vertice(2).x = -0.100000003576279
            .cara(17).vertice(2).y = -0.27
            .cara(17).vertice(2).z = -0.435
            .cara(17).vertice(3).x = -0.100000003576279
            .cara(17).vertice(3).y = -0.27
            .cara(17).vertice(3).z = 0.435
            .cara(17).vertice(4).x = -3.57627866209853E-09
            .cara(17).vertice(4).y = -0.27
            .cara(17).vertice(4).z = 0.435
            ' Face 18 is the matching 0.1 top wall at y = 0.27, face 17 mirrored in y with its
            ' corners in reverse order.
            .cara(18).numero_de_vertices = 4
            .cara(18).vertice(1).x = -0.100000003576279
            .cara(18).vertice(1).y = 0.27
            .cara(18).vertice(1).z = -0.435
            .cara(18).vertice(2).x = -3.57627866209853E-09
            .cara(18).vertice(2).y = 0.27
            .cara(18).vertice(2).z = -0.435
            .cara(18).vertice(3).x = -3.57627866209853E-09
            .cara(18).vertice(3).y = 0.27
            .cara(18).vertice(3).z = 0.435
            .cara(18).vertice(4).x = -0.100000003576279
            .cara(18).vertice(4).y = 0.27
            .cara(18).vertice(4).z = 0.435
            ' Face 19 is the upper section's 0.1 wall F-A, the rotated counterpart of face 17.
            .cara(19).numero_de_vertices = 4
            .cara(19).vertice(1).x = -0.0511731487268057
            .cara(19).vertice(1).y = 0.35863448015713
            .cara(19).vertice(1).z = -0.435
            .cara(19).vertice(2).x = -0.101173148726806
            .cara(19).vertice(2).y = 0.272031939778686
            .cara(19).vertice(2).z = -0.435
            .cara(19).vertice(3).x = -0.101173148726806
            .cara(19).vertice(3).y = 0.272031939778686
            .cara(19).vertice(3).z = 0.435
            .cara(19).vertice(4).x = -0.0511731487268057
            .cara(19).vertice(4).y = 0.35863448015713
            .cara(19).vertice(4).z = 0.435
            ' Faces 20-23 close the lower section's front edge with four triangles meeting at
            ' (-0.455, -0.199, 0). They mirror faces 28-31.
            .cara(20).numero_de_vertices = 3
            .cara(20).vertice(1).x = -0.518826866770402
            .cara(20).vertice(1).y = -0.62863448015713
            .cara(20).vertice(1).z = 0.435
            ' The apex is 0.34 from the lower front edge's midpoint (-0.285, -0.4936). The offset
            ' (-0.17, 0.2944) has length 0.34, the same depth as the middle section's apex behind
            ' its front plane.
            .cara(20).vertice(2).x = -0.455000007748604
            .cara(20).vertice(2).y = -0.199185842870421
            .cara(20).vertice(2).z = 0
            .cara(20).vertice(3).x = -0.518826866770402
            .cara(20).vertice(3).y = -0.62863448015713
            .cara(20).vertice(3).z = -0.435
            ' Faces 20 and 22 each take one 0.87 edge running in z, at the two ends of the front
            ' edge. Faces 21 and 23 take the 0.54 edges lying in z = 0.435 and z = -0.435.
            .cara(21).numero_de_vertices = 3
            .cara(21).vertice(1).x = -0.455000007748604
            .cara(21).vertice(1).y = -0.199185842870421
            .cara(21).vertice(1).z = 0
            .cara(21).vertice(2).x = -0.518826866770402
            .cara(21).vertice(2).y = -0.62863448015713
            .cara(21).vertice(2).z = 0.435
            .cara(21).vertice(3).x = -0.0511731487268057
            .cara(21).vertice(3).y = -0.35863448015713
            .cara(21).vertice(3).z = 0.435
            .cara(22).numero_de_vertices = 3
            .cara(22).vertice(1).x = -0.0511731487268057
            .cara(22).vertice(1).y = -0.35863448015713
            .cara(22).vertice(1).z = -0.435
            .cara(22).vertice(2).x = -0.455000007748604
            .cara(22).vertice(2).y = -0.199185842870421
            .cara(22).vertice(2).z = 0
            .cara(22).vertice(3).x = -0.0511731487268057
            .cara(22).vertice(3).y = -0.35863448015713
            .cara(22).vertice(3).z = 0.435
            .cara(23).numero_de_vertices = 3
            .cara(23).vertice(1).x = -0.455000007748604
            .cara(23).vertice(1).y = -0.199185842870421
            .cara(23).vertice(1).z = 0
            .cara(23).vertice(2).x = -0.0511731487268057
            .cara(23).vertice(2).y = -0.35863448015713
            .cara(23).vertice(2).z = -0.435
            .cara(23).vertice(3).x = -0.518826866770402
            .cara(23).vertice(3).y = -0.62863448015713
            .cara(23).vertice(3).z = -0.435
            ' Each triangle takes one edge of the 0.54 by 0.87 front opening: face 24 the top edge
            ' at y = 0.27, 25 the edge in z = 0.435, 26 the bottom edge and 27 the edge in z =
            ' -0.435. The apex is 0.09 in front of the back wall at x = -0.43.
            .cara(24).numero_de_vertices = 3
            ' Faces 24-27 close the middle section's front with four triangles meeting at (-0.34,
            ' 0, 0) rather than with one rectangle. Moving a front corner means moving it in these
            ' triangles too.
            .cara(24).vertice(1).x = -0.340000003576279
            .cara(24).vertice(1).y = 0
            .cara(24).vertice(1).z = 0
            .cara(24).vertice(2).x = -3.57627866209853E-09
            .cara(24).vertice(2).y = 0.27
            .cara(24).vertice(2).z = 0.435
            .cara(24).vertice(3).x = -3.57627866209853E-09
            .cara(24).vertice(3).y = 0.27
            .cara(24).vertice(3).z = -0.435
            .cara(25).numero_de_vertices = 3
            .cara(25).vertice(1).x = -3.57627866209853E-09
            .cara(25).vertice(1).y = 0.27
            .cara(25).vertice(1).z = 0.435
            .cara(25).vertice(2).x = -0.340000003576279
            .cara(25).vertice(2).y = 0
            .cara(25).vertice(2).z = 0
            .cara(25).vertice(3).x = -3.57627866209853E-09
            .cara(25).vertice(3).y = -0.27
            .cara(25).vertice(3).z = 0.435
            .cara(26).numero_de_vertices = 3
            .cara(26).vertice(1).x = -0.340000003576279
            .cara(26).vertice(1).y = 0
            .cara(26).vertice(1).z = 0
            .cara(26).vertice(2).x = -3.57627866209853E-09
            .cara(26).vertice(2).y = -0.27
            .cara(26).vertice(2).z = -0.435
            .cara(26).vertice(3).x = -3.57627866209853E-09
            .cara(26).vertice(3).y = -0.27
            .cara(26).vertice(3).z = 0.435
            .cara(27).numero_de_vertices = 3
            .cara(27).vertice(1).x = -3.57627866209853E-09
            .cara(27).vertice(1).y = -0.27
            .cara(27).vertice(1).z = -0.435
            .cara(27).vertice(2).x = -0.340000003576279
            .cara(27).vertice(2).y = 0
            .cara(27).vertice(2).z = 0
            .cara(27).vertice(3).x = -3.57627866209853E-09
            .cara(27).vertice(3).y = 0.27
            .cara(27).vertice(3).z = -0.435
            ' This apex is the middle apex (-0.34, 0) carried by the same 60-degree turn and shift
            ' as the upper outline. (-0.17, -0.2944) plus (-0.285, 0.4936) gives (-0.455, 0.1992).
            .cara(28).numero_de_vertices = 3
            ' The upper section has no quad along its front edge from (-0.519, 0.629) to (-0.051,
            ' 0.359). Faces 28-31 close it with triangles meeting at (-0.455, 0.199, 0) inside the
            ' box.
            .cara(28).vertice(1).x = -0.455000007748604
            .cara(28).vertice(1).y = 0.199185842870421
            .cara(28).vertice(1).z = 0
            .cara(28).vertice(2).x = -0.0511731487268057
            .cara(28).vertice(2).y = 0.35863448015713
            .cara(28).vertice(2).z = -0.435
            .cara(28).vertice(3).x = -0.0511731487268057
            .cara(28).vertice(3).y = 0.35863448015713
            .cara(28).vertice(3).z = 0.435
            ' Faces 28 and 30 take the 0.87 edges through F and E. Faces 29 and 31 take the 0.54
            ' edges lying in z = -0.435 and z = 0.435.
            .cara(29).numero_de_vertices = 3
            .cara(29).vertice(1).x = -0.0511731487268057
            .cara(29).vertice(1).y = 0.35863448015713
            .cara(29).vertice(1).z = -0.435
            .cara(29).vertice(2).x = -0.455000007748604
            .cara(29).vertice(2).y = 0.199185842870421
            .cara(29).vertice(2).z = 0
            .cara(29).vertice(3).x = -0.518826866770403
            .cara(29).vertice(3).y = 0.62863448015713
            .cara(29).vertice(3).z = -0.435
            .cara(30).numero_de_vertices = 3
            .cara(30).vertice(1).x = -0.455000007748604
            .cara(30).vertice(1).y = 0.199185842870421
            .cara(30).vertice(1).z = 0
            .cara(30).vertice(2).x = -0.518826866770403
            .cara(30).vertice(2).y = 0.62863448015713
            .cara(30).vertice(2).z = 0.435
            .cara(30).vertice(3).x = -0.518826866770403
            .cara(30).vertice(3).y = 0.62863448015713
            .cara(30).vertice(3).z = -0.435
            .cara(31).numero_de_vertices = 3
            .cara(31).vertice(1).x = -0.518826866770403
            .cara(31).vertice(1).y = 0.62863448015713
            .cara(31).vertice(1).z = 0.435
            .cara(31).vertice(2).x = -0.455000007748604
            .cara(31).vertice(2).y = 0.199185842870421
            .cara(31).vertice(2).z = 0
            .cara(31).vertice(3).x = -0.0511731487268057
            .cara(31).vertice(3).y = 0.35863448015713
            .cara(31).vertice(3).z = 0.435
        End With

    End Sub

    ''' <summary>
    ''' Registers SH95 with the same steps as sh69_3, except that cluster type, base cluster name
    ''' and vertice_radiante are not set.
    ''' </summary>
    Private Shared Sub sh95()

        ' This claims the next slot just as sh69_3 does, so the order in which the two subs are
        ' called decides which slot each model gets.
        numero_de_modelos_speaker += 1
        Dim indice As Integer = numero_de_modelos_speaker
        speakerModel(indice) = New Model("SH95")

        With speakerModel(indice)
            .numeroDeListaEnDirect = indice
            .setMaxSpl(132)
            ' The weight argument is 58 times the shared factor, exactly half of the 116 times
            ' that factor passed for SH69 3.
            .setPesoKg(Constantes.factorLibrasKg * 58)
            .setPowerRating(400)
            ' SH95 reads its own resource, and the faces below are written only after the loader
            ' has filled this slot.
            Dim lector As New System.IO.StringReader(My.Resources.sh95)
            lee_txt_y_cargalo_a_modelo_caja_numero(lector, indice)
            lector.Close()
        End With


        ' indice does not change between the two With blocks, so this one edits the forma of the
        ' model that the first block rated and loaded.
        With speakerModel(indice).forma

            ' SH95 is a prism along y from -0.3048 to 0.3048. Faces 2 and 5 are its end pentagons,
            ' and the other five faces span between them. The chamfer (face 6) runs from x =
            ' -0.127, z = 0.18415 down to x = -0.381, z = 0.040132, a drop of 0.144018 over 0.254.
            ' Vertices follow the same clockwise-from-outside order as SH69 3.
            .numero_de_caras = 7
            ' Seven faces of at most five vertices each need room for cara(7) and vertice(5). Face
            ' 1 is the floor at z = -0.18415, 0.381 from back to front and 0.6096 across in y.
            .cara(1).numero_de_vertices = 4
            .cara(1).vertice(1).x = -0.381000012159348
            .cara(1).vertice(1).y = -0.304800003767014
            .cara(1).vertice(1).z = -0.184149995446205
            .cara(1).vertice(2).x = 0
            .cara(1).vertice(2).y = -0.304800003767014
            .cara(1).vertice(2).z = -0.184149995446205
            .cara(1).vertice(3).x = 0
            .cara(1).vertice(3).y = 0.304800003767014
            .cara(1).vertice(3).z = -0.184149995446205
            .cara(1).vertice(4).x = -0.381000012159348
            .cara(1).vertice(4).y = 0.304800003767014
            .cara(1).vertice(4).z = -0.184149995446205
            ' Face 2's corners run along the floor, up the back wall from z = -0.18415 to 0.040132
            ' (a height of 0.224282), along the chamfer, then over 0.127 of flat top to the front.
            .cara(2).numero_de_vertices = 5
            .cara(2).vertice(1).x = 0
            .cara(2).vertice(1).y = -0.304800003767014
            .cara(2).vertice(1).z = -0.184149995446205
            .cara(2).vertice(2).x = -0.381000012159348
            .cara(2).vertice(2).y = -0.304800003767014
            .cara(2).vertice(2).z = -0.184149995446205
            .cara(2).vertice(3).x = -0.381000012159348
            .cara(2).vertice(3).y = -0.304800003767014
            .cara(2).vertice(3).z = 0.040132001042366
            .cara(2).vertice(4).x = -0.127000004053116
            .cara(2).vertice(4).y = -0.304800003767014
            .cara(2).vertice(4).z = 0.184149995446205
            .cara(2).vertice(5).x = 0
            .cara(2).vertice(5).y = -0.304800003767014
            .cara(2).vertice(5).z = 0.184149995446205
            ' Face 3 is the whole front at x = 0, 0.6096 wide in y and 0.3683 high in z.
            .cara(3).numero_de_vertices = 4
            .cara(3).vertice(1).x = 0
            .cara(3).vertice(1).y = -0.304800003767014
            .cara(3).vertice(1).z = 0.184149995446205
            .cara(3).vertice(2).x = 0
            .cara(3).vertice(2).y = 0.304800003767014
            .cara(3).vertice(2).z = 0.184149995446205
            .cara(3).vertice(3).x = 0
            .cara(3).vertice(3).y = 0.304800003767014
            .cara(3).vertice(3).z = -0.184149995446205
            .cara(3).vertice(4).x = 0
            .cara(3).vertice(4).y = -0.304800003767014
            .cara(3).vertice(4).z = -0.184149995446205
            ' Face 4 is the flat top at z = 0.18415, only 0.127 deep from the front. The chamfer,
            ' face 6, covers the remaining 0.254 back to x = -0.381.
            .cara(4).numero_de_vertices = 4
            .cara(4).vertice(1).x = 0
            .cara(4).vertice(1).y = 0.304800003767014
            .cara(4).vertice(1).z = 0.184149995446205
            .cara(4).vertice(2).x = 0
            .cara(4).vertice(2).y = -0.304800003767014
            .cara(4).vertice(2).z = 0.184149995446205
            .cara(4).vertice(3).x = -0.127000004053116
            .cara(4).vertice(3).y = -0.304800003767014
            .cara(4).vertice(3).z = 0.184149995446205
            .cara(4).vertice(4).x = -0.127000004053116
            .cara(4).vertice(4).y = 0.304800003767014
            .cara(4).vertice(4).z = 0.184149995446205
            ' Face 5 takes face 2's corners at y = 0.3048 in reverse order, because this end is
            ' seen from the opposite side.
            .cara(5).numero_de_vertices = 5
            .cara(5).vertice(1).x = -0.127000004053116
            .cara(5).vertice(1).y = 0.304800003767014
            .cara(5).vertice(1).z = 0.184149995446205
            .cara(5).vertice(2).x = -0.381000012159348
            .cara(5).vertice(2).y = 0.304800003767014
            .cara(5).vertice(2).z = 0.040132001042366
            .cara(5).vertice(3).x = -0.381000012159348
            .cara(5).vertice(3).y = 0.304800003767014
            .cara(5).vertice(3).z = -0.184149995446205
            .cara(5).vertice(4).x = 0
            .cara(5).vertice(4).y = 0.304800003767014
            .cara(5).vertice(4).z = -0.184149995446205
            .cara(5).vertice(5).x = 0
            .cara(5).vertice(5).y = 0.304800003767014
            .cara(5).vertice(5).z = 0.184149995446205
            ' The chamfer falls 0.144018 over 0.254, a slope of about 0.567 and a length of about
            ' 0.292 along each of its 0.6096 edges.
            .cara(6).numero_de_vertices = 4
            .cara(6).vertice(1).x = -0.381000012159348
            .cara(6).vertice(1).y = 0.304800003767014
            .cara(6).vertice(1).z = 0.040132001042366
            .cara(6).vertice(2).x = -0.127000004053116
            .cara(6).vertice(2).y = 0.304800003767014
            .cara(6).vertice(2).z = 0.184149995446205
            .cara(6).vertice(3).x = -0.127000004053116
            .cara(6).vertice(3).y = -0.304800003767014
            .cara(6).vertice(3).z = 0.184149995446205
            .cara(6).vertice(4).x = -0.381000012159348
            .cara(6).vertice(4).y = -0.304800003767014
            .cara(6).vertice(4).z = 0.040132001042366
            ' Face 7 is the back wall at x = -0.381, 0.224282 high. It ends at z = 0.040132, where
            ' it shares both upper corners with the chamfer, face 6.
            .cara(7).numero_de_vertices = 4
            .cara(7).vertice(1).x = -0.381000012159348
            .cara(7).vertice(1).y = 0.304800003767014
            .cara(7).vertice(1).z = 0.040132001042366
            .cara(7).vertice(2).x = -0.381000012159348
            .cara(7).vertice(2).y = -0.304800003767014
            .cara(7).vertice(2).z = 0.040132001042366
            .cara(7).vertice(3).x = -0.381000012159348
            .cara(7).vertice(3).y = -0.304800003767014
            .cara(7).vertice(3).z = -0.184149995446205
            .cara(7).vertice(4).x = -0.381000012159348
            .cara(7).vertice(4).y = 0.304800003767014
            .cara(7).vertice(4).z = -0.184149995446205
        End With


    End Sub


End Class
