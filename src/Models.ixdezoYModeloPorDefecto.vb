' Registers speaker models in the shared speakerModel array and picks a default model by brand.
' Each loader follows the same sequence. It raises the shared counter numero_de_modelos_speaker
' and creates a Model in that slot. It sets weight, power and info text, then parses an embedded
' text resource into that slot with lee_txt_y_cargalo_a_modelo_caja_numeroVERSION2_SPL. After the
' parse it fixes max SPL, radiator type and band cuts, writes the cabinet faces by hand and shifts
' them into place. The order in which the loaders run decides each model's slot, and
' getDefaultModelBy_Marca finds models only by name, so it gives a result only after the matching
' loader has run.
Partial Public Class Models

    
#Region "CargaSpeakers"

    ''' <summary>
    ''' Registers a TIPO_RADIADOR_SUBBAJO model whose cabinet is an eight-sided prism 0.93 high. Its
    ''' faces are written after the resource parse, then mirrored in x and centred in z.
    ''' </summary>
    Private Shared Sub ixdezo_olb1202()
        ' The counter is raised before it is used as an index. The new model therefore goes into
        ' the next free slot, and the counter ends equal to the number of models loaded. Every
        ' later line in this method addresses that same slot.
        numero_de_modelos_speaker += 1
        ' This name is the string getModelByName matches on, so changing it breaks any lookup that
        ' uses the old text.
        speakerModel(numero_de_modelos_speaker) = New Model("OLB1202.5")
        ' The weight stored is 100 multiplied by Constantes.factorLibrasKg. This weight, the power
        ' and the info text are only set here and are not read again in this method.
        speakerModel(numero_de_modelos_speaker).setPesoKg(Constantes.factorLibrasKg * 100.0)
        speakerModel(numero_de_modelos_speaker).setPowerRating(1300.0)
        speakerModel(numero_de_modelos_speaker).setUrlInfo("http://www.speakerbrand.example/produtos")
        ' Inside the nested With blocks, members that start with a dot refer to the new model's
        ' Wireframe, forma. The rating calls still spell out the array slot in full.
        With speakerModel(numero_de_modelos_speaker)
            With .forma
                ' The parse reads from an embedded text resource and is handed the slot number so
                ' it fills this model. The reader is closed right after the call returns, so the
                ' parse has to read everything it needs before it returns.
                Dim lector As New System.IO.StringReader(My.Resources.ixdezo_1202)
                lee_txt_y_cargalo_a_modelo_caja_numeroVERSION2_SPL(lector, numero_de_modelos_speaker)
                lector.Close()
                ' These setters run after the parse, so whatever the parse left in max SPL and
                ' radiator type, these values are the ones that remain.
                speakerModel(numero_de_modelos_speaker).setMaxSpl(99)
                speakerModel(numero_de_modelos_speaker).setTipoRadiador(Model.TIPO_RADIADOR_SUBBAJO)


                ' Bands 1 to 7 of reduccion_frecuencia get -60 dB. Bands 8 to 31 keep the value
                ' they already had, either from the parse or 0, the default for a Double array.
                For j As Integer = 1 To 7
                    speakerModel(numero_de_modelos_speaker).reduccion_frecuencia(j) = -60
                Next
                ' Ten faces: face 1 is the eight-cornered outline at z = 0, face 2 is the same
                ' outline at z = 0.93, and faces 3 to 10 are the quads joining matching edges of
                ' the two. Any face count the parse may have set is replaced here.
                .numero_de_caras = 10
                ' Seen from above, the outline starts narrow at x = 0 (y = ±0.0208) and widens to
                ' y = ±0.05 between x = 0.0165 and x = 0.0488. It then narrows again to y = ±0.03
                ' at x = 0.1.
                .cara(1).numero_de_vertices = 8
                .cara(1).vertice(1).x = 1.64673415660168E-02
                .cara(1).vertice(1).y = 5.0000000000000114E-02
                ' z terms of order 1E-17 are rounding residue around 0 and act as z = 0 in the
                ' centring step at the end.
                .cara(1).vertice(1).z = -7.6139095028793171E-17
                .cara(1).vertice(2).x = 0
                .cara(1).vertice(2).y = 2.0812119961804386E-02
                .cara(1).vertice(2).z = 3.1019631308026876E-17
                .cara(1).vertice(3).x = 0
                .cara(1).vertice(3).y = -2.0812119961804493E-02
                .cara(1).vertice(3).z = 0
                .cara(1).vertice(4).x = 1.64673415660168E-02
                .cara(1).vertice(4).y = -0.05
                .cara(1).vertice(4).z = 0
                .cara(1).vertice(5).x = 4.8811494042646065E-02
                .cara(1).vertice(5).y = -0.05
                .cara(1).vertice(5).z = 0
                .cara(1).vertice(6).x = 0.1
                .cara(1).vertice(6).y = -0.03
                .cara(1).vertice(6).z = 0
                .cara(1).vertice(7).x = 0.1
                .cara(1).vertice(7).y = 0.03
                .cara(1).vertice(7).z = 2.9609648066752911E-17
                .cara(1).vertice(8).x = 4.8811494042646065E-02
                .cara(1).vertice(8).y = 5.0000000000000114E-02
                .cara(1).vertice(8).z = -7.6139095028793171E-17
                ' The top outline lists the bottom outline's corners in reverse order, so the two
                ' caps wind in opposite directions when viewed from the same side.
                .cara(2).numero_de_vertices = 8
                .cara(2).vertice(1).x = -1.0740571538913802E-16
                .cara(2).vertice(1).y = -2.0812119961803892E-02
                .cara(2).vertice(1).z = 0.93
                .cara(2).vertice(2).x = -1.0740571538913802E-16
                .cara(2).vertice(2).y = 2.0812119961804858E-02
                .cara(2).vertice(2).z = 0.93
                .cara(2).vertice(3).x = 1.64673415660168E-02
                .cara(2).vertice(3).y = 5.0000000000000603E-02
                .cara(2).vertice(3).z = 0.93
                .cara(2).vertice(4).x = 4.8811494042646065E-02
                .cara(2).vertice(4).y = 5.0000000000000603E-02
                .cara(2).vertice(4).z = 0.93
                .cara(2).vertice(5).x = 0.1
                .cara(2).vertice(5).y = 3.0000000000000525E-02
                .cara(2).vertice(5).z = 0.93
                .cara(2).vertice(6).x = 0.1
                .cara(2).vertice(6).y = -2.99999999999995E-02
                .cara(2).vertice(6).z = 0.93
                .cara(2).vertice(7).x = 4.8811494042646065E-02
                .cara(2).vertice(7).y = -4.99999999999995E-02
                .cara(2).vertice(7).z = 0.93
                .cara(2).vertice(8).x = 1.64673415660168E-02
                .cara(2).vertice(8).y = -4.99999999999995E-02
                .cara(2).vertice(8).z = 0.93
                ' Face 3 is the slanted side that runs from the narrow front edge at y = -0.0208
                ' out to y = -0.05, over the full height from 0 to 0.93.
                .cara(3).numero_de_vertices = 4
                .cara(3).vertice(1).x = 1.64673415660168E-02
                .cara(3).vertice(1).y = -0.05
                .cara(3).vertice(1).z = 0
                .cara(3).vertice(2).x = 0
                .cara(3).vertice(2).y = -2.0812119961804493E-02
                .cara(3).vertice(2).z = 0
                .cara(3).vertice(3).x = -1.0740571538913802E-16
                .cara(3).vertice(3).y = -2.0812119961803892E-02
                .cara(3).vertice(3).z = 0.93
                .cara(3).vertice(4).x = 1.64673415660168E-02
                .cara(3).vertice(4).y = -4.99999999999995E-02
                .cara(3).vertice(4).z = 0.93
                ' Face 4 is the flat strip at y = -0.05 that spans x = 0.0165 to 0.0488.
                .cara(4).numero_de_vertices = 4
                .cara(4).vertice(1).x = 4.8811494042646065E-02
                .cara(4).vertice(1).y = -0.05
                .cara(4).vertice(1).z = 0
                .cara(4).vertice(2).x = 1.64673415660168E-02
                .cara(4).vertice(2).y = -0.05
                .cara(4).vertice(2).z = 0
                .cara(4).vertice(3).x = 1.64673415660168E-02
                .cara(4).vertice(3).y = -4.99999999999995E-02
                .cara(4).vertice(3).z = 0.93
                .cara(4).vertice(4).x = 4.8811494042646065E-02
                .cara(4).vertice(4).y = -4.99999999999995E-02
                .cara(4).vertice(4).z = 0.93
                ' Face 5 is the slanted side that closes in from y = -0.05 at x = 0.0488 to y =
                ' -0.03 at x = 0.1.
                .cara(5).numero_de_vertices = 4
                .cara(5).vertice(1).x = 0.1
                .cara(5).vertice(1).y = -0.03
                .cara(5).vertice(1).z = 0
                .cara(5).vertice(2).x = 4.8811494042646065E-02
                .cara(5).vertice(2).y = -0.05
                .cara(5).vertice(2).z = 0
                .cara(5).vertice(3).x = 4.8811494042646065E-02
                .cara(5).vertice(3).y = -4.99999999999995E-02
                .cara(5).vertice(3).z = 0.93
                .cara(5).vertice(4).x = 0.1
                .cara(5).vertice(4).y = -2.99999999999995E-02
                .cara(5).vertice(4).z = 0.93
                ' Face 6 is the rear strip at x = 0.1, 0.06 wide. After the mirroring below it
                ' ends up at x = -0.1.
                .cara(6).numero_de_vertices = 4
                .cara(6).vertice(1).x = 0.1
                .cara(6).vertice(1).y = -2.99999999999995E-02
                .cara(6).vertice(1).z = 0.93
                .cara(6).vertice(2).x = 0.1
                .cara(6).vertice(2).y = 3.0000000000000525E-02
                .cara(6).vertice(2).z = 0.93
                .cara(6).vertice(3).x = 0.1
                .cara(6).vertice(3).y = 3.0000000000000004E-02
                .cara(6).vertice(3).z = 2.9609648066752911E-17
                .cara(6).vertice(4).x = 0.1
                .cara(6).vertice(4).y = -0.03
                .cara(6).vertice(4).z = 0
                ' Faces 7 to 9 repeat faces 5, 4 and 3 on the +y side, in that order.
                .cara(7).numero_de_vertices = 4
                .cara(7).vertice(1).x = 4.8811494042646065E-02
                .cara(7).vertice(1).y = 5.0000000000000114E-02
                .cara(7).vertice(1).z = -7.6139095028793171E-17
                .cara(7).vertice(2).x = 0.1
                .cara(7).vertice(2).y = 3.0000000000000004E-02
                .cara(7).vertice(2).z = 2.9609648066752911E-17
                .cara(7).vertice(3).x = 0.1
                .cara(7).vertice(3).y = 3.0000000000000525E-02
                .cara(7).vertice(3).z = 0.93
                .cara(7).vertice(4).x = 4.8811494042646065E-02
                .cara(7).vertice(4).y = 5.0000000000000603E-02
                .cara(7).vertice(4).z = 0.93
                .cara(8).numero_de_vertices = 4
                .cara(8).vertice(1).x = 1.64673415660168E-02
                .cara(8).vertice(1).y = 5.0000000000000114E-02
                .cara(8).vertice(1).z = -7.6139095028793171E-17
                .cara(8).vertice(2).x = 4.8811494042646065E-02
                .cara(8).vertice(2).y = 5.0000000000000114E-02
                .cara(8).vertice(2).z = -7.6139095028793171E-17
                .cara(8).vertice(3).x = 4.8811494042646065E-02
                .cara(8).vertice(3).y = 5.0000000000000603E-02
                .cara(8).vertice(3).z = 0.93
                .cara(8).vertice(4).x = 1.64673415660168E-02
                .cara(8).vertice(4).y = 5.0000000000000603E-02
                .cara(8).vertice(4).z = 0.93
                .cara(9).numero_de_vertices = 4
                .cara(9).vertice(1).x = 0
                .cara(9).vertice(1).y = 2.0812119961804386E-02
                .cara(9).vertice(1).z = 3.1019631308026876E-17
                .cara(9).vertice(2).x = 1.64673415660168E-02
                .cara(9).vertice(2).y = 5.0000000000000114E-02
                .cara(9).vertice(2).z = -7.6139095028793171E-17
                .cara(9).vertice(3).x = 1.64673415660168E-02
                .cara(9).vertice(3).y = 5.0000000000000603E-02
                .cara(9).vertice(3).z = 0.93
                .cara(9).vertice(4).x = -1.0740571538913802E-16
                .cara(9).vertice(4).y = 2.0812119961804858E-02
                .cara(9).vertice(4).z = 0.93
                ' Face 10 is the front strip at x = 0, spanning y = ±0.0208. It stays in the plane
                ' x = 0 because negating x leaves it there.
                .cara(10).numero_de_vertices = 4
                .cara(10).vertice(1).x = -1.0740571538913802E-16
                .cara(10).vertice(1).y = 2.0812119961804858E-02
                .cara(10).vertice(1).z = 0.93
                .cara(10).vertice(2).x = -1.0740571538913802E-16
                .cara(10).vertice(2).y = -2.0812119961803892E-02
                .cara(10).vertice(2).z = 0.93
                .cara(10).vertice(3).x = 0
                .cara(10).vertice(3).y = -2.0812119961804493E-02
                .cara(10).vertice(3).z = 0
                .cara(10).vertice(4).x = 0
                .cara(10).vertice(4).y = 2.0812119961804386E-02
                .cara(10).vertice(4).z = 3.1019631308026876E-17
                ' This loop visits only the faces and corners counted above, so a face added here
                ' needs both its count and its corners set, or the loop skips it.
                For i As Integer = 1 To .numero_de_caras
                    For j As Integer = 1 To .cara(i).numero_de_vertices
                        ' Negating x moves the cabinet from 0 ≤ x ≤ 0.1 to -0.1 ≤ x ≤ 0, so it
                        ' lies behind the x = 0 plane. This matches the box that
                        ' autoCrearFormaLineArray builds, whose rear sits at x = -profundidad.
                        .cara(i).vertice(j).x = .cara(i).vertice(j).x * -1.0
                        ' The shift is 0.465, half of 0.93, which centres the height on z = 0. A
                        ' corner at z = 0.93 ends at 0.465, and one at 0 ends at -0.465.
                        .cara(i).vertice(j).z = .cara(i).vertice(j).z - 0.465
                    Next
                Next
            End With
        End With
    End Sub

    ''' <summary>
    ''' Same sequence as the loader above, with a different name, resource and max SPL, and a prism
    ''' 0.56 high with the same outline.
    ''' </summary>
    Private Shared Sub ixdezo_olb602()
        numero_de_modelos_speaker += 1
        speakerModel(numero_de_modelos_speaker) = New Model("OLB602")
        speakerModel(numero_de_modelos_speaker).setPesoKg(Constantes.factorLibrasKg * 100.0)
        speakerModel(numero_de_modelos_speaker).setPowerRating(1300.0)
        speakerModel(numero_de_modelos_speaker).setUrlInfo("http://www.speakerbrand.example/produtos")
        With speakerModel(numero_de_modelos_speaker)
            With .forma
                ' This model reads its own embedded resource into its own slot, so it must not
                ' reuse the other loader's reader.
                Dim lector As New System.IO.StringReader(My.Resources.ixdezo_602)
                lee_txt_y_cargalo_a_modelo_caja_numeroVERSION2_SPL(lector, numero_de_modelos_speaker)
                lector.Close()
                ' The max SPL of 104 is set after the parse, so it replaces any value the parse
                ' stored.
                speakerModel(numero_de_modelos_speaker).setMaxSpl(104)
                speakerModel(numero_de_modelos_speaker).setTipoRadiador(Model.TIPO_RADIADOR_SUBBAJO)


                ' As in the taller model, only bands 1 to 7 are cut by 60 dB.
                For j As Integer = 1 To 7
                    speakerModel(numero_de_modelos_speaker).reduccion_frecuencia(j) = -60
                Next
                ' The face order differs from the taller model. Face 1 is the bottom outline,
                ' faces 2 to 9 are the sides, and face 10 is the top outline at z = 0.56. Code
                ' that picks a face by its number gets a different surface here.
                .numero_de_caras = 10
                .cara(1).numero_de_vertices = 8
                .cara(1).vertice(1).x = 1.64673415660168E-02
                .cara(1).vertice(1).y = 5.0000000000000114E-02
                .cara(1).vertice(1).z = 0
                .cara(1).vertice(2).x = 0
                .cara(1).vertice(2).y = 2.0812119961804386E-02
                .cara(1).vertice(2).z = 0
                .cara(1).vertice(3).x = 0
                .cara(1).vertice(3).y = -2.0812119961804493E-02
                .cara(1).vertice(3).z = 0
                .cara(1).vertice(4).x = 1.64673415660168E-02
                .cara(1).vertice(4).y = -0.05
                .cara(1).vertice(4).z = 0
                .cara(1).vertice(5).x = 4.8811494042646065E-02
                .cara(1).vertice(5).y = -0.05
                .cara(1).vertice(5).z = 0
                .cara(1).vertice(6).x = 0.1
                .cara(1).vertice(6).y = -0.03
                .cara(1).vertice(6).z = 0
                .cara(1).vertice(7).x = 0.1
                .cara(1).vertice(7).y = 0.03
                .cara(1).vertice(7).z = 2.9609648066752911E-17
                .cara(1).vertice(8).x = 4.8811494042646065E-02
                .cara(1).vertice(8).y = 5.0000000000000114E-02
                .cara(1).vertice(8).z = -7.6139095028793171E-17
                ' Face 2 is the rear strip at x = 0.1, spanning y = ±0.03 over the full 0.56
                ' height.
                .cara(2).numero_de_vertices = 4
                .cara(2).vertice(1).x = 0.1
                .cara(2).vertice(1).y = -0.03
                .cara(2).vertice(1).z = 0.56
                .cara(2).vertice(2).x = 0.1
                .cara(2).vertice(2).y = 0.03
                .cara(2).vertice(2).z = 0.56
                .cara(2).vertice(3).x = 0.1
                .cara(2).vertice(3).y = 0.03
                .cara(2).vertice(3).z = 2.9609648066752911E-17
                .cara(2).vertice(4).x = 0.1
                .cara(2).vertice(4).y = -0.03
                .cara(2).vertice(4).z = 0
                ' Faces 3 to 5 walk the -y side forward: the slanted rear corner, the flat y =
                ' -0.05 strip, and the slant in to the front edge.
                .cara(3).numero_de_vertices = 4
                .cara(3).vertice(1).x = 4.8811494042646065E-02
                .cara(3).vertice(1).y = -0.05
                .cara(3).vertice(1).z = 0.56
                .cara(3).vertice(2).x = 0.1
                .cara(3).vertice(2).y = -0.03
                .cara(3).vertice(2).z = 0.56
                .cara(3).vertice(3).x = 0.1
                .cara(3).vertice(3).y = -0.03
                .cara(3).vertice(3).z = 0
                .cara(3).vertice(4).x = 4.8811494042646065E-02
                .cara(3).vertice(4).y = -0.05
                .cara(3).vertice(4).z = 0
                .cara(4).numero_de_vertices = 4
                .cara(4).vertice(1).x = 1.64673415660168E-02
                .cara(4).vertice(1).y = -0.05
                .cara(4).vertice(1).z = 0.56
                .cara(4).vertice(2).x = 4.8811494042646065E-02
                .cara(4).vertice(2).y = -0.05
                .cara(4).vertice(2).z = 0.56
                .cara(4).vertice(3).x = 4.8811494042646065E-02
                .cara(4).vertice(3).y = -0.05
                .cara(4).vertice(3).z = 0
                .cara(4).vertice(4).x = 1.64673415660168E-02
                .cara(4).vertice(4).y = -0.05
                .cara(4).vertice(4).z = 0
                .cara(5).numero_de_vertices = 4
                .cara(5).vertice(1).x = 0
                .cara(5).vertice(1).y = -2.0812119961804493E-02
                .cara(5).vertice(1).z = 0.56
                .cara(5).vertice(2).x = 1.64673415660168E-02
                .cara(5).vertice(2).y = -0.05
                .cara(5).vertice(2).z = 0.56
                .cara(5).vertice(3).x = 1.64673415660168E-02
                .cara(5).vertice(3).y = -0.05
                .cara(5).vertice(3).z = 0
                .cara(5).vertice(4).x = 0
                .cara(5).vertice(4).y = -2.0812119961804493E-02
                .cara(5).vertice(4).z = 0
                ' Face 6 is the front strip at x = 0, between y = ±0.0208.
                .cara(6).numero_de_vertices = 4
                .cara(6).vertice(1).x = 0
                .cara(6).vertice(1).y = 2.0812119961804386E-02
                .cara(6).vertice(1).z = 0.56
                .cara(6).vertice(2).x = 0
                .cara(6).vertice(2).y = -2.0812119961804493E-02
                .cara(6).vertice(2).z = 0.56
                .cara(6).vertice(3).x = 0
                .cara(6).vertice(3).y = -2.0812119961804493E-02
                .cara(6).vertice(3).z = 0
                .cara(6).vertice(4).x = 0
                .cara(6).vertice(4).y = 2.0812119961804386E-02
                .cara(6).vertice(4).z = 3.1019631308026876E-17
                ' Faces 7 to 9 walk the +y side back toward the rear, mirroring faces 5, 4 and 3.
                .cara(7).numero_de_vertices = 4
                .cara(7).vertice(1).x = 1.64673415660168E-02
                .cara(7).vertice(1).y = 5.0000000000000114E-02
                .cara(7).vertice(1).z = 0.56
                .cara(7).vertice(2).x = 0
                .cara(7).vertice(2).y = 2.0812119961804386E-02
                .cara(7).vertice(2).z = 0.56
                .cara(7).vertice(3).x = 0
                .cara(7).vertice(3).y = 2.0812119961804386E-02
                .cara(7).vertice(3).z = 3.1019631308026876E-17
                .cara(7).vertice(4).x = 1.64673415660168E-02
                .cara(7).vertice(4).y = 5.0000000000000114E-02
                .cara(7).vertice(4).z = -7.6139095028793171E-17
                .cara(8).numero_de_vertices = 4
                .cara(8).vertice(1).x = 4.8811494042646065E-02
                .cara(8).vertice(1).y = 5.0000000000000114E-02
                .cara(8).vertice(1).z = 0.56
                .cara(8).vertice(2).x = 1.64673415660168E-02
                .cara(8).vertice(2).y = 5.0000000000000114E-02
                .cara(8).vertice(2).z = 0.56
                .cara(8).vertice(3).x = 1.64673415660168E-02
                .cara(8).vertice(3).y = 5.0000000000000114E-02
                .cara(8).vertice(3).z = -7.6139095028793171E-17
                .cara(8).vertice(4).x = 4.8811494042646065E-02
                .cara(8).vertice(4).y = 5.0000000000000114E-02
                .cara(8).vertice(4).z = -7.6139095028793171E-17
                .cara(9).numero_de_vertices = 4
                .cara(9).vertice(1).x = 0.1
                .cara(9).vertice(1).y = 3.0000000000000004E-02
                .cara(9).vertice(1).z = 0.56
                .cara(9).vertice(2).x = 4.8811494042646065E-02
                .cara(9).vertice(2).y = 5.0000000000000114E-02
                .cara(9).vertice(2).z = 0.56
                .cara(9).vertice(3).x = 4.8811494042646065E-02
                .cara(9).vertice(3).y = 5.0000000000000114E-02
                .cara(9).vertice(3).z = -7.6139095028793171E-17
                .cara(9).vertice(4).x = 0.1
                .cara(9).vertice(4).y = 3.0000000000000004E-02
                .cara(9).vertice(4).z = 2.9609648066752911E-17
                ' The top outline lists the bottom outline's corners in reverse order, which gives
                ' it the opposite winding.
                .cara(10).numero_de_vertices = 8
                .cara(10).vertice(1).x = 4.8811494042646065E-02
                .cara(10).vertice(1).y = 5.0000000000000114E-02
                .cara(10).vertice(1).z = 0.56
                .cara(10).vertice(2).x = 0.1
                .cara(10).vertice(2).y = 3.0000000000000004E-02
                .cara(10).vertice(2).z = 0.56
                .cara(10).vertice(3).x = 0.1
                .cara(10).vertice(3).y = -0.03
                .cara(10).vertice(3).z = 0.56
                .cara(10).vertice(4).x = 4.8811494042646065E-02
                .cara(10).vertice(4).y = -0.05
                .cara(10).vertice(4).z = 0.56
                .cara(10).vertice(5).x = 1.64673415660168E-02
                .cara(10).vertice(5).y = -0.05
                .cara(10).vertice(5).z = 0.56
                .cara(10).vertice(6).x = 0
                .cara(10).vertice(6).y = -2.0812119961804493E-02
                .cara(10).vertice(6).z = 0.56
                .cara(10).vertice(7).x = 0
                .cara(10).vertice(7).y = 2.0812119961804386E-02
                .cara(10).vertice(7).z = 0.56
                .cara(10).vertice(8).x = 1.64673415660168E-02
                .cara(10).vertice(8).y = 5.0000000000000114E-02
                .cara(10).vertice(8).z = 0.56
                ' Same mirroring as the taller model. The z shift is 0.28, half of 0.56, so
                ' corners at 0 and 0.56 end at -0.28 and 0.28.
                For i As Integer = 1 To .numero_de_caras
                    For j As Integer = 1 To .cara(i).numero_de_vertices
                        .cara(i).vertice(j).x = .cara(i).vertice(j).x * -1.0
                        .cara(i).vertice(j).z = .cara(i).vertice(j).z - 0.28
                    Next
                Next
            End With
        End With
    End Sub

    ''' <summary>
    ''' The function declares no return type, so it returns Object. For a Config.marca value that
    ''' matches neither branch, it reaches End Function and returns Nothing, so callers must handle
    ''' Nothing.
    ''' </summary>
    Public Shared Function getDefaultModelBy_Marca()
        If Config.marca = "dalnomex" Then
            ' This branch depends on a model already registered under exactly this name. Otherwise
            ' it returns whatever getModelByName gives for a name it does not find.
            Return getModelByName("M-SUB28")
        ElseIf Config.marca = "ixdezo" Then
            ' This name must match the one given to New Model in ixdezo_olb602, and that loader
            ' must already have run.
            Return getModelByName("OLB602")
        End If
    End Function

    ''' <summary>
    ''' Registers a TIPO_RADIADOR_SUBBAJO model with a plain rectangular box, and cuts its upper
    ''' bands instead of its lower ones.
    ''' </summary>
    Private Shared Sub ixdezo_opsb3500()
        numero_de_modelos_speaker += 1
        speakerModel(numero_de_modelos_speaker) = New Model("OPSB3500")
        speakerModel(numero_de_modelos_speaker).setPesoKg(Constantes.factorLibrasKg * 100.0)
        speakerModel(numero_de_modelos_speaker).setPowerRating(1300.0)
        speakerModel(numero_de_modelos_speaker).setUrlInfo("http://www.speakerbrand.example/produtos")
        With speakerModel(numero_de_modelos_speaker)
            With .forma
                ' Same parse-then-override order as the other loaders. Everything set after the
                ' reader is closed replaces what the parse stored.
                Dim lector As New System.IO.StringReader(My.Resources.ixdezo_opsb3500)
                lee_txt_y_cargalo_a_modelo_caja_numeroVERSION2_SPL(lector, numero_de_modelos_speaker)
                lector.Close()
                ' The max SPL of 103 is set after the parse, so it replaces any value the parse
                ' stored.
                speakerModel(numero_de_modelos_speaker).setMaxSpl(103)
                speakerModel(numero_de_modelos_speaker).setTipoRadiador(Model.TIPO_RADIADOR_SUBBAJO)


                ' Bands from the index that Constantes.get_numero_de_frecuencia_iso returns for
                ' 630 up to 31 get -100 dB, and lower bands keep their value. The loop variable is
                ' typed Object, so the array index is late-bound. If the start index is above 31,
                ' the loop does not run.
                For j As Object = Constantes.get_numero_de_frecuencia_iso(630) To 31
                    speakerModel(numero_de_modelos_speaker).reduccion_frecuencia(j) = -100
                Next
                ' Six axis-aligned rectangles of a box 0.49 in x, 0.63 in y and 0.66 in z, with
                ' one corner at the origin. Face 1 is at z = 0, face 2 at z = 0.66, face 3 at y =
                ' 0, face 4 at x = 0.49, face 5 at y = 0.63 and face 6 at x = 0.
                .numero_de_caras = 6
                .cara(1).numero_de_vertices = 4
                .cara(1).vertice(1).x = 0.0
                .cara(1).vertice(1).y = 0.0
                .cara(1).vertice(1).z = 0.0
                .cara(1).vertice(2).x = 0.49
                .cara(1).vertice(2).y = 0.0
                .cara(1).vertice(2).z = 0.0
                .cara(1).vertice(3).x = 0.49
                .cara(1).vertice(3).y = 0.63
                .cara(1).vertice(3).z = 0.0
                .cara(1).vertice(4).x = 0.0
                .cara(1).vertice(4).y = 0.63
                .cara(1).vertice(4).z = 0.0
                .cara(2).numero_de_vertices = 4
                .cara(2).vertice(1).x = 0.49
                .cara(2).vertice(1).y = 0.0
                .cara(2).vertice(1).z = 0.66
                .cara(2).vertice(2).x = 0.0
                .cara(2).vertice(2).y = 0.0
                .cara(2).vertice(2).z = 0.66
                .cara(2).vertice(3).x = 0.0
                .cara(2).vertice(3).y = 0.63
                .cara(2).vertice(3).z = 0.66
                .cara(2).vertice(4).x = 0.49
                .cara(2).vertice(4).y = 0.63
                .cara(2).vertice(4).z = 0.66
                .cara(3).numero_de_vertices = 4
                .cara(3).vertice(1).x = 0.49
                .cara(3).vertice(1).y = 0.0
                .cara(3).vertice(1).z = 0.0
                .cara(3).vertice(2).x = 0.0
                .cara(3).vertice(2).y = 0.0
                .cara(3).vertice(2).z = 0.0
                .cara(3).vertice(3).x = 0.0
                .cara(3).vertice(3).y = 0.0
                .cara(3).vertice(3).z = 0.66
                .cara(3).vertice(4).x = 0.49
                .cara(3).vertice(4).y = 0.0
                .cara(3).vertice(4).z = 0.66
                .cara(4).numero_de_vertices = 4
                .cara(4).vertice(1).x = 0.49
                .cara(4).vertice(1).y = 0.63
                .cara(4).vertice(1).z = 0.0
                .cara(4).vertice(2).x = 0.49
                .cara(4).vertice(2).y = 0.0
                .cara(4).vertice(2).z = 0.0
                .cara(4).vertice(3).x = 0.49
                .cara(4).vertice(3).y = 0.0
                .cara(4).vertice(3).z = 0.66
                .cara(4).vertice(4).x = 0.49
                .cara(4).vertice(4).y = 0.63
                .cara(4).vertice(4).z = 0.66
                .cara(5).numero_de_vertices = 4
                .cara(5).vertice(1).x = 0.0
                .cara(5).vertice(1).y = 0.63
                .cara(5).vertice(1).z = 0.0
                .cara(5).vertice(2).x = 0.49
                .cara(5).vertice(2).y = 0.63
                .cara(5).vertice(2).z = 0.0
                .cara(5).vertice(3).x = 0.49
                .cara(5).vertice(3).y = 0.63
                .cara(5).vertice(3).z = 0.66
                .cara(5).vertice(4).x = 0.0
                .cara(5).vertice(4).y = 0.63
                .cara(5).vertice(4).z = 0.66
                .cara(6).numero_de_vertices = 4
                .cara(6).vertice(1).x = 0.0
                .cara(6).vertice(1).y = 0.0
                .cara(6).vertice(1).z = 0.0
                .cara(6).vertice(2).x = 0.0
                .cara(6).vertice(2).y = 0.63
                .cara(6).vertice(2).z = 0.0
                .cara(6).vertice(3).x = 0.0
                .cara(6).vertice(3).y = 0.63
                .cara(6).vertice(3).z = 0.66
                .cara(6).vertice(4).x = 0.0
                .cara(6).vertice(4).y = 0.0
                .cara(6).vertice(4).z = 0.66
                ' Unlike the other two loaders, x is not negated here. Each corner is only shifted
                ' by fixed offsets.
                For i As Integer = 1 To .numero_de_caras
                    For j As Integer = 1 To .cara(i).numero_de_vertices
                        ' After the shifts, x runs from -0.315 to 0.175, y from -0.25 to 0.38 and
                        ' z from -0.33 to 0.33, so the box is centred only in z. For example, the
                        ' corner (0.49, 0.63, 0.66) ends at (0.175, 0.38, 0.33).
                        .cara(i).vertice(j).x = .cara(i).vertice(j).x - 0.315
                        .cara(i).vertice(j).z = .cara(i).vertice(j).z - 0.33
                        .cara(i).vertice(j).y = .cara(i).vertice(j).y - 0.25

                    Next
                Next
            End With
        End With
    End Sub
#End Region


End Class
