' Registers speaker models for one brand in the shared Models tables, one private shared routine
' per model. Each routine adds 1 to numero_de_modelos_speaker, puts a new Model at that slot of
' speakerModel, and then fills that model through a With block. The fill order is always the same:
' weight and power, then the SPL data read from an embedded text resource, then max SPL, radiator
' type and the seven frequency reductions, and last the enclosure geometry. The geometry is either
' hand-written faces that are afterwards moved, mirrored, rotated or scaled, or for the line array
' a shape generated from four dimensions plus a table of splay angles.
Partial Public Class Models
#Region "oneal"
    ''' <summary>
    ''' Builds a model from a literal polyhedron of 7 faces, then moves every vertex of it. The
    ''' counter is read again on each use, so this routine must not be interleaved with another
    ''' registration routine.
    ''' </summary>
    Private Shared Sub oneal_ola2600()
        ' The counter is incremented before use, so it always holds the index of the last model
        ' added, and the slots start at 1 when the counter starts at 0.
        numero_de_modelos_speaker += 1
        Models.speakerModel(numero_de_modelos_speaker) = New Model("OLA2600")
        With Models.speakerModel(numero_de_modelos_speaker)
            ' The weight is 100 times the shared conversion constant, and every routine in this
            ' file uses the same value.
            .setPesoKg(Constantes.factorLibrasKg * 100)
            .setPowerRating(1300)
            ' The resource text is wrapped in a StringReader so the shared loader can read it line
            ' by line like a file.
            Dim lector As New System.IO.StringReader(My.Resources.oneal_OLA2600)
            ' The loader finds its target by index and not by reference, so it has to run after
            ' the new Model is stored in that slot.
            lee_txt_y_cargalo_a_modelo_caja_numeroVERSION2_SPL(lector, numero_de_modelos_speaker)
            ' The reader is closed at once because nothing after this point reads from the
            ' resource.
            lector.Close()
            ' This is set after the loader runs, so if the loader wrote a max SPL, this call
            ' replaces it.
            .setMaxSpl(99)
            .setTipoRadiador(Model.TIPO_RADIADOR_LINEARRAY)
            ' Slots 1 through 7 of reduccion_frecuencia all get -60. The bound is a local here and
            ' in every other routine, so a change to the slot count has to be made in each of
            ' them.
            Dim freq_puntos = 7
            For freq_as = 1 To freq_puntos
                .reduccion_frecuencia(freq_as) = -60
            Next

            ' The face count must match the faces filled below, because the loops at the end walk
            ' exactly numero_de_caras faces.
            .forma.numero_de_caras = 7
            ' The bottom cap at z = 0 has five vertices. Vertex 4 is an inner point at about
            ' (0.0857, 0.1182), and its z of -3.6E-16 is zero for any practical use.
            .forma.cara(1).numero_de_vertices = 5
            .forma.cara(1).vertice(1).x = 0.2286
            .forma.cara(1).vertice(1).y = 0
            .forma.cara(1).vertice(1).z = 0
            .forma.cara(1).vertice(2).x = 0.2286
            .forma.cara(1).vertice(2).y = 0.2286
            .forma.cara(1).vertice(2).z = 0
            .forma.cara(1).vertice(3).x = 0
            .forma.cara(1).vertice(3).y = 0.2286
            .forma.cara(1).vertice(3).z = 0
            .forma.cara(1).vertice(4).x = 0.085741543013034
            .forma.cara(1).vertice(4).y = 0.11823278014892
            .forma.cara(1).vertice(4).z = -3.60955709766131E-16
            .forma.cara(1).vertice(5).x = 0
            .forma.cara(1).vertice(5).y = 0
            .forma.cara(1).vertice(5).z = 0

            ' The top cap at z = 1.524 has the same five points as the bottom cap, listed in a
            ' different cyclic order.
            .forma.cara(2).numero_de_vertices = 5
            .forma.cara(2).vertice(1).x = 0.2286
            .forma.cara(2).vertice(1).y = 0
            .forma.cara(2).vertice(1).z = 1.524
            .forma.cara(2).vertice(2).x = 0
            .forma.cara(2).vertice(2).y = 0
            .forma.cara(2).vertice(2).z = 1.524
            .forma.cara(2).vertice(3).x = 0.0857415430130405
            .forma.cara(2).vertice(3).y = 0.11823278014892
            .forma.cara(2).vertice(3).z = 1.524
            .forma.cara(2).vertice(4).x = 0
            .forma.cara(2).vertice(4).y = 0.2286
            .forma.cara(2).vertice(4).z = 1.524
            .forma.cara(2).vertice(5).x = 0.2286
            .forma.cara(2).vertice(5).y = 0.2286
            .forma.cara(2).vertice(5).z = 1.524

            ' The side wall lies in the plane x = 0.2286 and spans z from 0 to 1.524.
            .forma.cara(3).numero_de_vertices = 4
            .forma.cara(3).vertice(1).x = 0.2286
            .forma.cara(3).vertice(1).y = 0.2286
            .forma.cara(3).vertice(1).z = 0
            .forma.cara(3).vertice(2).x = 0.2286
            .forma.cara(3).vertice(2).y = 0
            .forma.cara(3).vertice(2).z = 0
            .forma.cara(3).vertice(3).x = 0.2286
            .forma.cara(3).vertice(3).y = 0
            .forma.cara(3).vertice(3).z = 1.524
            .forma.cara(3).vertice(4).x = 0.2286
            .forma.cara(3).vertice(4).y = 0.2286
            .forma.cara(3).vertice(4).z = 1.524

            ' The side wall lies in the plane y = 0.2286.
            .forma.cara(4).numero_de_vertices = 4
            .forma.cara(4).vertice(1).x = 0
            .forma.cara(4).vertice(1).y = 0.2286
            .forma.cara(4).vertice(1).z = 0
            .forma.cara(4).vertice(2).x = 0.2286
            .forma.cara(4).vertice(2).y = 0.2286
            .forma.cara(4).vertice(2).z = 0
            .forma.cara(4).vertice(3).x = 0.2286
            .forma.cara(4).vertice(3).y = 0.2286
            .forma.cara(4).vertice(3).z = 1.524
            .forma.cara(4).vertice(4).x = 0
            .forma.cara(4).vertice(4).y = 0.2286
            .forma.cara(4).vertice(4).z = 1.524

            ' The side wall lies in the plane y = 0.
            .forma.cara(5).numero_de_vertices = 4
            .forma.cara(5).vertice(1).x = 0.2286
            .forma.cara(5).vertice(1).y = 0
            .forma.cara(5).vertice(1).z = 0
            .forma.cara(5).vertice(2).x = 0
            .forma.cara(5).vertice(2).y = 0
            .forma.cara(5).vertice(2).z = 0
            .forma.cara(5).vertice(3).x = 0
            .forma.cara(5).vertice(3).y = 0
            .forma.cara(5).vertice(3).z = 1.524
            .forma.cara(5).vertice(4).x = 0.2286
            .forma.cara(5).vertice(4).y = 0
            .forma.cara(5).vertice(4).z = 1.524

            ' This face joins the corner (0, 0.2286) to the inner point on both caps, and its
            ' bottom inner vertex carries the same near-zero z.
            .forma.cara(6).numero_de_vertices = 4
            .forma.cara(6).vertice(1).x = 0
            .forma.cara(6).vertice(1).y = 0.2286
            .forma.cara(6).vertice(1).z = 1.524
            .forma.cara(6).vertice(2).x = 0.0857415430130405
            .forma.cara(6).vertice(2).y = 0.11823278014892
            .forma.cara(6).vertice(2).z = 1.524
            .forma.cara(6).vertice(3).x = 0.085741543013034
            .forma.cara(6).vertice(3).y = 0.11823278014892
            .forma.cara(6).vertice(3).z = -3.60955709766131E-16
            .forma.cara(6).vertice(4).x = 0
            .forma.cara(6).vertice(4).y = 0.2286
            .forma.cara(6).vertice(4).z = 0

            ' This face closes the notch, running from the inner point back to the origin edge at
            ' x = y = 0.
            .forma.cara(7).numero_de_vertices = 4
            .forma.cara(7).vertice(1).x = 0.0857415430130405
            .forma.cara(7).vertice(1).y = 0.11823278014892
            .forma.cara(7).vertice(1).z = 1.524
            .forma.cara(7).vertice(2).x = 0
            .forma.cara(7).vertice(2).y = 0
            .forma.cara(7).vertice(2).z = 1.524
            .forma.cara(7).vertice(3).x = 0
            .forma.cara(7).vertice(3).y = 0
            .forma.cara(7).vertice(3).z = 0
            .forma.cara(7).vertice(4).x = 0.085741543013034
            .forma.cara(7).vertice(4).y = 0.11823278014892
            .forma.cara(7).vertice(4).z = -3.60955709766131E-16

            ' These steps recentre the box on the origin and mirror it. For example, vertex
            ' (0.2286, 0.2286, 1.524) becomes (-0.2286, 0.1143, 0.762).
            For i = 1 To .forma.numero_de_caras
                For k = 1 To .forma.cara(i).numero_de_vertices
                    .forma.cara(i).vertice(k).x *= -1
                    ' Because 0.762 is half of 1.524, the height range 0 to 1.524 becomes -0.762
                    ' to 0.762.
                    .forma.cara(i).vertice(k).z -= 0.762
                    ' Subtracting 0.1143, which is half of 0.2286, moves y from the range 0 to
                    ' 0.2286 to the range -0.1143 to 0.1143.
                    .forma.cara(i).vertice(k).y -= 0.1143
                Next
            Next

        End With
    End Sub
    ''' <summary>
    ''' This line array model has no literal faces. Its enclosure is generated from dimensions, and
    ''' its splay angles are then listed.
    ''' </summary>
    Private Shared Sub oneal_ola2800()
        Models.numero_de_modelos_speaker += 1
        Models.speakerModel(Models.numero_de_modelos_speaker) = New Model("OLA2800")
        With Models.speakerModel(Models.numero_de_modelos_speaker)
            .setPesoKg(Constantes.factorLibrasKg * 100)
            .setPowerRating(1300)
            Dim lector As New System.IO.StringReader(My.Resources.oneal_OLA2800)
            lee_txt_y_cargalo_a_modelo_caja_numeroVERSION2_SPL(lector, numero_de_modelos_speaker)
            lector.Close()
            ' Max SPL is set after the resource is loaded, as in the other routines.
            .setMaxSpl(112)
            .setTipoRadiador(Model.TIPO_RADIADOR_LINEARRAY)
            Dim freq_puntos = 7
            For freq_as = 1 To freq_puntos
                .reduccion_frecuencia(freq_as) = -60
            Next

            ' The radiating vertex is placed at the origin on all three axes before the shape is
            ' generated.
            .forma.vertice_radiante.y = 0.0
            .forma.vertice_radiante.x = 0.0
            .forma.vertice_radiante.z = 0.0

            ' The four arguments go in the order the method name gives: 0.86, 0.29, 0.49 and 0.17.
            .autoCrearFormaLineArray_ancho_alto_profundidad_altoTrasero(0.86, 0.29, 0.49, 0.17)
            ' These overhang vertices are assigned after the shape generation, so these values win
            ' over any the generator set. The upper and lower vertices sit at z = +0.145 and z =
            ' -0.145, and both have x = 0.
            .forma.verticeSuperiorDeVolado.z = 0.145
            .forma.verticeInferiorDeVolado.z = -0.145
            .forma.verticeSuperiorDeVolado.x = 0
            .forma.verticeInferiorDeVolado.x = 0

            ' numeroDeAngulamientos must equal the number of filled angle slots, which are 1 to 8
            ' here.
            .numeroDeAngulamientos = 8
            ' The angles fall by 1 per step from 0 to -6, and the last step drops by 1.5 to reach
            ' -7.5.
            .angulacionLineArray(1) = 0.0
            .angulacionLineArray(2) = -1.0
            .angulacionLineArray(3) = -2.0
            .angulacionLineArray(4) = -3.0
            .angulacionLineArray(5) = -4.0
            .angulacionLineArray(6) = -5.0
            .angulacionLineArray(7) = -6.0
            .angulacionLineArray(8) = -7.5

        End With
    End Sub
    ''' <summary>
    ''' Builds a sub model from an 8-face prism with beveled front corners, then moves each vertex
    ''' and passes it through a z rotation.
    ''' </summary>
    Private Shared Sub oneal_opb3600l()
        Models.numero_de_modelos_speaker += 1
        Models.speakerModel(Models.numero_de_modelos_speaker) = New Model("OPB3600")
        ' Of the routines in this file, only the two sub models call setUrlInfo.
        With Models.speakerModel(Models.numero_de_modelos_speaker)
            .setPesoKg(Constantes.factorLibrasKg * 100)
            .setPowerRating(1300)
            .setUrlInfo("http://www.oneal.com.br/produtos")
            Dim lector As New System.IO.StringReader(My.Resources.oneal_OPB2600L)
            lee_txt_y_cargalo_a_modelo_caja_numeroVERSION2_SPL(lector, numero_de_modelos_speaker)
            lector.Close()
            .setMaxSpl(104.4)
            ' The radiator type is the sub type here, where the OLA models use the line array
            ' type.
            .setTipoRadiador(Model.TIPO_RADIADOR_SUBBAJO)
            Dim freq_puntos = 7
            For freq_as = 1 To freq_puntos
                .reduccion_frecuencia(freq_as) = -60
            Next

            ' The 8 faces are four sides, two bevels and two hexagonal caps. The vertical extent
            ' runs from z = 0 to z = 0.66.
            .forma.numero_de_caras = 8
            .forma.cara(1).numero_de_vertices = 4
            ' The back face lies in the plane y = -0.37 and runs from x = -0.1 to x = 0.11. The
            ' -0.0999999999999999 values are -0.1 to within rounding.
            .forma.cara(1).vertice(1).x = 0.11
            .forma.cara(1).vertice(1).y = -0.37
            .forma.cara(1).vertice(1).z = 0
            .forma.cara(1).vertice(2).x = -0.0999999999999999
            .forma.cara(1).vertice(2).y = -0.37
            .forma.cara(1).vertice(2).z = 0
            .forma.cara(1).vertice(3).x = -0.0999999999999999
            .forma.cara(1).vertice(3).y = -0.37
            .forma.cara(1).vertice(3).z = 0.66
            .forma.cara(1).vertice(4).x = 0.11
            .forma.cara(1).vertice(4).y = -0.37
            .forma.cara(1).vertice(4).z = 0.66

            ' The top cap is a hexagon at z = 0.66. Its front edge runs at y near 0 between x =
            ' -0.07 and x = 0.08, and the corners are cut back to y = -0.03.
            .forma.cara(2).numero_de_vertices = 6
            .forma.cara(2).vertice(1).x = -0.07
            .forma.cara(2).vertice(1).y = -8.45989944764369E-18
            .forma.cara(2).vertice(1).z = 0.66
            .forma.cara(2).vertice(2).x = 0.08
            .forma.cara(2).vertice(2).y = 2.39697151016571E-17
            .forma.cara(2).vertice(2).z = 0.66
            .forma.cara(2).vertice(3).x = 0.11
            .forma.cara(2).vertice(3).y = -0.03
            .forma.cara(2).vertice(3).z = 0.66
            .forma.cara(2).vertice(4).x = 0.11
            .forma.cara(2).vertice(4).y = -0.37
            .forma.cara(2).vertice(4).z = 0.66
            .forma.cara(2).vertice(5).x = -0.0999999999999999
            .forma.cara(2).vertice(5).y = -0.37
            .forma.cara(2).vertice(5).z = 0.66
            .forma.cara(2).vertice(6).x = -0.1
            .forma.cara(2).vertice(6).y = -0.03
            .forma.cara(2).vertice(6).z = 0.66

            ' The side wall lies in the plane x = 0.11 and covers y from -0.37 to -0.03.
            .forma.cara(3).numero_de_vertices = 4
            .forma.cara(3).vertice(1).x = 0.11
            .forma.cara(3).vertice(1).y = -0.03
            .forma.cara(3).vertice(1).z = 0
            .forma.cara(3).vertice(2).x = 0.11
            .forma.cara(3).vertice(2).y = -0.37
            .forma.cara(3).vertice(2).z = 0
            .forma.cara(3).vertice(3).x = 0.11
            .forma.cara(3).vertice(3).y = -0.37
            .forma.cara(3).vertice(3).z = 0.66
            .forma.cara(3).vertice(4).x = 0.11
            .forma.cara(3).vertice(4).y = -0.03
            .forma.cara(3).vertice(4).z = 0.66

            ' This bevel joins the front edge at (0.08, ~0) to the side at (0.11, -0.03).
            .forma.cara(4).numero_de_vertices = 4
            .forma.cara(4).vertice(1).x = 0.08
            .forma.cara(4).vertice(1).y = 2.39697151016571E-17
            .forma.cara(4).vertice(1).z = 0
            .forma.cara(4).vertice(2).x = 0.11
            .forma.cara(4).vertice(2).y = -0.03
            .forma.cara(4).vertice(2).z = 0
            .forma.cara(4).vertice(3).x = 0.11
            .forma.cara(4).vertice(3).y = -0.03
            .forma.cara(4).vertice(3).z = 0.66
            .forma.cara(4).vertice(4).x = 0.08
            .forma.cara(4).vertice(4).y = 2.39697151016571E-17
            .forma.cara(4).vertice(4).z = 0.66

            ' The front face spans x from -0.07 to 0.08 at a y within 1E-16 of zero.
            .forma.cara(5).numero_de_vertices = 4
            .forma.cara(5).vertice(1).x = -0.07
            .forma.cara(5).vertice(1).y = -8.45989944764369E-18
            .forma.cara(5).vertice(1).z = 0
            .forma.cara(5).vertice(2).x = 0.08
            .forma.cara(5).vertice(2).y = 2.39697151016571E-17
            .forma.cara(5).vertice(2).z = 0
            .forma.cara(5).vertice(3).x = 0.08
            .forma.cara(5).vertice(3).y = 2.39697151016571E-17
            .forma.cara(5).vertice(3).z = 0.66
            .forma.cara(5).vertice(4).x = -0.07
            .forma.cara(5).vertice(4).y = -8.45989944764369E-18
            .forma.cara(5).vertice(4).z = 0.66

            ' This bevel is the mirror of the other one. It joins (-0.1, -0.03) to (-0.07, ~0).
            .forma.cara(6).numero_de_vertices = 4
            .forma.cara(6).vertice(1).x = -0.1
            .forma.cara(6).vertice(1).y = -0.03
            .forma.cara(6).vertice(1).z = 0
            .forma.cara(6).vertice(2).x = -0.07
            .forma.cara(6).vertice(2).y = -8.45989944764369E-18
            .forma.cara(6).vertice(2).z = 0
            .forma.cara(6).vertice(3).x = -0.07
            .forma.cara(6).vertice(3).y = -8.45989944764369E-18
            .forma.cara(6).vertice(3).z = 0.66
            .forma.cara(6).vertice(4).x = -0.1
            .forma.cara(6).vertice(4).y = -0.03
            .forma.cara(6).vertice(4).z = 0.66

            ' The bottom cap is the same hexagon at z = 0, listed starting from a different
            ' corner.
            .forma.cara(7).numero_de_vertices = 6
            .forma.cara(7).vertice(1).x = -0.1
            .forma.cara(7).vertice(1).y = -0.03
            .forma.cara(7).vertice(1).z = 0
            .forma.cara(7).vertice(2).x = -0.0999999999999999
            .forma.cara(7).vertice(2).y = -0.37
            .forma.cara(7).vertice(2).z = 0
            .forma.cara(7).vertice(3).x = 0.11
            .forma.cara(7).vertice(3).y = -0.37
            .forma.cara(7).vertice(3).z = 0
            .forma.cara(7).vertice(4).x = 0.11
            .forma.cara(7).vertice(4).y = -0.03
            .forma.cara(7).vertice(4).z = 0
            .forma.cara(7).vertice(5).x = 0.08
            .forma.cara(7).vertice(5).y = 2.39697151016571E-17
            .forma.cara(7).vertice(5).z = 0
            .forma.cara(7).vertice(6).x = -0.07
            .forma.cara(7).vertice(6).y = -8.45989944764369E-18
            .forma.cara(7).vertice(6).z = 0

            ' The other side wall lies at x = -0.1 and closes the prism.
            .forma.cara(8).numero_de_vertices = 4
            .forma.cara(8).vertice(1).x = -0.0999999999999999
            .forma.cara(8).vertice(1).y = -0.37
            .forma.cara(8).vertice(1).z = 0
            .forma.cara(8).vertice(2).x = -0.1
            .forma.cara(8).vertice(2).y = -0.03
            .forma.cara(8).vertice(2).z = 0
            .forma.cara(8).vertice(3).x = -0.1
            .forma.cara(8).vertice(3).y = -0.03
            .forma.cara(8).vertice(3).z = 0.66
            .forma.cara(8).vertice(4).x = -0.0999999999999999
            .forma.cara(8).vertice(4).y = -0.37
            .forma.cara(8).vertice(4).z = 0.66

            ' For each vertex, z is shifted first and the rotation follows, so the rotation acts
            ' on the vertex that is already centred.
            For i = 1 To .forma.numero_de_caras
                For k = 1 To .forma.cara(i).numero_de_vertices
                    ' Subtracting half of 0.66 maps the height range 0 to 0.66 onto -0.33 to 0.33.
                    .forma.cara(i).vertice(k).z -= 0.33
                    ' The rotation routine returns a vertex, and that result is written back into
                    ' the same slot. Without the assignment the call would have no effect on the
                    ' shape.
                    .forma.cara(i).vertice(k) = Calculador.rotar_en_z(.forma.cara(i).vertice(k), -90)
                Next
            Next

        End With
    End Sub
    ''' <summary>
    ''' This is the same prism as OPB3600 with the same shift and rotation, and then it is stretched
    ''' on each axis.
    ''' </summary>
    Private Shared Sub oneal_opb3800l()
        Models.numero_de_modelos_speaker += 1
        Models.speakerModel(Models.numero_de_modelos_speaker) = New Model("OPB3800")
        With Models.speakerModel(Models.numero_de_modelos_speaker)
            .setPesoKg(Constantes.factorLibrasKg * 100)
            .setPowerRating(1300)
            .setUrlInfo("http://www.oneal.com.br/produtos")
            ' Unlike OPB3600, this routine reads its own resource, whose name matches the model.
            Dim lector As New System.IO.StringReader(My.Resources.oneal_OPB3800L)
            lee_txt_y_cargalo_a_modelo_caja_numeroVERSION2_SPL(lector, numero_de_modelos_speaker)
            lector.Close()
            ' The max SPL is 109.3, against 104.4 for OPB3600.
            .setMaxSpl(109.3)
            .setTipoRadiador(Model.TIPO_RADIADOR_SUBBAJO)
            Dim freq_puntos = 7
            For freq_as = 1 To freq_puntos
                .reduccion_frecuencia(freq_as) = -60
            Next

            ' This face table matches the OPB3600 table value for value, so a geometry change to
            ' one model has to be copied into the other.
            .forma.numero_de_caras = 8
            .forma.cara(1).numero_de_vertices = 4
            .forma.cara(1).vertice(1).x = 0.11
            .forma.cara(1).vertice(1).y = -0.37
            .forma.cara(1).vertice(1).z = 0
            .forma.cara(1).vertice(2).x = -0.0999999999999999
            .forma.cara(1).vertice(2).y = -0.37
            .forma.cara(1).vertice(2).z = 0
            .forma.cara(1).vertice(3).x = -0.0999999999999999
            .forma.cara(1).vertice(3).y = -0.37
            .forma.cara(1).vertice(3).z = 0.66
            .forma.cara(1).vertice(4).x = 0.11
            .forma.cara(1).vertice(4).y = -0.37
            .forma.cara(1).vertice(4).z = 0.66

            .forma.cara(2).numero_de_vertices = 6
            .forma.cara(2).vertice(1).x = -0.07
            .forma.cara(2).vertice(1).y = -8.45989944764369E-18
            .forma.cara(2).vertice(1).z = 0.66
            .forma.cara(2).vertice(2).x = 0.08
            .forma.cara(2).vertice(2).y = 2.39697151016571E-17
            .forma.cara(2).vertice(2).z = 0.66
            .forma.cara(2).vertice(3).x = 0.11
            .forma.cara(2).vertice(3).y = -0.03
            .forma.cara(2).vertice(3).z = 0.66
            .forma.cara(2).vertice(4).x = 0.11
            .forma.cara(2).vertice(4).y = -0.37
            .forma.cara(2).vertice(4).z = 0.66
            .forma.cara(2).vertice(5).x = -0.0999999999999999
            .forma.cara(2).vertice(5).y = -0.37
            .forma.cara(2).vertice(5).z = 0.66
            .forma.cara(2).vertice(6).x = -0.1
            .forma.cara(2).vertice(6).y = -0.03
            .forma.cara(2).vertice(6).z = 0.66

            .forma.cara(3).numero_de_vertices = 4
            .forma.cara(3).vertice(1).x = 0.11
            .forma.cara(3).vertice(1).y = -0.03
            .forma.cara(3).vertice(1).z = 0
            .forma.cara(3).vertice(2).x = 0.11
            .forma.cara(3).vertice(2).y = -0.37
            .forma.cara(3).vertice(2).z = 0
            .forma.cara(3).vertice(3).x = 0.11
            .forma.cara(3).vertice(3).y = -0.37
            .forma.cara(3).vertice(3).z = 0.66
            .forma.cara(3).vertice(4).x = 0.11
            .forma.cara(3).vertice(4).y = -0.03
            .forma.cara(3).vertice(4).z = 0.66

            .forma.cara(4).numero_de_vertices = 4
            .forma.cara(4).vertice(1).x = 0.08
            .forma.cara(4).vertice(1).y = 2.39697151016571E-17
            .forma.cara(4).vertice(1).z = 0
            .forma.cara(4).vertice(2).x = 0.11
            .forma.cara(4).vertice(2).y = -0.03
            .forma.cara(4).vertice(2).z = 0
            .forma.cara(4).vertice(3).x = 0.11
            .forma.cara(4).vertice(3).y = -0.03
            .forma.cara(4).vertice(3).z = 0.66
            .forma.cara(4).vertice(4).x = 0.08
            .forma.cara(4).vertice(4).y = 2.39697151016571E-17
            .forma.cara(4).vertice(4).z = 0.66

            .forma.cara(5).numero_de_vertices = 4
            .forma.cara(5).vertice(1).x = -0.07
            .forma.cara(5).vertice(1).y = -8.45989944764369E-18
            .forma.cara(5).vertice(1).z = 0
            .forma.cara(5).vertice(2).x = 0.08
            .forma.cara(5).vertice(2).y = 2.39697151016571E-17
            .forma.cara(5).vertice(2).z = 0
            .forma.cara(5).vertice(3).x = 0.08
            .forma.cara(5).vertice(3).y = 2.39697151016571E-17
            .forma.cara(5).vertice(3).z = 0.66
            .forma.cara(5).vertice(4).x = -0.07
            .forma.cara(5).vertice(4).y = -8.45989944764369E-18
            .forma.cara(5).vertice(4).z = 0.66

            .forma.cara(6).numero_de_vertices = 4
            .forma.cara(6).vertice(1).x = -0.1
            .forma.cara(6).vertice(1).y = -0.03
            .forma.cara(6).vertice(1).z = 0
            .forma.cara(6).vertice(2).x = -0.07
            .forma.cara(6).vertice(2).y = -8.45989944764369E-18
            .forma.cara(6).vertice(2).z = 0
            .forma.cara(6).vertice(3).x = -0.07
            .forma.cara(6).vertice(3).y = -8.45989944764369E-18
            .forma.cara(6).vertice(3).z = 0.66
            .forma.cara(6).vertice(4).x = -0.1
            .forma.cara(6).vertice(4).y = -0.03
            .forma.cara(6).vertice(4).z = 0.66

            .forma.cara(7).numero_de_vertices = 6
            .forma.cara(7).vertice(1).x = -0.1
            .forma.cara(7).vertice(1).y = -0.03
            .forma.cara(7).vertice(1).z = 0
            .forma.cara(7).vertice(2).x = -0.0999999999999999
            .forma.cara(7).vertice(2).y = -0.37
            .forma.cara(7).vertice(2).z = 0
            .forma.cara(7).vertice(3).x = 0.11
            .forma.cara(7).vertice(3).y = -0.37
            .forma.cara(7).vertice(3).z = 0
            .forma.cara(7).vertice(4).x = 0.11
            .forma.cara(7).vertice(4).y = -0.03
            .forma.cara(7).vertice(4).z = 0
            .forma.cara(7).vertice(5).x = 0.08
            .forma.cara(7).vertice(5).y = 2.39697151016571E-17
            .forma.cara(7).vertice(5).z = 0
            .forma.cara(7).vertice(6).x = -0.07
            .forma.cara(7).vertice(6).y = -8.45989944764369E-18
            .forma.cara(7).vertice(6).z = 0

            .forma.cara(8).numero_de_vertices = 4
            .forma.cara(8).vertice(1).x = -0.0999999999999999
            .forma.cara(8).vertice(1).y = -0.37
            .forma.cara(8).vertice(1).z = 0
            .forma.cara(8).vertice(2).x = -0.1
            .forma.cara(8).vertice(2).y = -0.03
            .forma.cara(8).vertice(2).z = 0
            .forma.cara(8).vertice(3).x = -0.1
            .forma.cara(8).vertice(3).y = -0.03
            .forma.cara(8).vertice(3).z = 0.66
            .forma.cara(8).vertice(4).x = -0.0999999999999999
            .forma.cara(8).vertice(4).y = -0.37
            .forma.cara(8).vertice(4).z = 0.66

            ' Centring and rotation run here just as in OPB3600, and they must finish before the
            ' scaling loop starts.
            For i = 1 To .forma.numero_de_caras
                For k = 1 To .forma.cara(i).numero_de_vertices
                    .forma.cara(i).vertice(k).z -= 0.33
                    .forma.cara(i).vertice(k) = Calculador.rotar_en_z(.forma.cara(i).vertice(k), -90)
                Next
            Next

            ' Scaling comes after the rotation, so the factors apply to the rotated axes and not
            ' to the axes of the table above.
            For i = 1 To .forma.numero_de_caras
                For k = 1 To .forma.cara(i).numero_de_vertices
                    ' The factors are 1.42, 1.25 and 1.21 for x, y and z. Scaling about the origin
                    ' keeps the centred shape centred. For example, a vertex left at z = 0.33 ends
                    ' at 0.33 × 1.21 = 0.3993.
                    .forma.cara(i).vertice(k).x *= 1.42
                    .forma.cara(i).vertice(k).y *= 1.25
                    .forma.cara(i).vertice(k).z *= 1.21
                Next
            Next
        End With
    End Sub
#End Region
End Class
