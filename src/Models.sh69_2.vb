' Registers one speaker model, named "SH69 2", in the shared speakerModel collection of Models and
' fills it in from three sources in a fixed order. The shared counter numero_de_modelos_speaker is
' advanced first. Its new value serves as the slot index and as the model's numeroDeListaEnDirect,
' so each call adds a separate entry. Scalar settings go in next. Then the text resource sh69_2 is
' parsed into that slot by lee_txt_y_cargalo_a_modelo_caja_numero. Last, the forma geometry is
' written face by face, so its assignments override any values the text loader put in the same
' fields.
Partial Public Class Models

    ''' <summary>
    ''' Private and Shared, so it reads and writes only shared members of Models and can only be
    ''' called from inside the class.
    ''' </summary>
    Private Shared Sub sh69_2()
        ' The counter is bumped before it is used, so the new model takes the slot just past the
        ' last one filled. The collection must already have room for that index, or the assignment
        ' on the next line fails.
        numero_de_modelos_speaker += 1
        ' The model object must exist here because the With block below and the text loader both
        ' write into this slot.
        speakerModel(numero_de_modelos_speaker) = New Model("SH69 2")
        With speakerModel(numero_de_modelos_speaker)
            ' This keeps the model's own record of its position equal to the slot it is stored in.
            ' Both values come from the same counter value.
            .numeroDeListaEnDirect = numero_de_modelos_speaker
            .setMaxSpl(141)
            ' The weight passed is 116 scaled by Constantes.factorLibrasKg, so any change to that
            ' constant changes this model's weight too.
            .setPesoKg(Constantes.factorLibrasKg * 116)
            .setPowerRating(1000)
            .setTipoCluster(Model.CLUSTER_2)
            ' The model's own name is "SH69 2", but the base name recorded for its cluster type is
            ' "SH69".
            .nombreModeloBaseDeCluster = "SH69"
        End With
        ' My.Resources.sh69_2 is a string compiled into the assembly. The StringReader reads it
        ' from memory, with no file access.
        Dim sr As New System.IO.StringReader(My.Resources.sh69_2)
        ' The loader gets the reader and the slot index and writes into the model created above.
        ' That is why creation and the scalar settings must come before this call.
        lee_txt_y_cargalo_a_modelo_caja_numero(sr, numero_de_modelos_speaker)
        ' The reader is closed only after the loader returns, so the loader must finish all its
        ' reading within the call.
        sr.Close()

        ' Everything from here on sets the model's shape. Faces and vertices use indices starting
        ' at 1.
        With speakerModel(numero_de_modelos_speaker).forma
            ' The face count must cover the highest face index written below, which is 20. Each
            ' face's numero_de_vertices is set before its vertices and equals the number of vertex
            ' entries written for it.
            .numero_de_caras = 20

            ' Faces 1 to 4 are triangles that share the vertex (-0.4294, 0.11, 0) on the mid-plane
            ' z = 0. Their other corners sit at z = ±0.435 on the edge from (0, 0.046) to (-0.27,
            ' 0.514). That edge has dx = -0.27 and dy = 0.4677, giving a length of 0.54 at 60
            ' degrees to the x axis.
            .cara(1).numero_de_vertices = 3
            .cara(1).vertice(1).x = -0.270000012000515
            .cara(1).vertice(1).y = 0.513826858425752
            .cara(1).vertice(1).z = 0.435
            .cara(1).vertice(2).x = -0.429448649287224
            .cara(1).vertice(2).y = 0.109999999403954
            .cara(1).vertice(2).z = 0
            .cara(1).vertice(3).x = -0.270000012000515
            .cara(1).vertice(3).y = 0.513826858425752
            .cara(1).vertice(3).z = -0.435
            .cara(2).numero_de_vertices = 3
            .cara(2).vertice(1).x = -0.429448649287224
            .cara(2).vertice(1).y = 0.109999999403954
            .cara(2).vertice(1).z = 0
            .cara(2).vertice(2).x = -0.270000012000515
            .cara(2).vertice(2).y = 0.513826858425752
            .cara(2).vertice(2).z = 0.435
            .cara(2).vertice(3).x = -0.0000000120005150261449
            .cara(2).vertice(3).y = 0.0461731403821551
            .cara(2).vertice(3).z = 0.435
            .cara(3).numero_de_vertices = 3
            .cara(3).vertice(1).x = -0.0000000120005150261449
            .cara(3).vertice(1).y = 0.0461731403821551
            .cara(3).vertice(1).z = -0.435
            .cara(3).vertice(2).x = -0.429448649287224
            .cara(3).vertice(2).y = 0.109999999403954
            .cara(3).vertice(2).z = 0
            .cara(3).vertice(3).x = -0.0000000120005150261449
            .cara(3).vertice(3).y = 0.0461731403821551
            .cara(3).vertice(3).z = 0.435
            .cara(4).numero_de_vertices = 3
            .cara(4).vertice(1).x = -0.429448649287224
            .cara(4).vertice(1).y = 0.109999999403954
            .cara(4).vertice(1).z = 0
            .cara(4).vertice(2).x = -0.0000000120005150261449
            .cara(4).vertice(2).y = 0.0461731403821551
            .cara(4).vertice(2).z = -0.435
            .cara(4).vertice(3).x = -0.270000012000515
            .cara(4).vertice(3).y = 0.513826858425752
            .cara(4).vertice(3).z = -0.435
            ' Faces 5 to 8 repeat faces 1 to 4 with every y value negated, mirroring the wedge
            ' below y = 0. The mid-plane vertex becomes (-0.4294, -0.11, 0).
            .cara(5).numero_de_vertices = 3
            .cara(5).vertice(1).x = -0.270000012000514
            .cara(5).vertice(1).y = -0.513826858425752
            .cara(5).vertice(1).z = 0.435
            .cara(5).vertice(2).x = -0.429448649287224
            .cara(5).vertice(2).y = -0.109999999403954
            .cara(5).vertice(2).z = 0
            .cara(5).vertice(3).x = -0.270000012000514
            .cara(5).vertice(3).y = -0.513826858425752
            .cara(5).vertice(3).z = -0.435
            .cara(6).numero_de_vertices = 3
            .cara(6).vertice(1).x = -0.429448649287224
            .cara(6).vertice(1).y = -0.109999999403954
            .cara(6).vertice(1).z = 0
            .cara(6).vertice(2).x = -0.270000012000514
            .cara(6).vertice(2).y = -0.513826858425752
            .cara(6).vertice(2).z = 0.435
            .cara(6).vertice(3).x = -0.0000000120005150261449
            .cara(6).vertice(3).y = -0.0461731403821551
            .cara(6).vertice(3).z = 0.435
            .cara(7).numero_de_vertices = 3
            .cara(7).vertice(1).x = -0.0000000120005150261449
            .cara(7).vertice(1).y = -0.0461731403821551
            .cara(7).vertice(1).z = -0.435
            .cara(7).vertice(2).x = -0.429448649287224
            .cara(7).vertice(2).y = -0.109999999403954
            .cara(7).vertice(2).z = 0
            .cara(7).vertice(3).x = -0.0000000120005150261449
            .cara(7).vertice(3).y = -0.0461731403821551
            .cara(7).vertice(3).z = 0.435
            .cara(8).numero_de_vertices = 3
            .cara(8).vertice(1).x = -0.429448649287224
            .cara(8).vertice(1).y = -0.109999999403954
            .cara(8).vertice(1).z = 0
            .cara(8).vertice(2).x = -0.0000000120005150261449
            .cara(8).vertice(2).y = -0.0461731403821551
            .cara(8).vertice(2).z = -0.435
            .cara(8).vertice(3).x = -0.270000012000514
            .cara(8).vertice(3).y = -0.513826858425752
            .cara(8).vertice(3).z = -0.435
            ' Face 9 is a seven-point outline lying entirely on the plane z = 0.435 and covering
            ' the upper half of that side. From (-0.27, 0.514) to (-0.3566, 0.464), dx = -0.0866
            ' and dy = -0.05, a length of 0.1. Its dot product with the 0.54 edge's direction
            ' (-0.5, 0.866) is zero, so the two edges are perpendicular. The y of vertex 2, about
            ' 1.7e-17, is effectively zero.
            .cara(9).numero_de_vertices = 7
            .cara(9).vertice(1).x = -0.0866025523789581
            .cara(9).vertice(1).y = -0.00382685961784494
            .cara(9).vertice(1).z = 0.435
            .cara(9).vertice(2).x = -0.0799742370874171
            .cara(9).vertice(2).y = -0.0000000000000000172722947056059
            .cara(9).vertice(2).z = 0.435
            .cara(9).vertice(3).x = -0.0000000120005150261449
            .cara(9).vertice(3).y = 0.0461731403821551
            .cara(9).vertice(3).z = 0.435
            .cara(9).vertice(4).x = -0.270000012000515
            .cara(9).vertice(4).y = 0.513826858425752
            .cara(9).vertice(4).z = 0.435
            .cara(9).vertice(5).x = -0.356602552378958
            .cara(9).vertice(5).y = 0.463826858425752
            .cara(9).vertice(5).z = 0.435
            .cara(9).vertice(6).x = -0.547390935627823
            .cara(9).vertice(6).y = 0.134282031706709
            .cara(9).vertice(6).z = 0.435
            .cara(9).vertice(7).x = -0.467390935627823
            .cara(9).vertice(7).y = -0.00428203289880152
            .cara(9).vertice(7).z = 0.435
            ' Face 10 spans the full depth from z = -0.435 to 0.435 along the 0.1-long edge
            ' between (0, 0.046) and (-0.0866, -0.0038). The extra point (-0.08, ≈0) appears only
            ' at +z, so the face has five vertices rather than four.
            .cara(10).numero_de_vertices = 5
            .cara(10).vertice(1).x = -0.0799742370874171
            .cara(10).vertice(1).y = -0.0000000000000000172722947056059
            .cara(10).vertice(1).z = 0.435
            .cara(10).vertice(2).x = -0.0866025523789581
            .cara(10).vertice(2).y = -0.00382685961784494
            .cara(10).vertice(2).z = 0.435
            .cara(10).vertice(3).x = -0.0866025523789581
            .cara(10).vertice(3).y = -0.00382685961784494
            .cara(10).vertice(3).z = -0.435
            .cara(10).vertice(4).x = -0.0000000120005150261449
            .cara(10).vertice(4).y = 0.0461731403821551
            .cara(10).vertice(4).z = -0.435
            .cara(10).vertice(5).x = -0.0000000120005150261449
            .cara(10).vertice(5).y = 0.0461731403821551
            .cara(10).vertice(5).z = 0.435
            ' Face 11 is the lower half of the z = 0.435 side. It shares the point (-0.08, ≈0,
            ' 0.435) with faces 9 and 10, and it ends at (-0.0866, +0.0038), the y-mirror of face
            ' 9's first vertex.
            .cara(11).numero_de_vertices = 7
            .cara(11).vertice(1).x = -0.0799742370874171
            .cara(11).vertice(1).y = -0.0000000000000000172722947056059
            .cara(11).vertice(1).z = 0.435
            .cara(11).vertice(2).x = -0.0000000120005150261449
            .cara(11).vertice(2).y = -0.0461731403821551
            .cara(11).vertice(2).z = 0.435
            .cara(11).vertice(3).x = -0.270000012000514
            .cara(11).vertice(3).y = -0.513826858425752
            .cara(11).vertice(3).z = 0.435
            .cara(11).vertice(4).x = -0.356602552378958
            .cara(11).vertice(4).y = -0.463826858425752
            .cara(11).vertice(4).z = 0.435
            .cara(11).vertice(5).x = -0.547390935627823
            .cara(11).vertice(5).y = -0.134282031706709
            .cara(11).vertice(5).z = 0.435
            .cara(11).vertice(6).x = -0.467390935627823
            .cara(11).vertice(6).y = 0.00428203289880152
            .cara(11).vertice(6).z = 0.435
            .cara(11).vertice(7).x = -0.0866025523789581
            .cara(11).vertice(7).y = 0.0038268596178449
            .cara(11).vertice(7).z = 0.435
            ' Face 12 mirrors face 10 in y. It keeps the same +z-only extra point (-0.08, ≈0,
            ' 0.435).
            .cara(12).numero_de_vertices = 5
            .cara(12).vertice(1).x = -0.0799742370874171
            .cara(12).vertice(1).y = -0.0000000000000000172722947056059
            .cara(12).vertice(1).z = 0.435
            .cara(12).vertice(2).x = -0.0866025523789581
            .cara(12).vertice(2).y = 0.0038268596178449
            .cara(12).vertice(2).z = 0.435
            .cara(12).vertice(3).x = -0.0866025523789581
            .cara(12).vertice(3).y = 0.0038268596178449
            .cara(12).vertice(3).z = -0.435
            .cara(12).vertice(4).x = -0.0000000120005150261449
            .cara(12).vertice(4).y = -0.0461731403821551
            .cara(12).vertice(4).z = -0.435
            .cara(12).vertice(5).x = -0.0000000120005150261449
            .cara(12).vertice(5).y = -0.0461731403821551
            .cara(12).vertice(5).z = 0.435
            ' Face 13 is a four-vertex strip spanning the full depth along the 0.1-long edge
            ' between (-0.27, -0.514) and (-0.3566, -0.464).
            .cara(13).numero_de_vertices = 4
            .cara(13).vertice(1).x = -0.270000012000514
            .cara(13).vertice(1).y = -0.513826858425752
            .cara(13).vertice(1).z = -0.435
            .cara(13).vertice(2).x = -0.356602552378958
            .cara(13).vertice(2).y = -0.463826858425752
            .cara(13).vertice(2).z = -0.435
            .cara(13).vertice(3).x = -0.356602552378958
            .cara(13).vertice(3).y = -0.463826858425752
            .cara(13).vertice(3).z = 0.435
            .cara(13).vertice(4).x = -0.270000012000514
            .cara(13).vertice(4).y = -0.513826858425752
            .cara(13).vertice(4).z = 0.435
            ' Face 14 is the lower outline on z = -0.435. Unlike the z = +0.435 outlines, it
            ' includes the point (-0.4699, ≈0), which appears only on this side.
            .cara(14).numero_de_vertices = 7
            .cara(14).vertice(1).x = -0.356602552378958
            .cara(14).vertice(1).y = -0.463826858425752
            .cara(14).vertice(1).z = -0.435
            .cara(14).vertice(2).x = -0.270000012000514
            .cara(14).vertice(2).y = -0.513826858425752
            .cara(14).vertice(2).z = -0.435
            .cara(14).vertice(3).x = -0.0000000120005150261449
            .cara(14).vertice(3).y = -0.0461731403821551
            .cara(14).vertice(3).z = -0.435
            .cara(14).vertice(4).x = -0.0866025523789581
            .cara(14).vertice(4).y = 0.0038268596178449
            .cara(14).vertice(4).z = -0.435
            .cara(14).vertice(5).x = -0.467390935627823
            .cara(14).vertice(5).y = 0.00428203289880152
            .cara(14).vertice(5).z = -0.435
            .cara(14).vertice(6).x = -0.469863168474625
            .cara(14).vertice(6).y = -0.00000000000000000775490782700672
            .cara(14).vertice(6).z = -0.435
            .cara(14).vertice(7).x = -0.547390935627823
            .cara(14).vertice(7).y = -0.134282031706709
            .cara(14).vertice(7).z = -0.435
            ' Face 15 spans the full depth along the edge from (-0.3566, -0.464) to (-0.5474,
            ' -0.134). That edge has dx = -0.1908 and dy = 0.3295, a ratio of about 1.73 (close to
            ' 60 degrees) and a length of about 0.381.
            .cara(15).numero_de_vertices = 4
            .cara(15).vertice(1).x = -0.356602552378958
            .cara(15).vertice(1).y = -0.463826858425752
            .cara(15).vertice(1).z = -0.435
            .cara(15).vertice(2).x = -0.547390935627823
            .cara(15).vertice(2).y = -0.134282031706709
            .cara(15).vertice(2).z = -0.435
            .cara(15).vertice(3).x = -0.547390935627823
            .cara(15).vertice(3).y = -0.134282031706709
            .cara(15).vertice(3).z = 0.435
            .cara(15).vertice(4).x = -0.356602552378958
            .cara(15).vertice(4).y = -0.463826858425752
            .cara(15).vertice(4).z = 0.435
            ' Face 16 is face 15 mirrored in y, covering the slanted edge from (-0.3566, 0.464) to
            ' (-0.5474, 0.134).
            .cara(16).numero_de_vertices = 4
            .cara(16).vertice(1).x = -0.356602552378958
            .cara(16).vertice(1).y = 0.463826858425752
            .cara(16).vertice(1).z = -0.435
            .cara(16).vertice(2).x = -0.547390935627823
            .cara(16).vertice(2).y = 0.134282031706709
            .cara(16).vertice(2).z = -0.435
            .cara(16).vertice(3).x = -0.547390935627823
            .cara(16).vertice(3).y = 0.134282031706709
            .cara(16).vertice(3).z = 0.435
            .cara(16).vertice(4).x = -0.356602552378958
            .cara(16).vertice(4).y = 0.463826858425752
            .cara(16).vertice(4).z = 0.435
            ' Face 17 is the upper outline on z = -0.435. It also uses the -z-only point (-0.4699,
            ' ≈0) and, like face 14, has seven vertices.
            .cara(17).numero_de_vertices = 7
            .cara(17).vertice(1).x = -0.547390935627823
            .cara(17).vertice(1).y = 0.134282031706709
            .cara(17).vertice(1).z = -0.435
            .cara(17).vertice(2).x = -0.356602552378958
            .cara(17).vertice(2).y = 0.463826858425752
            .cara(17).vertice(2).z = -0.435
            .cara(17).vertice(3).x = -0.270000012000515
            .cara(17).vertice(3).y = 0.513826858425752
            .cara(17).vertice(3).z = -0.435
            .cara(17).vertice(4).x = -0.0000000120005150261449
            .cara(17).vertice(4).y = 0.0461731403821551
            .cara(17).vertice(4).z = -0.435
            .cara(17).vertice(5).x = -0.0866025523789581
            .cara(17).vertice(5).y = -0.00382685961784494
            .cara(17).vertice(5).z = -0.435
            .cara(17).vertice(6).x = -0.467390935627823
            .cara(17).vertice(6).y = -0.00428203289880152
            .cara(17).vertice(6).z = -0.435
            .cara(17).vertice(7).x = -0.469863168474625
            .cara(17).vertice(7).y = -0.00000000000000000775490782700672
            .cara(17).vertice(7).z = -0.435
            ' Faces 18 and 19 fill the region between x = -0.467 and x = -0.547 around y = 0. They
            ' join the slanted faces 15 and 16 to the -z-only point (-0.4699, ≈0, -0.435), which
            ' is why each has five vertices.
            .cara(18).numero_de_vertices = 5
            .cara(18).vertice(1).x = -0.469863168474625
            .cara(18).vertice(1).y = -0.00000000000000000775490782700672
            .cara(18).vertice(1).z = -0.435
            .cara(18).vertice(2).x = -0.467390935627823
            .cara(18).vertice(2).y = 0.00428203289880152
            .cara(18).vertice(2).z = -0.435
            .cara(18).vertice(3).x = -0.467390935627823
            .cara(18).vertice(3).y = 0.00428203289880152
            .cara(18).vertice(3).z = 0.435
            .cara(18).vertice(4).x = -0.547390935627823
            .cara(18).vertice(4).y = -0.134282031706709
            .cara(18).vertice(4).z = 0.435
            .cara(18).vertice(5).x = -0.547390935627823
            .cara(18).vertice(5).y = -0.134282031706709
            .cara(18).vertice(5).z = -0.435
            .cara(19).numero_de_vertices = 5
            .cara(19).vertice(1).x = -0.547390935627823
            .cara(19).vertice(1).y = 0.134282031706709
            .cara(19).vertice(1).z = -0.435
            .cara(19).vertice(2).x = -0.469863168474625
            .cara(19).vertice(2).y = -0.00000000000000000775490782700672
            .cara(19).vertice(2).z = -0.435
            .cara(19).vertice(3).x = -0.467390935627823
            .cara(19).vertice(3).y = -0.00428203289880152
            .cara(19).vertice(3).z = -0.435
            .cara(19).vertice(4).x = -0.467390935627823
            .cara(19).vertice(4).y = -0.00428203289880152
            .cara(19).vertice(4).z = 0.435
            .cara(19).vertice(5).x = -0.547390935627823
            .cara(19).vertice(5).y = 0.134282031706709
            .cara(19).vertice(5).z = 0.435
            ' Face 20 mirrors face 13 in y, spanning the full depth along the edge from (-0.27,
            ' 0.514) to (-0.3566, 0.464). It is the last of the 20 faces declared above.
            .cara(20).numero_de_vertices = 4
            .cara(20).vertice(1).x = -0.270000012000515
            .cara(20).vertice(1).y = 0.513826858425752
            .cara(20).vertice(1).z = -0.435
            .cara(20).vertice(2).x = -0.356602552378958
            .cara(20).vertice(2).y = 0.463826858425752
            .cara(20).vertice(2).z = -0.435
            .cara(20).vertice(3).x = -0.356602552378958
            .cara(20).vertice(3).y = 0.463826858425752
            .cara(20).vertice(3).z = 0.435
            .cara(20).vertice(4).x = -0.270000012000515
            .cara(20).vertice(4).y = 0.513826858425752
            .cara(20).vertice(4).z = 0.435
        End With

    End Sub


End Class
