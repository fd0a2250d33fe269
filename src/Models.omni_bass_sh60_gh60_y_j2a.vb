' Builds four speaker models in the shared speakerModel array. Each routine creates a Model under
' a display name and sets its ratings. omni_bass, gh60 and j2a list polygon faces into the model's
' Wireframe, while sh60 only patches its loaded pattern table and places a radiating vertex. sh60,
' gh60 and j2a first advance the shared counter numero_de_modelos_speaker and use the new value as
' their slot, so the order of calls decides where each model lands. omni_bass writes into whatever
' slot it is given and leaves the counter alone. The three counter-based routines read an embedded
' text resource through a StringReader and pass it, with the slot index, to a loader before
' touching the shape.
Imports OpenTK
Imports OpenTK.Graphics.OpenGL
Imports System.Math


Partial Public Class Models




    ''' <summary>
    ''' Fills slot i with a 13-face box. It neither advances numero_de_modelos_speaker nor reads a
    ''' resource, so the slot the caller passes is overwritten. No radiating vertex or pattern data
    ''' is set here.
    ''' </summary>
    Private Shared Sub omni_bass(ByVal i As Integer)
        ' A fresh Model replaces anything already at this index. numeroDeListaEnDirect then stores
        ' that same index on the model, so the model carries its own slot number.
        speakerModel(i) = New Model("Omnibass")
        speakerModel(i).numeroDeListaEnDirect = i
        speakerModel(i).setMaxSpl(130)

        With speakerModel(i)
            ' The face count is set before the faces are filled, and faces and vertices are
            ' numbered from 1. Coordinates such as 0.300000011920929 and -0.100000001490116 are
            ' 0.3 and 0.1 at single precision. The box therefore spans x from 0 to -0.5, y from
            ' -0.25 to 0.25 and z from -0.3 to 0.3.
            .forma.numero_de_caras = 13

            ' Faces 1 to 4 are triangles in the x = 0 plane that all share the origin and together
            ' cover the 0.5 by 0.6 front rectangle. Face 1 takes the y = 0.25 edge, face 2 the z =
            ' 0.3 edge, face 3 the z = -0.3 edge and face 4 the y = -0.25 edge.
            .forma.cara(1).numero_de_vertices = 3
            .forma.cara(1).vertice(1).x = 0.0
            .forma.cara(1).vertice(1).y = 0.25
            .forma.cara(1).vertice(1).z = 0.300000011920929
            .forma.cara(1).vertice(2).x = 0.0
            .forma.cara(1).vertice(2).y = 0.0
            .forma.cara(1).vertice(2).z = 0.0
            .forma.cara(1).vertice(3).x = 0.0
            .forma.cara(1).vertice(3).y = 0.25
            .forma.cara(1).vertice(3).z = -0.300000011920929

            .forma.cara(2).numero_de_vertices = 3
            .forma.cara(2).vertice(1).x = 0.0
            .forma.cara(2).vertice(1).y = 0.0
            .forma.cara(2).vertice(1).z = 0.0
            .forma.cara(2).vertice(2).x = 0.0
            .forma.cara(2).vertice(2).y = 0.25
            .forma.cara(2).vertice(2).z = 0.300000011920929
            .forma.cara(2).vertice(3).x = 0.0
            .forma.cara(2).vertice(3).y = -0.25
            .forma.cara(2).vertice(3).z = 0.300000011920929

            .forma.cara(3).numero_de_vertices = 3
            .forma.cara(3).vertice(1).x = 0.0
            .forma.cara(3).vertice(1).y = 0.0
            .forma.cara(3).vertice(1).z = 0.0
            .forma.cara(3).vertice(2).x = 0.0
            .forma.cara(3).vertice(2).y = -0.25
            .forma.cara(3).vertice(2).z = -0.300000011920929
            .forma.cara(3).vertice(3).x = 0.0
            .forma.cara(3).vertice(3).y = 0.25
            .forma.cara(3).vertice(3).z = -0.300000011920929

            .forma.cara(4).numero_de_vertices = 3
            .forma.cara(4).vertice(1).x = 0.0
            .forma.cara(4).vertice(1).y = -0.25
            .forma.cara(4).vertice(1).z = -0.300000011920929
            .forma.cara(4).vertice(2).x = 0.0
            .forma.cara(4).vertice(2).y = 0.0
            .forma.cara(4).vertice(2).z = 0.0
            .forma.cara(4).vertice(3).x = 0.0
            .forma.cara(4).vertice(3).y = -0.25
            .forma.cara(4).vertice(3).z = 0.300000011920929

            ' Faces 5, 6, 9 and 10 wrap a thin ring from x = 0 back to x = -0.1. Face 5 is the top
            ' at y = 0.25, face 6 the z = 0.3 side, face 9 the z = -0.3 side and face 10 the
            ' bottom at y = -0.25.
            .forma.cara(5).numero_de_vertices = 4
            .forma.cara(5).vertice(1).x = -0.100000001490116
            .forma.cara(5).vertice(1).y = 0.25
            .forma.cara(5).vertice(1).z = 0.300000011920929
            .forma.cara(5).vertice(2).x = 0.0
            .forma.cara(5).vertice(2).y = 0.25
            .forma.cara(5).vertice(2).z = 0.300000011920929
            .forma.cara(5).vertice(3).x = 0.0
            .forma.cara(5).vertice(3).y = 0.25
            .forma.cara(5).vertice(3).z = -0.300000011920929
            .forma.cara(5).vertice(4).x = -0.100000001490116
            .forma.cara(5).vertice(4).y = 0.25
            .forma.cara(5).vertice(4).z = -0.300000011920929

            .forma.cara(6).numero_de_vertices = 4
            .forma.cara(6).vertice(1).x = 0.0
            .forma.cara(6).vertice(1).y = 0.25
            .forma.cara(6).vertice(1).z = 0.300000011920929
            .forma.cara(6).vertice(2).x = -0.100000001490116
            .forma.cara(6).vertice(2).y = 0.25
            .forma.cara(6).vertice(2).z = 0.300000011920929
            .forma.cara(6).vertice(3).x = -0.100000001490116
            .forma.cara(6).vertice(3).y = -0.25
            .forma.cara(6).vertice(3).z = 0.300000011920929
            .forma.cara(6).vertice(4).x = 0.0
            .forma.cara(6).vertice(4).y = -0.25
            .forma.cara(6).vertice(4).z = 0.300000011920929

            ' Faces 7, 8, 11 and 12 repeat the same four sides for the deeper section from x =
            ' -0.1 to x = -0.5. They share their x = -0.1 edges with faces 5, 6, 9 and 10, so the
            ' box is split in depth at that plane.
            .forma.cara(7).numero_de_vertices = 4
            .forma.cara(7).vertice(1).x = -0.5
            .forma.cara(7).vertice(1).y = 0.25
            .forma.cara(7).vertice(1).z = 0.300000011920929
            .forma.cara(7).vertice(2).x = -0.100000001490116
            .forma.cara(7).vertice(2).y = 0.25
            .forma.cara(7).vertice(2).z = 0.300000011920929

            .forma.cara(7).vertice(3).x = -0.100000001490116
            .forma.cara(7).vertice(3).y = 0.25
            .forma.cara(7).vertice(3).z = -0.300000011920929
            .forma.cara(7).vertice(4).x = -0.5
            .forma.cara(7).vertice(4).y = 0.25
            .forma.cara(7).vertice(4).z = -0.300000011920929

            .forma.cara(8).numero_de_vertices = 4
            .forma.cara(8).vertice(1).x = -0.100000001490116
            .forma.cara(8).vertice(1).y = 0.25
            .forma.cara(8).vertice(1).z = 0.300000011920929
            .forma.cara(8).vertice(2).x = -0.5
            .forma.cara(8).vertice(2).y = 0.25
            .forma.cara(8).vertice(2).z = 0.300000011920929
            .forma.cara(8).vertice(3).x = -0.5
            .forma.cara(8).vertice(3).y = -0.25
            .forma.cara(8).vertice(3).z = 0.300000011920929
            .forma.cara(8).vertice(4).x = -0.100000001490116
            .forma.cara(8).vertice(4).y = -0.25
            .forma.cara(8).vertice(4).z = 0.300000011920929

            .forma.cara(9).numero_de_vertices = 4
            .forma.cara(9).vertice(1).x = 0.0
            .forma.cara(9).vertice(1).y = -0.25
            .forma.cara(9).vertice(1).z = -0.300000011920929
            .forma.cara(9).vertice(2).x = -0.100000001490116
            .forma.cara(9).vertice(2).y = -0.25
            .forma.cara(9).vertice(2).z = -0.300000011920929

            .forma.cara(9).vertice(3).x = -0.100000001490116
            .forma.cara(9).vertice(3).y = 0.25
            .forma.cara(9).vertice(3).z = -0.300000011920929
            .forma.cara(9).vertice(4).x = 0.0
            .forma.cara(9).vertice(4).y = 0.25
            .forma.cara(9).vertice(4).z = -0.300000011920929

            .forma.cara(10).numero_de_vertices = 4
            .forma.cara(10).vertice(1).x = -0.100000001490116
            .forma.cara(10).vertice(1).y = -0.25
            .forma.cara(10).vertice(1).z = -0.300000011920929
            .forma.cara(10).vertice(2).x = 0.0
            .forma.cara(10).vertice(2).y = -0.25
            .forma.cara(10).vertice(2).z = -0.300000011920929

            .forma.cara(10).vertice(3).x = 0.0
            .forma.cara(10).vertice(3).y = -0.25
            .forma.cara(10).vertice(3).z = 0.300000011920929
            .forma.cara(10).vertice(4).x = -0.100000001490116
            .forma.cara(10).vertice(4).y = -0.25
            .forma.cara(10).vertice(4).z = 0.300000011920929

            .forma.cara(11).numero_de_vertices = 4
            .forma.cara(11).vertice(1).x = -0.100000001490116
            .forma.cara(11).vertice(1).y = -0.25
            .forma.cara(11).vertice(1).z = -0.300000011920929
            .forma.cara(11).vertice(2).x = -0.5
            .forma.cara(11).vertice(2).y = -0.25
            .forma.cara(11).vertice(2).z = -0.300000011920929

            .forma.cara(11).vertice(3).x = -0.5
            .forma.cara(11).vertice(3).y = 0.25
            .forma.cara(11).vertice(3).z = -0.300000011920929
            .forma.cara(11).vertice(4).x = -0.100000001490116
            .forma.cara(11).vertice(4).y = 0.25
            .forma.cara(11).vertice(4).z = -0.300000011920929

            .forma.cara(12).numero_de_vertices = 4
            .forma.cara(12).vertice(1).x = -0.5
            .forma.cara(12).vertice(1).y = -0.25
            .forma.cara(12).vertice(1).z = -0.300000011920929
            .forma.cara(12).vertice(2).x = -0.100000001490116
            .forma.cara(12).vertice(2).y = -0.25
            .forma.cara(12).vertice(2).z = -0.300000011920929

            .forma.cara(12).vertice(3).x = -0.100000001490116
            .forma.cara(12).vertice(3).y = -0.25
            .forma.cara(12).vertice(3).z = 0.300000011920929
            .forma.cara(12).vertice(4).x = -0.5
            .forma.cara(12).vertice(4).y = -0.25
            .forma.cara(12).vertice(4).z = 0.300000011920929

            ' Face 13 closes the box at x = -0.5 with the full 0.5 by 0.6 rectangle, matching the
            ' four triangles at x = 0.
            .forma.cara(13).numero_de_vertices = 4
            .forma.cara(13).vertice(1).x = -0.5
            .forma.cara(13).vertice(1).y = 0.25
            .forma.cara(13).vertice(1).z = -0.300000011920929
            .forma.cara(13).vertice(2).x = -0.5
            .forma.cara(13).vertice(2).y = -0.25
            .forma.cara(13).vertice(2).z = -0.300000011920929

            .forma.cara(13).vertice(3).x = -0.5
            .forma.cara(13).vertice(3).y = -0.25
            .forma.cara(13).vertice(3).z = 0.300000011920929
            .forma.cara(13).vertice(4).x = -0.5
            .forma.cara(13).vertice(4).y = 0.25
            .forma.cara(13).vertice(4).z = 0.300000011920929
        End With


    End Sub

    ''' <summary>
    ''' Appends an SH60 model in the next free slot and hands the sh60 text resource to the loader
    ''' for that slot. No faces are listed here; afterwards the method copies one layer of the
    ''' patron table onto another and places the radiating vertex.
    ''' </summary>
    Private Shared Sub sh60()

        ' Increment first, then read: if the counter is 5 on entry, the model goes into slot 6,
        ' and after this method the counter equals the slot just filled.
        numero_de_modelos_speaker += 1
        Dim i As Integer = numero_de_modelos_speaker

        speakerModel(i) = New Model("SH60")
        speakerModel(i).numeroDeListaEnDirect = i
        speakerModel(i).setMaxSpl(138)
        ' Weight is given as 127 multiplied by Constantes.factorLibrasKg rather than as a figure
        ' passed in directly.
        speakerModel(i).setPesoKg(Constantes.factorLibrasKg * 127)

        speakerModel(i).setPowerRating(1000)


        ' The embedded text is wrapped in a StringReader so the loader can read it line by line,
        ' and slot i tells it which model to fill. The reader is closed once loading returns. The
        ' loop below copies values out of patron, so it has to run after this call.
        Dim hsr As New System.IO.StringReader(My.Resources.sh60)    'hsr-> HorizontalSpeakerReader
        lee_txt_y_cargalo_a_modelo_caja_numero(hsr, i)
        hsr.Close()

        With speakerModel(i)

            Dim forma As Wireframe = speakerModel(i).forma

            ' Copies layer 0 of the third patron index into layer 72 for each azimut 0 to 31 and
            ' elevacion 0 to 36, so the table holds identical data at both ends of that index. For
            ' example, patron(5, 10, 72) ends up equal to patron(5, 10, 0). Only these index
            ' ranges are touched.
            For azimut As Integer = 0 To 31
                For elevacion As Integer = 0 To 36
                    speakerModel(i).patron(azimut, elevacion, 72) = speakerModel(i).patron(azimut, elevacion, 0)
                Next
            Next
            ' The radiating vertex sits on the x axis at about -0.684, behind the origin, with y
            ' and z left at 0.
            forma.vertice_radiante.y = 0
            forma.vertice_radiante.x = -0.683640012741089
            forma.vertice_radiante.z = 0

        End With

    End Sub






    ''' <summary>
    ''' Appends a GH60 model in the next free slot and loads the gh60 text resource into it through
    ''' the same loader as sh60. It then sets the radiating vertex and writes 14 hand-listed faces.
    ''' </summary>
    Private Shared Sub gh60()

        numero_de_modelos_speaker += 1
        Dim i As Integer = numero_de_modelos_speaker

        speakerModel(i) = New Model("GH60")
        speakerModel(i).numeroDeListaEnDirect = i
        speakerModel(i).setMaxSpl(145)
        ' Weight is again a multiple of Constantes.factorLibrasKg, here 199 times it.
        speakerModel(i).setPesoKg(Constantes.factorLibrasKg * 199)
        speakerModel(i).setPowerRating(1400)


        ' As in sh60, slot i goes to the loader together with the reader, and the reader is closed
        ' after the call returns, before any shape data is written.
        Dim hsr As New System.IO.StringReader(My.Resources.gh60)    'hsr-> HorizontalSpeakerReader
        lee_txt_y_cargalo_a_modelo_caja_numero(hsr, i)
        hsr.Close()

        With speakerModel(i)
            Dim forma As Wireframe = speakerModel(i).forma

            ' The radiating vertex at x about -0.42, y and z 0, is the same point used as a corner
            ' by faces 6, 7, 8, 10, 11 and 12. Those triangles therefore meet at the radiating
            ' point.
            forma.vertice_radiante.y = 0
            forma.vertice_radiante.x = -0.419999986886978
            forma.vertice_radiante.z = 0

            ' The face count and vertices are written after the loader has run, so these 14 faces
            ' replace any face count left in forma. The x values near -0.61, -0.11 and 1.3e-8 give
            ' planes at roughly x = -0.61, x = -0.11 and x = 0, and z runs from 0.55 down to
            ' -0.67.
            forma.numero_de_caras = 14

            ' Face 1 is the narrow rectangle at x about -0.61, 0.17 wide in y (±0.085) and 1.22
            ' long in z (0.55 to -0.67).
            forma.cara(1).numero_de_vertices = 4
            forma.cara(1).vertice(1).x = -0.609999986886978
            forma.cara(1).vertice(1).y = -0.085
            forma.cara(1).vertice(1).z = 0.55

            forma.cara(1).vertice(2).x = -0.609999986886978
            forma.cara(1).vertice(2).y = 0.085
            forma.cara(1).vertice(2).z = 0.55

            forma.cara(1).vertice(3).x = -0.609999986886978
            forma.cara(1).vertice(3).y = 0.085
            forma.cara(1).vertice(3).z = -0.67

            forma.cara(1).vertice(4).x = -0.609999986886978
            forma.cara(1).vertice(4).y = -0.085
            forma.cara(1).vertice(4).z = -0.67

            ' Cara longitudinal superior
            forma.cara(2).numero_de_vertices = 6
            ' The six points lie in the z = 0.55 plane. They trace the outline from the narrow x =
            ' -0.61 edge (y ±0.085) out to the wide x = 0 edge (y ±0.38).
            forma.cara(2).vertice(1).x = -0.609999986886978
            forma.cara(2).vertice(1).y = 0.085
            forma.cara(2).vertice(1).z = 0.55
            forma.cara(2).vertice(2).x = -0.609999986886978
            forma.cara(2).vertice(2).y = -0.085
            forma.cara(2).vertice(2).z = 0.55
            forma.cara(2).vertice(3).x = -0.109999986886978
            forma.cara(2).vertice(3).y = -0.38
            forma.cara(2).vertice(3).z = 0.55
            forma.cara(2).vertice(4).x = 0.0000000131130218350428
            forma.cara(2).vertice(4).y = -0.38
            forma.cara(2).vertice(4).z = 0.55
            forma.cara(2).vertice(5).x = 0.0000000131130218350428
            forma.cara(2).vertice(5).y = 0.38
            forma.cara(2).vertice(5).z = 0.55
            forma.cara(2).vertice(6).x = -0.109999986886978
            forma.cara(2).vertice(6).y = 0.38
            forma.cara(2).vertice(6).z = 0.55

            ' Cara lateral superior 1
            forma.cara(3).numero_de_vertices = 4
            ' Face 3 lies in the y = 0.38 plane. Its x = 0 edge stops at z = 0.05, while its x =
            ' -0.11 edge runs on to z = -0.23, which gives it a slanted lower edge.
            forma.cara(3).vertice(1).x = 0.0000000131130218350428
            forma.cara(3).vertice(1).y = 0.38
            forma.cara(3).vertice(1).z = 0.55
            forma.cara(3).vertice(2).x = 0.0000000131130218350428
            forma.cara(3).vertice(2).y = 0.38
            forma.cara(3).vertice(2).z = 0.05
            forma.cara(3).vertice(3).x = -0.109999986886978
            forma.cara(3).vertice(3).y = 0.38
            forma.cara(3).vertice(3).z = -0.23
            forma.cara(3).vertice(4).x = -0.109999986886978
            forma.cara(3).vertice(4).y = 0.38
            forma.cara(3).vertice(4).z = 0.55

            ' Cara lateral superior 2
            forma.cara(4).numero_de_vertices = 4
            ' Face 4 is the flat x = 0 rectangle from z = 0.55 down to z = 0.05, 0.76 wide in y.
            ' Its lower edge at z = 0.05 is shared with faces 10, 11 and 12.
            forma.cara(4).vertice(1).x = 0.0000000131130218350428
            forma.cara(4).vertice(1).y = 0.38
            forma.cara(4).vertice(1).z = 0.05
            forma.cara(4).vertice(2).x = 0.0000000131130218350428
            forma.cara(4).vertice(2).y = 0.38
            forma.cara(4).vertice(2).z = 0.55
            forma.cara(4).vertice(3).x = 0.0000000131130218350428
            forma.cara(4).vertice(3).y = -0.38
            forma.cara(4).vertice(3).z = 0.55
            forma.cara(4).vertice(4).x = 0.0000000131130218350428
            forma.cara(4).vertice(4).y = -0.38
            forma.cara(4).vertice(4).z = 0.05

            ' Cara eliptica superior
            forma.cara(5).numero_de_vertices = 5
            ' The five points join the narrow strip at y = 0.085 to the y = 0.38 side. They pass
            ' through the point at y 0.2974, z -0.67, which faces 6, 7 and 13 also use.
            forma.cara(5).vertice(1).x = -0.609999986886978
            forma.cara(5).vertice(1).y = 0.085
            forma.cara(5).vertice(1).z = 0.55
            forma.cara(5).vertice(2).x = -0.109999986886978
            forma.cara(5).vertice(2).y = 0.38
            forma.cara(5).vertice(2).z = 0.55
            forma.cara(5).vertice(3).x = -0.109999986886978
            forma.cara(5).vertice(3).y = 0.38
            forma.cara(5).vertice(3).z = -0.23
            forma.cara(5).vertice(4).x = -0.249999986886978
            forma.cara(5).vertice(4).y = 0.2974
            forma.cara(5).vertice(4).z = -0.67
            forma.cara(5).vertice(5).x = -0.609999986886978
            forma.cara(5).vertice(5).y = 0.085
            forma.cara(5).vertice(5).z = -0.67

            ' Cara corta superior
            forma.cara(6).numero_de_vertices = 3
            ' Faces 6, 7, 8, 10, 11 and 12 are triangles with one corner at the radiating point
            ' (-0.42, 0, 0) and two on the open lower edges of the surrounding faces. Together
            ' they fan the underside of the shape into that point.
            forma.cara(6).vertice(1).x = -0.109999986886978
            forma.cara(6).vertice(1).y = 0.38
            forma.cara(6).vertice(1).z = -0.23
            forma.cara(6).vertice(2).x = -0.419999986886978
            forma.cara(6).vertice(2).y = 0.0
            forma.cara(6).vertice(2).z = 0.0
            forma.cara(6).vertice(3).x = -0.249999986886978
            forma.cara(6).vertice(3).y = 0.2974
            forma.cara(6).vertice(3).z = -0.67

            ' Cara corta inferior
            forma.cara(7).numero_de_vertices = 3
            forma.cara(7).vertice(1).x = -0.419999986886978
            forma.cara(7).vertice(1).y = 0.0
            forma.cara(7).vertice(1).z = 0.0
            forma.cara(7).vertice(2).x = -0.249999986886978
            forma.cara(7).vertice(2).y = -0.2974
            forma.cara(7).vertice(2).z = -0.67
            forma.cara(7).vertice(3).x = -0.249999986886978
            forma.cara(7).vertice(3).y = 0.2974
            forma.cara(7).vertice(3).z = -0.67

            ' Cara eliptica inferior
            forma.cara(8).numero_de_vertices = 3
            forma.cara(8).vertice(1).x = -0.249999986886978
            forma.cara(8).vertice(1).y = -0.2974
            forma.cara(8).vertice(1).z = -0.67
            forma.cara(8).vertice(2).x = -0.419999986886978
            forma.cara(8).vertice(2).y = 0.0
            forma.cara(8).vertice(2).z = 0.0
            forma.cara(8).vertice(3).x = -0.109999986886978
            forma.cara(8).vertice(3).y = -0.38
            forma.cara(8).vertice(3).z = -0.23

            ' Cara lateral inferior
            forma.cara(9).numero_de_vertices = 4
            forma.cara(9).vertice(1).x = -0.109999986886978
            forma.cara(9).vertice(1).y = -0.38
            forma.cara(9).vertice(1).z = -0.23
            forma.cara(9).vertice(2).x = 0.0000000131130218350428
            forma.cara(9).vertice(2).y = -0.38
            forma.cara(9).vertice(2).z = 0.05
            forma.cara(9).vertice(3).x = 0.0000000131130218350428
            forma.cara(9).vertice(3).y = -0.38
            forma.cara(9).vertice(3).z = 0.55
            forma.cara(9).vertice(4).x = -0.109999986886978
            forma.cara(9).vertice(4).y = -0.38
            forma.cara(9).vertice(4).z = 0.55

            ' Cara lateral inferior 1
            forma.cara(10).numero_de_vertices = 3
            forma.cara(10).vertice(1).x = 0.0000000131130218350428
            forma.cara(10).vertice(1).y = 0.38
            forma.cara(10).vertice(1).z = 0.05
            forma.cara(10).vertice(2).x = -0.419999986886978
            forma.cara(10).vertice(2).y = 0.0
            forma.cara(10).vertice(2).z = 0.0
            forma.cara(10).vertice(3).x = -0.109999986886978
            forma.cara(10).vertice(3).y = 0.38
            forma.cara(10).vertice(3).z = -0.23

            ' Cara lateral inferior 2
            forma.cara(11).numero_de_vertices = 3
            forma.cara(11).vertice(1).x = -0.419999986886978
            forma.cara(11).vertice(1).y = 0.0
            forma.cara(11).vertice(1).z = 0.0
            forma.cara(11).vertice(2).x = 0.0000000131130218350428
            forma.cara(11).vertice(2).y = -0.38
            forma.cara(11).vertice(2).z = 0.05
            forma.cara(11).vertice(3).x = -0.109999986886978
            forma.cara(11).vertice(3).y = -0.38
            forma.cara(11).vertice(3).z = -0.23

            ' Face 12 spans the x = 0 edge at z = 0.05 between y = -0.38 and y = 0.38, which is
            ' the lower edge of face 4, down to the radiating point.
            forma.cara(12).numero_de_vertices = 3
            forma.cara(12).vertice(1).x = 0.0000000131130218350428
            forma.cara(12).vertice(1).y = -0.38
            forma.cara(12).vertice(1).z = 0.05
            forma.cara(12).vertice(2).x = -0.419999986886978
            forma.cara(12).vertice(2).y = 0.0
            forma.cara(12).vertice(2).z = 0.0
            forma.cara(12).vertice(3).x = 0.0000000131130218350428
            forma.cara(12).vertice(3).y = 0.38
            forma.cara(12).vertice(3).z = 0.05

            ' Cara eliptica 1 trasera
            forma.cara(13).numero_de_vertices = 4
            ' Face 13 lies in the z = -0.67 plane and joins the narrow strip at y ±0.085 to the
            ' wider points at y ±0.2974.
            forma.cara(13).vertice(1).x = -0.249999986886978
            forma.cara(13).vertice(1).y = -0.2974
            forma.cara(13).vertice(1).z = -0.67
            forma.cara(13).vertice(2).x = -0.609999986886978
            forma.cara(13).vertice(2).y = -0.085
            forma.cara(13).vertice(2).z = -0.67
            forma.cara(13).vertice(3).x = -0.609999986886978
            forma.cara(13).vertice(3).y = 0.085
            forma.cara(13).vertice(3).z = -0.67
            forma.cara(13).vertice(4).x = -0.249999986886978
            forma.cara(13).vertice(4).y = 0.2974
            forma.cara(13).vertice(4).z = -0.67

            ' Cara longitudinal trasera
            forma.cara(14).numero_de_vertices = 5
            ' Face 14 is face 5 mirrored in y, with the same points listed in reverse order. It
            ' runs from the strip at y -0.085 out to the y -0.38 side.
            forma.cara(14).vertice(1).x = -0.609999986886978
            forma.cara(14).vertice(1).y = -0.085
            forma.cara(14).vertice(1).z = -0.67
            forma.cara(14).vertice(2).x = -0.249999986886978
            forma.cara(14).vertice(2).y = -0.2974
            forma.cara(14).vertice(2).z = -0.67
            forma.cara(14).vertice(3).x = -0.109999986886978
            forma.cara(14).vertice(3).y = -0.38
            forma.cara(14).vertice(3).z = -0.23
            forma.cara(14).vertice(4).x = -0.109999986886978
            forma.cara(14).vertice(4).y = -0.38
            forma.cara(14).vertice(4).z = 0.55
            forma.cara(14).vertice(5).x = -0.609999986886978
            forma.cara(14).vertice(5).y = -0.085
            forma.cara(14).vertice(5).z = 0.55

        End With

    End Sub




    ''' <summary>
    ''' Appends a J2a model in the next free slot. It reads the J2a resource through
    ''' lee_txt_y_cargalo_a_modelo_caja_numeroVERSION2_SPL, a different loader from the one sh60 and
    ''' gh60 call. No max SPL or radiating vertex is set in this method.
    ''' </summary>
    Private Shared Sub j2a()

        numero_de_modelos_speaker += 1
        Dim i As Integer = numero_de_modelos_speaker
        speakerModel(i) = New Model("J2a")

        ' Weight is 600 times Constantes.factorLibrasKg, and the power rating is written as 0.
        speakerModel(i).setPesoKg(Constantes.factorLibrasKg * 600)
        speakerModel(i).setPowerRating(0)
        ' Here numeroDeListaEnDirect is set after the weight and power calls rather than right
        ' after construction, but it still receives the slot index i before loading.
        speakerModel(i).numeroDeListaEnDirect = i

        Dim hsr As New System.IO.StringReader(My.Resources.J2a)    'hsr-> HorizontalSpeakerReader
        lee_txt_y_cargalo_a_modelo_caja_numeroVERSION2_SPL(hsr, i)
        hsr.Close()

        With speakerModel(i)
            Dim forma As Wireframe = speakerModel(i).forma

            ' Eight faces describe a prism of constant cross-section along z, from z = -0.765 to
            ' 0.765. It is 1.14 wide in y at x = 0.48 and narrows to 0.33 wide at x = -0.23. Its
            ' sides are straight from x = 0.48 to 0.19 and slanted from x = 0.19 to -0.23. Unlike
            ' the other shapes here, it lies mostly on the positive x side.
            forma.numero_de_caras = 8

            ' Face 1 is the full 1.14 by 1.53 rectangle in the x = 0.48 plane.
            forma.cara(1).numero_de_vertices = 4
            forma.cara(1).vertice(1).x = 0.48
            forma.cara(1).vertice(1).y = -0.57
            forma.cara(1).vertice(1).z = 0.765

            forma.cara(1).vertice(2).x = 0.48
            forma.cara(1).vertice(2).y = 0.57
            forma.cara(1).vertice(2).z = 0.765

            forma.cara(1).vertice(3).x = 0.48
            forma.cara(1).vertice(3).y = 0.57
            forma.cara(1).vertice(3).z = -0.765

            forma.cara(1).vertice(4).x = 0.48
            forma.cara(1).vertice(4).y = -0.57
            forma.cara(1).vertice(4).z = -0.765

            ' Faces 2 and 6 are matching hexagonal caps at z = 0.765 and z = -0.765. Each traces
            ' the outline through (0.48, ±0.57), (0.19, ±0.57) and (-0.23, ±0.165).
            forma.cara(2).numero_de_vertices = 6
            forma.cara(2).vertice(1).x = 0.48
            forma.cara(2).vertice(1).y = 0.57
            forma.cara(2).vertice(1).z = 0.765
            forma.cara(2).vertice(2).x = 0.48
            forma.cara(2).vertice(2).y = -0.57
            forma.cara(2).vertice(2).z = 0.765
            forma.cara(2).vertice(3).x = 0.19
            forma.cara(2).vertice(3).y = -0.57
            forma.cara(2).vertice(3).z = 0.765
            forma.cara(2).vertice(4).x = -0.23
            forma.cara(2).vertice(4).y = -0.165
            forma.cara(2).vertice(4).z = 0.765
            forma.cara(2).vertice(5).x = -0.23
            forma.cara(2).vertice(5).y = 0.165
            forma.cara(2).vertice(5).z = 0.765
            forma.cara(2).vertice(6).x = 0.19
            forma.cara(2).vertice(6).y = 0.57
            forma.cara(2).vertice(6).z = 0.765

            ' Faces 3 and 5 are the straight sides at y = 0.57 and y = -0.57 between x = 0.19 and
            ' x = 0.48.
            forma.cara(3).numero_de_vertices = 4
            forma.cara(3).vertice(1).x = 0.19
            forma.cara(3).vertice(1).y = 0.57
            forma.cara(3).vertice(1).z = 0.765
            forma.cara(3).vertice(2).x = 0.19
            forma.cara(3).vertice(2).y = 0.57
            forma.cara(3).vertice(2).z = -0.765
            forma.cara(3).vertice(3).x = 0.48
            forma.cara(3).vertice(3).y = 0.57
            forma.cara(3).vertice(3).z = -0.765
            forma.cara(3).vertice(4).x = 0.48
            forma.cara(3).vertice(4).y = 0.57
            forma.cara(3).vertice(4).z = 0.765

            ' Faces 4 and 7 are the slanted sides running from y ±0.57 at x = 0.19 in to y ±0.165
            ' at x = -0.23. The slope is 0.405 in y over 0.42 in x.
            forma.cara(4).numero_de_vertices = 4
            forma.cara(4).vertice(1).x = 0.19
            forma.cara(4).vertice(1).y = 0.57
            forma.cara(4).vertice(1).z = -0.765
            forma.cara(4).vertice(2).x = 0.19
            forma.cara(4).vertice(2).y = 0.57
            forma.cara(4).vertice(2).z = 0.765
            forma.cara(4).vertice(3).x = -0.23
            forma.cara(4).vertice(3).y = 0.165
            forma.cara(4).vertice(3).z = 0.765
            forma.cara(4).vertice(4).x = -0.23
            forma.cara(4).vertice(4).y = 0.165
            forma.cara(4).vertice(4).z = -0.765

            forma.cara(5).numero_de_vertices = 4
            forma.cara(5).vertice(1).x = 0.48
            forma.cara(5).vertice(1).y = -0.57
            forma.cara(5).vertice(1).z = -0.765

            forma.cara(5).vertice(2).x = 0.19
            forma.cara(5).vertice(2).y = -0.57
            forma.cara(5).vertice(2).z = -0.765

            forma.cara(5).vertice(3).x = 0.19
            forma.cara(5).vertice(3).y = -0.57
            forma.cara(5).vertice(3).z = 0.765

            forma.cara(5).vertice(4).x = 0.48
            forma.cara(5).vertice(4).y = -0.57
            forma.cara(5).vertice(4).z = 0.765

            forma.cara(6).numero_de_vertices = 6
            forma.cara(6).vertice(1).x = 0.19
            forma.cara(6).vertice(1).y = -0.57
            forma.cara(6).vertice(1).z = -0.765
            forma.cara(6).vertice(2).x = 0.48
            forma.cara(6).vertice(2).y = -0.57
            forma.cara(6).vertice(2).z = -0.765

            forma.cara(6).vertice(3).x = 0.48
            forma.cara(6).vertice(3).y = 0.57
            forma.cara(6).vertice(3).z = -0.765

            forma.cara(6).vertice(4).x = 0.19
            forma.cara(6).vertice(4).y = 0.57
            forma.cara(6).vertice(4).z = -0.765

            forma.cara(6).vertice(5).x = -0.23
            forma.cara(6).vertice(5).y = 0.165
            forma.cara(6).vertice(5).z = -0.765

            forma.cara(6).vertice(6).x = -0.23
            forma.cara(6).vertice(6).y = -0.165
            forma.cara(6).vertice(6).z = -0.765

            forma.cara(7).numero_de_vertices = 4
            forma.cara(7).vertice(1).x = -0.23
            forma.cara(7).vertice(1).y = -0.165
            forma.cara(7).vertice(1).z = -0.765

            forma.cara(7).vertice(2).x = -0.23
            forma.cara(7).vertice(2).y = -0.165
            forma.cara(7).vertice(2).z = 0.765

            forma.cara(7).vertice(3).x = 0.19
            forma.cara(7).vertice(3).y = -0.57
            forma.cara(7).vertice(3).z = 0.765

            forma.cara(7).vertice(4).x = 0.19
            forma.cara(7).vertice(4).y = -0.57
            forma.cara(7).vertice(4).z = -0.765

            ' Face 8 is the narrow flat face at x = -0.23, 0.33 wide in y and 1.53 tall in z. It
            ' closes the prism between the inner edges of faces 4 and 7.
            forma.cara(8).numero_de_vertices = 4
            forma.cara(8).vertice(1).x = -0.23
            forma.cara(8).vertice(1).y = -0.165
            forma.cara(8).vertice(1).z = 0.765
            forma.cara(8).vertice(2).x = -0.23
            forma.cara(8).vertice(2).y = -0.165
            forma.cara(8).vertice(2).z = -0.765
            forma.cara(8).vertice(3).x = -0.23
            forma.cara(8).vertice(3).y = 0.165
            forma.cara(8).vertice(3).z = -0.765
            forma.cara(8).vertice(4).x = -0.23
            forma.cara(8).vertice(4).y = 0.165
            forma.cara(8).vertice(4).z = 0.765
        End With
    End Sub

End Class
