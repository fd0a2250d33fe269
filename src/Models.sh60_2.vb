' Registers the "SH60 2" speaker as the next entry of the shared speakerModel array and builds its
' 3D shape by hand. The shared counter numero_de_modelos_speaker picks the slot, and that same
' index is stored on the model and passed to lee_txt_y_cargalo_a_modelo_caja_numero, which reads
' the embedded sh60_2 text resource into that slot. The shape is a 2D outline extruded between z =
' +0.3556 and z = -0.3556, so the box is 0.7112 deep in z. The outline has two mirror-image
' sections, one at positive y and one at negative y, described as 14 polygon faces.
Imports OpenTK
Imports OpenTK.Graphics.OpenGL

Partial Public Class Models
    ''' <summary>
    ''' Must be called only once per registration, because every call claims a new slot by advancing
    ''' the shared counter, even if the model is already present.
    ''' </summary>
    Private Shared Sub sh60_2()

        ' The counter is advanced before it is read, so the counter always ends equal to the
        ' highest slot in use and earlier entries are never overwritten. If it starts at 0, this
        ' model lands in slot 1.
        numero_de_modelos_speaker = numero_de_modelos_speaker + 1
        Dim i As Integer = numero_de_modelos_speaker

        speakerModel(i) = New Model("SH60 2")
        ' The weight is given as 127 and multiplied by Constantes.factorLibrasKg before it is
        ' stored through setPesoKg.
        speakerModel(i).setPesoKg((Constantes.factorLibrasKg * 127))
        speakerModel(i).setPowerRating(1000)
        ' Stores the model's own slot index so that code holding only the Model object can find
        ' its position in speakerModel.
        speakerModel(i).numeroDeListaEnDirect = i
        speakerModel(i).setMaxSpl(143.5)
        ' Cluster type and base model name together tie this entry to the "SH60" base model as its
        ' two-section cluster variant, matching the two mirrored sections built below.
        speakerModel(i).setTipoCluster(Model.CLUSTER_2)
        speakerModel(i).nombreModeloBaseDeCluster = "SH60"

        ' The resource text is wrapped in a StringReader so the loader can read it line by line
        ' like a file. The loader fills slot i, so the slot must already hold the Model created
        ' above.
        Dim reader As New System.IO.StringReader(My.Resources.sh60_2)
        Call lee_txt_y_cargalo_a_modelo_caja_numero(reader, i)
        ' The reader is closed only after the loader returns.
        reader.Close()

        ' The shape is assigned after the resource load. If the loader also writes forma, these
        ' hard-coded values win.
        With speakerModel(i)
            With .forma
                ' vertice_radiante sits on the symmetry plane y = 0, z = 0 at x = -0.77, a little
                ' beyond the rearmost outline point at x ≈ -0.689.
                .vertice_radiante.y = 0
                .vertice_radiante.x = -0.77
                .vertice_radiante.z = 0
                ' This count must equal the number of cara entries filled below (1 through 14).
                ' Faces are indexed from 1, and each face's vertices are indexed from 1 up to its
                ' numero_de_vertices.
                .numero_de_caras = 14

                ' The side faces are quads that join one outline edge at z = +0.3556 to the same
                ' edge at z = -0.3556. This one spans from (-0.3556, 0.6523) to (-0.4216, 0.6142),
                ' an edge about 0.0762 long: dx 0.066, dy 0.0381.
                .cara(1).numero_de_vertices = 4
                .cara(1).vertice(1).x = -0.355599990482709
                .cara(1).vertice(1).y = 0.65227863388377
                .cara(1).vertice(1).Z = 0.3556
                .cara(1).vertice(2).x = -0.421591126251083
                .cara(1).vertice(2).y = 0.61417863388377
                .cara(1).vertice(2).Z = 0.3556
                .cara(1).vertice(3).x = -0.421591126251083
                .cara(1).vertice(3).y = 0.61417863388377
                .cara(1).vertice(3).Z = -0.3556
                .cara(1).vertice(4).x = -0.355599990482709
                .cara(1).vertice(4).y = 0.65227863388377
                .cara(1).vertice(4).Z = -0.3556

                ' Front outline of the upper section at z = +0.3556, a 7-point polygon. Values
                ' such as 9.5E-09 and -3.2E-17 are effectively zero. The point (-0.0660, -0.0017)
                ' lies slightly below y = 0, so this outline crosses the mirror line a little near
                ' the seam.
                .cara(2).numero_de_vertices = 7
                .cara(2).vertice(1).x = -0.421591126251083
                .cara(2).vertice(1).y = 0.61417863388377
                .cara(2).vertice(1).Z = 0.3556
                .cara(2).vertice(2).x = -0.355599990482709
                .cara(2).vertice(2).y = 0.65227863388377
                .cara(2).vertice(2).Z = 0.3556
                .cara(2).vertice(3).x = 9.51729084430752E-09
                .cara(2).vertice(3).y = 0.0363613667122768
                .cara(2).vertice(3).Z = 0.3556
                .cara(2).vertice(4).x = -0.0629797250610161
                .cara(2).vertice(4).y = -3.20771187389823E-17
                .cara(2).vertice(4).Z = 0.3556
                .cara(2).vertice(5).x = -0.0659911262510832
                .cara(2).vertice(5).y = -0.00173863328772322
                .cara(2).vertice(5).Z = 0.3556
                .cara(2).vertice(6).x = -0.616741168015003
                .cara(2).vertice(6).y = 0.00730842131806771
                .cara(2).vertice(6).Z = 0.3556
                .cara(2).vertice(7).x = -0.689131168015003
                .cara(2).vertice(7).y = 0.132691579277979
                .cara(2).vertice(7).Z = 0.3556

                ' Upper back-slope wall, from (-0.4216, 0.6142) down to (-0.6891, 0.1327). Its
                ' length is about 0.551: sqrt(0.2675² + 0.4815²).
                .cara(3).numero_de_vertices = 4
                .cara(3).vertice(1).x = -0.421591126251083
                .cara(3).vertice(1).y = 0.61417863388377
                .cara(3).vertice(1).Z = 0.3556
                .cara(3).vertice(2).x = -0.689131168015003
                .cara(3).vertice(2).y = 0.132691579277979
                .cara(3).vertice(2).Z = 0.3556
                .cara(3).vertice(3).x = -0.689131168015003
                .cara(3).vertice(3).y = 0.132691579277979
                .cara(3).vertice(3).Z = -0.3556
                .cara(3).vertice(4).x = -0.421591126251083
                .cara(3).vertice(4).y = 0.61417863388377
                .cara(3).vertice(4).Z = -0.3556

                ' Front outline of the lower section. It is face 2 with every y negated and the
                ' same point order, so the two sections stay symmetric about y = 0.
                .cara(4).numero_de_vertices = 7
                .cara(4).vertice(1).x = -0.421591126251083
                .cara(4).vertice(1).y = -0.61417863388377
                .cara(4).vertice(1).Z = 0.3556
                .cara(4).vertice(2).x = -0.355599990482708
                .cara(4).vertice(2).y = -0.65227863388377
                .cara(4).vertice(2).Z = 0.3556
                .cara(4).vertice(3).x = 9.51729084430752E-09
                .cara(4).vertice(3).y = -0.0363613667122767
                .cara(4).vertice(3).Z = 0.3556
                .cara(4).vertice(4).x = -0.0629797250610161
                .cara(4).vertice(4).y = -3.20771187389823E-17
                .cara(4).vertice(4).Z = 0.3556
                .cara(4).vertice(5).x = -0.0659911262510832
                .cara(4).vertice(5).y = 0.00173863328772315
                .cara(4).vertice(5).Z = 0.3556
                .cara(4).vertice(6).x = -0.616741168015003
                .cara(4).vertice(6).y = -0.00730842131806771
                .cara(4).vertice(6).Z = 0.3556
                .cara(4).vertice(7).x = -0.689131168015003
                .cara(4).vertice(7).y = -0.132691579277979
                .cara(4).vertice(7).Z = 0.3556

                ' Lower counterpart of face 1, with y negated.
                .cara(5).numero_de_vertices = 4
                .cara(5).vertice(1).x = -0.355599990482708
                .cara(5).vertice(1).y = -0.65227863388377
                .cara(5).vertice(1).Z = 0.3556
                .cara(5).vertice(2).x = -0.421591126251083
                .cara(5).vertice(2).y = -0.61417863388377
                .cara(5).vertice(2).Z = 0.3556
                .cara(5).vertice(3).x = -0.421591126251083
                .cara(5).vertice(3).y = -0.61417863388377
                .cara(5).vertice(3).Z = -0.3556
                .cara(5).vertice(4).x = -0.355599990482708
                .cara(5).vertice(4).y = -0.65227863388377
                .cara(5).vertice(4).Z = -0.3556

                ' Lower counterpart of face 9. It joins (-0.6891, -0.1327) to (-0.6167, -0.0073),
                ' starting from the -z side instead of the +z side.
                .cara(6).numero_de_vertices = 4
                .cara(6).vertice(1).x = -0.689131168015003
                .cara(6).vertice(1).y = -0.132691579277979
                .cara(6).vertice(1).Z = -0.3556
                .cara(6).vertice(2).x = -0.689131168015003
                .cara(6).vertice(2).y = -0.132691579277979
                .cara(6).vertice(2).Z = 0.3556
                .cara(6).vertice(3).x = -0.616741168015003
                .cara(6).vertice(3).y = -0.00730842131806771
                .cara(6).vertice(3).Z = 0.3556
                .cara(6).vertice(4).x = -0.616741168015003
                .cara(6).vertice(4).y = -0.00730842131806771
                .cara(6).vertice(4).Z = -0.3556

                ' Lower counterpart of face 3, the long rear slope of the lower section.
                .cara(7).numero_de_vertices = 4
                .cara(7).vertice(1).x = -0.689131168015003
                .cara(7).vertice(1).y = -0.132691579277979
                .cara(7).vertice(1).Z = 0.3556
                .cara(7).vertice(2).x = -0.689131168015003
                .cara(7).vertice(2).y = -0.132691579277979
                .cara(7).vertice(2).Z = -0.3556
                .cara(7).vertice(3).x = -0.421591126251083
                .cara(7).vertice(3).y = -0.61417863388377
                .cara(7).vertice(3).Z = -0.3556
                .cara(7).vertice(4).x = -0.421591126251083
                .cara(7).vertice(4).y = -0.61417863388377
                .cara(7).vertice(4).Z = 0.3556

                ' Back outline of the upper section at z = -0.3556. It lists 6 points, leaving out
                ' the (-0.0630, 0) point that face 2 includes on the front.
                .cara(8).numero_de_vertices = 6
                .cara(8).vertice(1).x = -0.689131168015003
                .cara(8).vertice(1).y = 0.132691579277979
                .cara(8).vertice(1).Z = -0.3556
                .cara(8).vertice(2).x = -0.616741168015003
                .cara(8).vertice(2).y = 0.00730842131806771
                .cara(8).vertice(2).Z = -0.3556
                .cara(8).vertice(3).x = -0.0659911262510832
                .cara(8).vertice(3).y = -0.00173863328772322
                .cara(8).vertice(3).Z = -0.3556
                .cara(8).vertice(4).x = 9.51729084430752E-09
                .cara(8).vertice(4).y = 0.0363613667122768
                .cara(8).vertice(4).Z = -0.3556
                .cara(8).vertice(5).x = -0.355599990482709
                .cara(8).vertice(5).y = 0.65227863388377
                .cara(8).vertice(5).Z = -0.3556
                .cara(8).vertice(6).x = -0.421591126251083
                .cara(8).vertice(6).y = 0.61417863388377
                .cara(8).vertice(6).Z = -0.3556

                ' Short rear wall of the upper section, from (-0.6167, 0.0073) to (-0.6891,
                ' 0.1327), about 0.145 long.
                .cara(9).numero_de_vertices = 4
                .cara(9).vertice(1).x = -0.616741168015003
                .cara(9).vertice(1).y = 0.00730842131806771
                .cara(9).vertice(1).Z = -0.3556
                .cara(9).vertice(2).x = -0.689131168015003
                .cara(9).vertice(2).y = 0.132691579277979
                .cara(9).vertice(2).Z = -0.3556
                .cara(9).vertice(3).x = -0.689131168015003
                .cara(9).vertice(3).y = 0.132691579277979
                .cara(9).vertice(3).Z = 0.3556
                .cara(9).vertice(4).x = -0.616741168015003
                .cara(9).vertice(4).y = 0.00730842131806771
                .cara(9).vertice(4).Z = 0.3556

                ' Long front wall of the upper section, from (0, 0.0364) to (-0.3556, 0.6523). Its
                ' length is sqrt(0.3556² + 0.6159²) ≈ 0.7112, the same as the z depth, so this
                ' wall is a 0.7112 × 0.7112 square.
                .cara(10).numero_de_vertices = 4
                .cara(10).vertice(1).x = 9.51729084430752E-09
                .cara(10).vertice(1).y = 0.0363613667122768
                .cara(10).vertice(1).Z = 0.3556
                .cara(10).vertice(2).x = -0.355599990482709
                .cara(10).vertice(2).y = 0.65227863388377
                .cara(10).vertice(2).Z = 0.3556
                .cara(10).vertice(3).x = -0.355599990482709
                .cara(10).vertice(3).y = 0.65227863388377
                .cara(10).vertice(3).Z = -0.3556
                .cara(10).vertice(4).x = 9.51729084430752E-09
                .cara(10).vertice(4).y = 0.0363613667122768
                .cara(10).vertice(4).Z = -0.3556

                ' Mirror of face 10, the lower section's front wall, with y negated.
                .cara(11).numero_de_vertices = 4
                .cara(11).vertice(1).x = 9.51729084430752E-09
                .cara(11).vertice(1).y = -0.0363613667122767
                .cara(11).vertice(1).Z = 0.3556
                .cara(11).vertice(2).x = -0.355599990482708
                .cara(11).vertice(2).y = -0.65227863388377
                .cara(11).vertice(2).Z = 0.3556
                .cara(11).vertice(3).x = -0.355599990482708
                .cara(11).vertice(3).y = -0.65227863388377
                .cara(11).vertice(3).Z = -0.3556
                .cara(11).vertice(4).x = 9.51729084430752E-09
                .cara(11).vertice(4).y = -0.0363613667122767
                .cara(11).vertice(4).Z = -0.3556

                ' Seam face of the upper section. It has three points on the +z side but only two
                ' on the -z side, so it is a 5-vertex polygon rather than a quad.
                .cara(12).numero_de_vertices = 5
                .cara(12).vertice(1).x = -0.0659911262510832
                .cara(12).vertice(1).y = -0.00173863328772322
                .cara(12).vertice(1).Z = 0.3556
                .cara(12).vertice(2).x = -0.0629797250610161
                .cara(12).vertice(2).y = -3.20771187389823E-17
                .cara(12).vertice(2).Z = 0.3556
                .cara(12).vertice(3).x = 9.51729084430752E-09
                .cara(12).vertice(3).y = 0.0363613667122768
                .cara(12).vertice(3).Z = 0.3556
                .cara(12).vertice(4).x = 9.51729084430752E-09
                .cara(12).vertice(4).y = 0.0363613667122768
                .cara(12).vertice(4).Z = -0.3556
                .cara(12).vertice(5).x = -0.0659911262510832
                .cara(12).vertice(5).y = -0.00173863328772322
                .cara(12).vertice(5).Z = -0.3556

                ' Mirror of face 12 for the lower section. Its y values have the opposite sign, so
                ' it touches the (-0.0630, 0) point shared with face 12.
                .cara(13).numero_de_vertices = 5
                .cara(13).vertice(1).x = -0.0659911262510832
                .cara(13).vertice(1).y = 0.00173863328772315
                .cara(13).vertice(1).Z = 0.3556
                .cara(13).vertice(2).x = -0.0629797250610161
                .cara(13).vertice(2).y = -3.20771187389823E-17
                .cara(13).vertice(2).Z = 0.3556
                .cara(13).vertice(3).x = 9.51729084430752E-09
                .cara(13).vertice(3).y = -0.0363613667122767
                .cara(13).vertice(3).Z = 0.3556
                .cara(13).vertice(4).x = 9.51729084430752E-09
                .cara(13).vertice(4).y = -0.0363613667122767
                .cara(13).vertice(4).Z = -0.3556
                .cara(13).vertice(5).x = -0.0659911262510832
                .cara(13).vertice(5).y = 0.00173863328772315
                .cara(13).vertice(5).Z = -0.3556

                ' Back outline of the lower section at z = -0.3556, the y-mirror of face 8. With
                ' this face, each of the seven upper-section faces has one lower counterpart.
                .cara(14).numero_de_vertices = 6
                .cara(14).vertice(1).x = -0.421591126251083
                .cara(14).vertice(1).y = -0.61417863388377
                .cara(14).vertice(1).Z = -0.3556
                .cara(14).vertice(2).x = -0.689131168015003
                .cara(14).vertice(2).y = -0.132691579277979
                .cara(14).vertice(2).Z = -0.3556
                .cara(14).vertice(3).x = -0.616741168015003
                .cara(14).vertice(3).y = -0.00730842131806771
                .cara(14).vertice(3).Z = -0.3556
                .cara(14).vertice(4).x = -0.0659911262510832
                .cara(14).vertice(4).y = 0.00173863328772315
                .cara(14).vertice(4).Z = -0.3556
                .cara(14).vertice(5).x = 9.51729084430752E-09
                .cara(14).vertice(5).y = -0.0363613667122767
                .cara(14).vertice(5).Z = -0.3556
                .cara(14).vertice(6).x = -0.355599990482708
                .cara(14).vertice(6).y = -0.65227863388377
                .cara(14).vertice(6).Z = -0.3556
            End With

        End With


    End Sub

End Class
