Imports System.Math
Imports System.IO
Imports Microsoft.VisualBasic.FileIO
Imports OpenTK.Graphics.OpenGL

Partial Public Class Models


#Region "BOCINAS"


    ''' <summary>
    ''' Adds the BC418 subwoofer to the speakerModel table: name, info page, radiator type, weight,
    ''' power rating, response data, one band lowered by 20, and the cabinet outline. Each call
    ''' takes a new slot, so calling it twice registers the model twice.
    ''' </summary>
    Private Shared Sub bc418()


        ' The shared counter is bumped first and copied into numero, so every write below goes to
        ' this one slot even if something else later moves the counter.
        numero_de_modelos_speaker = numero_de_modelos_speaker + 1
        ' The slot bc418 gets depends on how many registrations ran before it, so reordering the
        ' calls that register models changes its index. speakerModel must already have room at
        ' that index before the assignment that follows.
        Dim numero As Integer = numero_de_modelos_speaker
        ' A new Model object replaces whatever this slot held, and the string passed is the name
        ' the model carries. All the setters and the loader below act on this object through
        ' speakerModel(numero).
        speakerModel(numero) = New Model("BC418")
        ' The info page address is only stored as a string; nothing in this method reads or opens
        ' it.
        speakerModel(numero).setUrlInfo("http://www.danleysoundlabs.com/products/subwoofers/bc-horns/bc218/")
        ' The model keeps its own slot index, which always equals the index used for it in
        ' speakerModel.
        speakerModel(numero).numeroDeListaEnDirect = numero

        ' The radiator type comes from a constant defined on Model rather than a literal, so it
        ' stays in step with whatever value Model uses for that category.
        speakerModel(numero).setTipoRadiador(Model.TIPO_RADIADOR_SUBBAJO)

        ' The weight is given as 1022 and scaled by factorLibrasKg before it is stored.
        speakerModel(numero).setPesoKg((1022) * factorLibrasKg)

        ' The power rating 6800 is passed unchanged, unlike the weight above, which is scaled
        ' first.
        speakerModel(numero).setPowerRating(6800)

        ' The response data comes from the embedded bc418 resource, read as text through a
        ' StringReader.
        Dim lector As New StringReader(My.Resources.bc418)
        ' The loader is given only the slot index, not the object, so the Model created above must
        ' already be in speakerModel(numero) before this call.
        Call lee_txt_y_cargalo_a_modelo_caja_numeroVERSION2_SPL(lector, numero)
        ' The reader is closed once the loader has returned and is not used again. If the loader
        ' throws, the exception leaves bc418 here. The band reduction and the outline are then
        ' never built, while the slot already holds the partly filled model and the counter has
        ' already moved on.
        lector.Close()


        ' Lowers the band that get_numero_de_frecuencia_iso(200) maps to by 20 from whatever value
        ' the load left there. It is relative, so running this line twice lowers the band by 40.
        ' Both sides use the same lookup, so they hit the same band.
        speakerModel(numero).reduccion_frecuencia(get_numero_de_frecuencia_iso(200)) = speakerModel(numero).reduccion_frecuencia(get_numero_de_frecuencia_iso(200)) - 20

        ' Everything below builds the cabinet outline in .forma of this model.
        With speakerModel(numero)


            ' Inside this nested With, a leading dot refers to the outline object forma, not to
            ' the model, so .numero_de_caras and .cara(...) are members of forma. Coordinates are
            ' first written with the open side at x = 0 and the box in positive x and y, and the
            ' loop at the end moves them into place. The depth 1.524 is twice 0.762, the z at
            ' which both arcs peak, so each arc spans the full depth and is centred on it.
            With .forma
                ' The box spans x 0 to 0.762, y 0 to 3.048 and z 0 to 1.524 before the final loop.
                ' The loop walks faces 1 to numero_de_caras, so this count must equal the number
                ' of faces filled in below.
                .numero_de_caras = 33

                ' Face 1 is the z = 0 wall. The extra vertex at (0, 1.524, 0) lies on a straight
                ' edge. It adds no area but matches the corner where the side faces at x = 0 meet
                ' the arcs, so the edges line up there.
                .cara(1).numero_de_vertices = 5
                ' Seen from +z, the order runs from the top-right corner to the left, down the x =
                ' 0 edge and back to the right. The first two edges, (-0.762, 0, 0) and (0,
                ' -1.524, 0), have a cross product pointing to +z, which is into the box. Faces 1,
                ' 2, 3, 5 and 6 are all wound toward the inside before the mirror.
                .cara(1).vertice(1).x = 0.762
                .cara(1).vertice(1).y = 3.048
                .cara(1).vertice(1).z = 0
                .cara(1).vertice(2).x = 0
                .cara(1).vertice(2).y = 3.048
                .cara(1).vertice(2).z = 0
                .cara(1).vertice(3).x = 0
                .cara(1).vertice(3).y = 1.524
                .cara(1).vertice(3).z = 0
                .cara(1).vertice(4).x = 0
                .cara(1).vertice(4).y = 0
                .cara(1).vertice(4).z = 0
                .cara(1).vertice(5).x = 0.762
                .cara(1).vertice(5).y = 0
                .cara(1).vertice(5).z = 0
                ' Face 2 is the z = 1.524 wall, with the same extra edge vertex at (0, 1.524,
                ' 1.524).
                .cara(2).numero_de_vertices = 5
                ' Face 2 starts at the x = 0 corner and goes toward x = 0.762 first, which is the
                ' opposite turn from face 1 when both are viewed from +z. Its edges (0.762, 0, 0)
                ' and then (0, -3.048, 0) give a normal toward -z, which again points into the box
                ' from the far wall.
                .cara(2).vertice(1).x = 0
                .cara(2).vertice(1).y = 3.048
                .cara(2).vertice(1).z = 1.524
                .cara(2).vertice(2).x = 0.762
                .cara(2).vertice(2).y = 3.048
                .cara(2).vertice(2).z = 1.524
                .cara(2).vertice(3).x = 0.762
                .cara(2).vertice(3).y = 0
                .cara(2).vertice(3).z = 1.524
                .cara(2).vertice(4).x = 0
                .cara(2).vertice(4).y = 0
                .cara(2).vertice(4).z = 1.524
                .cara(2).vertice(5).x = 0
                .cara(2).vertice(5).y = 1.524
                .cara(2).vertice(5).z = 1.524
                ' Face 3 is the top at y = 3.048.
                .cara(3).numero_de_vertices = 4
                ' The edges (0.762, 0, 0) and (0, 0, 1.524) give a normal toward -y, down into the
                ' box, matching the inward winding of faces 1 and 2.
                .cara(3).vertice(1).x = 0
                .cara(3).vertice(1).y = 3.048
                .cara(3).vertice(1).z = 0
                .cara(3).vertice(2).x = 0.762
                .cara(3).vertice(2).y = 3.048
                .cara(3).vertice(2).z = 0
                .cara(3).vertice(3).x = 0.762
                .cara(3).vertice(3).y = 3.048
                .cara(3).vertice(3).z = 1.524
                .cara(3).vertice(4).x = 0
                .cara(3).vertice(4).y = 3.048
                .cara(3).vertice(4).z = 1.524
                ' Face 4 is the upper part of the x = 0 side. It runs down the z = 1.524 edge to y
                ' = 1.524, follows the upper arc out to y = 2.1336 at z = 0.762, back to y = 1.524
                ' at z = 0, then up to the top corner. The outline is concave where the arc cuts
                ' in. The arc is symmetric about z = 0.762, for example 0.0574293663036679 +
                ' 1.46657063369633 = 1.524.
                .cara(4).numero_de_vertices = 15
                ' Vertex 1 is the convex corner at the top of the z = 1.524 edge. The edge
                ' arriving from vertex 15, (0, 0, 1.524), and the edge leaving to vertex 2, (0,
                ' -1.524, 0), give a normal toward +x, into the box. So this concave face winds
                ' inward like the plain walls.
                .cara(4).vertice(1).x = 0
                .cara(4).vertice(1).y = 3.048
                .cara(4).vertice(1).z = 1.524
                .cara(4).vertice(2).x = 0
                .cara(4).vertice(2).y = 1.524
                .cara(4).vertice(2).z = 1.524
                .cara(4).vertice(3).x = 0
                ' Vertices 2 to 14 lie on one circle in the y-z plane, with centre y ≈ 1.35255, z
                ' = 0.762 and radius ≈ 0.78105. For vertex 3, dy = 1.68962 - 1.35255 = 0.33707 and
                ' dz = 1.46657 - 0.762 = 0.70457, and 0.33707² + 0.70457² ≈ 0.61004 = 0.78105².
                ' The 13 points are evenly spaced, with neighbours about 0.1753 apart, or about
                ' 12.9 degrees of arc.
                .cara(4).vertice(3).y = 1.68962465735761
                .cara(4).vertice(3).z = 1.46657063369633
                .cara(4).vertice(4).x = 0
                .cara(4).vertice(4).y = 1.83826976485324
                .cara(4).vertice(4).z = 1.37364974661232
                .cara(4).vertice(5).x = 0
                .cara(4).vertice(5).y = 1.96244758361548
                .cara(4).vertice(5).z = 1.24991806689238
                .cara(4).vertice(6).x = 0
                .cara(4).vertice(6).y = 2.05590287190663
                .cara(4).vertice(6).z = 1.10160836279557
                .cara(4).vertice(7).x = 0
                .cara(4).vertice(7).y = 2.11392798205053
                .cara(4).vertice(7).z = 0.936191477830179
                .cara(4).vertice(8).x = 0
                ' The apex y = 2.1336 is the centre 1.35255 plus the radius 0.78105, and it sits
                ' at the middle of the arc, z = 0.762. So vertices 3 to 7 pair off with vertices
                ' 13 down to 9, with equal y and z mirrored about 0.762.
                .cara(4).vertice(8).y = 2.1336
                .cara(4).vertice(8).z = 0.762
                .cara(4).vertice(9).x = 0
                .cara(4).vertice(9).y = 2.11392798205053
                .cara(4).vertice(9).z = 0.587808522169821
                .cara(4).vertice(10).x = 0
                .cara(4).vertice(10).y = 2.05590287190663
                .cara(4).vertice(10).z = 0.422391637204426
                .cara(4).vertice(11).x = 0
                .cara(4).vertice(11).y = 1.96244758361548
                .cara(4).vertice(11).z = 0.274081933107617
                .cara(4).vertice(12).x = 0
                .cara(4).vertice(12).y = 1.83826976485324
                .cara(4).vertice(12).z = 0.150350253387678
                .cara(4).vertice(13).x = 0
                .cara(4).vertice(13).y = 1.68962465735761
                .cara(4).vertice(13).z = 0.0574293663036679
                .cara(4).vertice(14).x = 0
                .cara(4).vertice(14).y = 1.524
                .cara(4).vertice(14).z = 0
                ' Vertex 15 is the top corner at z = 0, and the outline returns from here to
                ' vertex 1 along the top edge y = 3.048. Vertex 1 is not repeated at the end of
                ' the list.
                .cara(4).vertice(15).x = 0
                .cara(4).vertice(15).y = 3.048
                .cara(4).vertice(15).z = 0
                ' Face 5 is the bottom at y = 0.
                .cara(5).numero_de_vertices = 4
                ' The edges (-0.762, 0, 0) and (0, 0, 1.524) give a normal toward +y, up into the
                ' box, which is the inward direction for the bottom.
                .cara(5).vertice(1).x = 0.762
                .cara(5).vertice(1).y = 0
                .cara(5).vertice(1).z = 0
                .cara(5).vertice(2).x = 0
                .cara(5).vertice(2).y = 0
                .cara(5).vertice(2).z = 0
                .cara(5).vertice(3).x = 0
                .cara(5).vertice(3).y = 0
                .cara(5).vertice(3).z = 1.524
                .cara(5).vertice(4).x = 0.762
                .cara(5).vertice(4).y = 0
                .cara(5).vertice(4).z = 1.524
                ' Face 6 is the back wall at x = 0.762.
                .cara(6).numero_de_vertices = 4
                ' The edges (0, -3.048, 0) and (0, 0, 1.524) give a normal toward -x, into the box
                ' from the back wall. Nothing is cut out of the back, so it needs only its four
                ' corners.
                .cara(6).vertice(1).x = 0.762
                .cara(6).vertice(1).y = 3.048
                .cara(6).vertice(1).z = 0
                .cara(6).vertice(2).x = 0.762
                .cara(6).vertice(2).y = 0
                .cara(6).vertice(2).z = 0
                .cara(6).vertice(3).x = 0.762
                .cara(6).vertice(3).y = 0
                .cara(6).vertice(3).z = 1.524
                .cara(6).vertice(4).x = 0.762
                .cara(6).vertice(4).y = 3.048
                .cara(6).vertice(4).z = 1.524
                ' Face 7 is the lower part of the x = 0 side, the mirror of face 4 about y =
                ' 1.524. Each lower-arc y is 3.048 minus the matching upper-arc y, for example
                ' 3.048 - 1.68962465735761 = 1.35837534264239. The deepest point is 1.524 - 0.6096
                ' = 0.9144. The area between the two arcs, from y 0.9144 to 2.1336 at z = 0.762,
                ' is left open at x = 0.
                .cara(7).numero_de_vertices = 15
                ' Vertex 1 is the corner (0, 0, 0). The outline climbs the z = 0 edge to the end
                ' of the arc, follows the lower arc across to z = 1.524, and comes back down that
                ' edge to (0, 0, 1.524). The edges (0, 0, -1.524) from vertex 15 and (0, 1.524, 0)
                ' to vertex 2 give a normal toward +x, the same inward sense as face 4.
                .cara(7).vertice(1).x = 0
                .cara(7).vertice(1).y = 0
                .cara(7).vertice(1).z = 0
                .cara(7).vertice(2).x = 0
                .cara(7).vertice(2).y = 1.524
                .cara(7).vertice(2).z = 0
                ' The lower arc's centre is at y = 3.048 - 1.35255 = 1.69545, and its radius is
                ' the same 0.78105. Vertex 3 checks out: 1.69545 - 1.35838 = 0.33707 and 0.762 -
                ' 0.05743 = 0.70457, the same offsets as vertex 3 of face 4.
                .cara(7).vertice(3).x = 0
                .cara(7).vertice(3).y = 1.35837534264239
                .cara(7).vertice(3).z = 0.0574293663036679
                .cara(7).vertice(4).x = 0
                .cara(7).vertice(4).y = 1.20973023514676
                .cara(7).vertice(4).z = 0.150350253387678
                .cara(7).vertice(5).x = 0
                .cara(7).vertice(5).y = 1.08555241638452
                .cara(7).vertice(5).z = 0.274081933107617
                .cara(7).vertice(6).x = 0
                .cara(7).vertice(6).y = 0.992097128093366
                .cara(7).vertice(6).z = 0.422391637204426
                .cara(7).vertice(7).x = 0
                .cara(7).vertice(7).y = 0.934072017949469
                .cara(7).vertice(7).z = 0.587808522169821
                ' The deepest point 0.9144 is the centre 1.69545 minus the radius 0.78105. It also
                ' equals 3.048 - 2.1336, as the mirror rule between the two arcs requires.
                .cara(7).vertice(8).x = 0
                .cara(7).vertice(8).y = 0.9144
                .cara(7).vertice(8).z = 0.762
                .cara(7).vertice(9).x = 0
                .cara(7).vertice(9).y = 0.934072017949469
                .cara(7).vertice(9).z = 0.936191477830179
                .cara(7).vertice(10).x = 0
                .cara(7).vertice(10).y = 0.992097128093366
                .cara(7).vertice(10).z = 1.10160836279557
                .cara(7).vertice(11).x = 0
                .cara(7).vertice(11).y = 1.08555241638452
                .cara(7).vertice(11).z = 1.24991806689238
                .cara(7).vertice(12).x = 0
                .cara(7).vertice(12).y = 1.20973023514676
                .cara(7).vertice(12).z = 1.37364974661232
                .cara(7).vertice(13).x = 0
                .cara(7).vertice(13).y = 1.35837534264239
                .cara(7).vertice(13).z = 1.46657063369633
                .cara(7).vertice(14).x = 0
                .cara(7).vertice(14).y = 1.524
                .cara(7).vertice(14).z = 1.524
                ' Vertex 15 closes the outline at the corner (0, 0, 1.524). With vertex 1 at (0,
                ' 0, 0), the two are joined by the bottom edge of the side at y = 0.
                .cara(7).vertice(15).x = 0
                .cara(7).vertice(15).y = 0
                .cara(7).vertice(15).z = 1.524
                ' Face 8 is the floor of the recess behind the lower arc, set back to x =
                ' 0.5603875. It is bounded by the chord at y = 1.524 and the same 11 arc points as
                ' face 7, so its vertices must stay equal to face 7's arc points.
                .cara(8).numero_de_vertices = 13
                ' Vertices 1 and 2 run along the chord at y = 1.524 from z = 0 to z = 1.524, and
                ' vertices 3 to 13 then follow the arc back toward z = 0. The two arc ends are not
                ' repeated after vertex 13, because they are already vertices 1 and 2. Face 8 has
                ' 13 vertices against face 7's 15 because the y = 0 corners of the side are not
                ' part of the recess floor.
                .cara(8).vertice(1).x = 0.5603875
                .cara(8).vertice(1).y = 1.524
                .cara(8).vertice(1).z = 0
                ' At the convex corner vertex 2, the edge from vertex 1, (0, 0, 1.524), and the
                ' edge to vertex 3, (0, -0.16562, -0.05743), give an x part of 1.524 × 0.16562 ≈
                ' 0.2524 in their cross product. That normal points toward +x, from the recess
                ' into the solid behind it, the same inward sense as the outer walls.
                .cara(8).vertice(2).x = 0.5603875
                .cara(8).vertice(2).y = 1.524
                .cara(8).vertice(2).z = 1.524
                .cara(8).vertice(3).x = 0.5603875
                .cara(8).vertice(3).y = 1.35837534264239
                .cara(8).vertice(3).z = 1.46657063369633
                .cara(8).vertice(4).x = 0.5603875
                .cara(8).vertice(4).y = 1.20973023514676
                .cara(8).vertice(4).z = 1.37364974661232
                .cara(8).vertice(5).x = 0.5603875
                .cara(8).vertice(5).y = 1.08555241638452
                .cara(8).vertice(5).z = 1.24991806689238
                .cara(8).vertice(6).x = 0.5603875
                .cara(8).vertice(6).y = 0.992097128093366
                .cara(8).vertice(6).z = 1.10160836279557
                .cara(8).vertice(7).x = 0.5603875
                .cara(8).vertice(7).y = 0.934072017949469
                .cara(8).vertice(7).z = 0.936191477830179
                .cara(8).vertice(8).x = 0.5603875
                .cara(8).vertice(8).y = 0.9144
                .cara(8).vertice(8).z = 0.762
                .cara(8).vertice(9).x = 0.5603875
                .cara(8).vertice(9).y = 0.934072017949469
                .cara(8).vertice(9).z = 0.587808522169821
                .cara(8).vertice(10).x = 0.5603875
                .cara(8).vertice(10).y = 0.992097128093366
                .cara(8).vertice(10).z = 0.422391637204426
                .cara(8).vertice(11).x = 0.5603875
                .cara(8).vertice(11).y = 1.08555241638452
                .cara(8).vertice(11).z = 0.274081933107617
                .cara(8).vertice(12).x = 0.5603875
                .cara(8).vertice(12).y = 1.20973023514676
                .cara(8).vertice(12).z = 0.150350253387678
                .cara(8).vertice(13).x = 0.5603875
                .cara(8).vertice(13).y = 1.35837534264239
                .cara(8).vertice(13).z = 0.0574293663036679
                ' Faces 9 to 20 are strips that join each pair of neighbouring lower-arc points at
                ' x = 0 to the same pair at x = 0.5603875. They run from z = 1.524 round to z = 0,
                ' and each strip shares one edge with the next, so a changed arc point has to be
                ' changed in faces 7, 8 and two strips.
                .cara(9).numero_de_vertices = 4
                ' Each strip lists its two x = 0 points first, in arc order, then the same two
                ' points at x = 0.5603875 in reverse, so the four corners go round the rectangle.
                ' Here the edges (0, -0.16562, -0.05743) and (0.5603875, 0, 0) give a normal of
                ' about (0, -0.032, 0.093). That points away from the arc centre at y ≈ 1.69545, z
                ' = 0.762, into the solid around the recess.
                .cara(9).vertice(1).x = 0
                .cara(9).vertice(1).y = 1.524
                .cara(9).vertice(1).z = 1.524
                .cara(9).vertice(2).x = 0
                .cara(9).vertice(2).y = 1.35837534264239
                .cara(9).vertice(2).z = 1.46657063369633
                .cara(9).vertice(3).x = 0.5603875
                .cara(9).vertice(3).y = 1.35837534264239
                .cara(9).vertice(3).z = 1.46657063369633
                .cara(9).vertice(4).x = 0.5603875
                .cara(9).vertice(4).y = 1.524
                .cara(9).vertice(4).z = 1.524
                ' Vertex 1 of each strip equals vertex 2 of the strip before it, so the point
                ' (1.35838, 1.46657) closes face 9 and opens face 10. Each strip is about 0.1753
                ' along the arc by 0.5603875 deep, an area of about 0.0982.
                .cara(10).numero_de_vertices = 4
                .cara(10).vertice(1).x = 0
                .cara(10).vertice(1).y = 1.35837534264239
                .cara(10).vertice(1).z = 1.46657063369633
                .cara(10).vertice(2).x = 0
                .cara(10).vertice(2).y = 1.20973023514676
                .cara(10).vertice(2).z = 1.37364974661232
                .cara(10).vertice(3).x = 0.5603875
                .cara(10).vertice(3).y = 1.20973023514676
                .cara(10).vertice(3).z = 1.37364974661232
                .cara(10).vertice(4).x = 0.5603875
                .cara(10).vertice(4).y = 1.35837534264239
                .cara(10).vertice(4).z = 1.46657063369633
                .cara(11).numero_de_vertices = 4
                .cara(11).vertice(1).x = 0
                .cara(11).vertice(1).y = 1.20973023514676
                .cara(11).vertice(1).z = 1.37364974661232
                .cara(11).vertice(2).x = 0
                .cara(11).vertice(2).y = 1.08555241638452
                .cara(11).vertice(2).z = 1.24991806689238
                .cara(11).vertice(3).x = 0.5603875
                .cara(11).vertice(3).y = 1.08555241638452
                .cara(11).vertice(3).z = 1.24991806689238
                .cara(11).vertice(4).x = 0.5603875
                .cara(11).vertice(4).y = 1.20973023514676
                .cara(11).vertice(4).z = 1.37364974661232
                .cara(12).numero_de_vertices = 4
                .cara(12).vertice(1).x = 0
                .cara(12).vertice(1).y = 1.08555241638452
                .cara(12).vertice(1).z = 1.24991806689238
                .cara(12).vertice(2).x = 0
                .cara(12).vertice(2).y = 0.992097128093366
                .cara(12).vertice(2).z = 1.10160836279557
                .cara(12).vertice(3).x = 0.5603875
                .cara(12).vertice(3).y = 0.992097128093366
                .cara(12).vertice(3).z = 1.10160836279557
                .cara(12).vertice(4).x = 0.5603875
                .cara(12).vertice(4).y = 1.08555241638452
                .cara(12).vertice(4).z = 1.24991806689238
                .cara(13).numero_de_vertices = 4
                .cara(13).vertice(1).x = 0
                .cara(13).vertice(1).y = 0.992097128093366
                .cara(13).vertice(1).z = 1.10160836279557
                .cara(13).vertice(2).x = 0
                .cara(13).vertice(2).y = 0.934072017949469
                .cara(13).vertice(2).z = 0.936191477830179
                .cara(13).vertice(3).x = 0.5603875
                .cara(13).vertice(3).y = 0.934072017949469
                .cara(13).vertice(3).z = 0.936191477830179
                .cara(13).vertice(4).x = 0.5603875
                .cara(13).vertice(4).y = 0.992097128093366
                .cara(13).vertice(4).z = 1.10160836279557
                ' Faces 14 and 15 meet at the deepest point (0.9144, 0.762): face 14 ends there
                ' and face 15 starts there, which joins the two halves of the lower arc.
                .cara(14).numero_de_vertices = 4
                .cara(14).vertice(1).x = 0
                .cara(14).vertice(1).y = 0.934072017949469
                .cara(14).vertice(1).z = 0.936191477830179
                .cara(14).vertice(2).x = 0
                .cara(14).vertice(2).y = 0.9144
                .cara(14).vertice(2).z = 0.762
                .cara(14).vertice(3).x = 0.5603875
                .cara(14).vertice(3).y = 0.9144
                .cara(14).vertice(3).z = 0.762
                .cara(14).vertice(4).x = 0.5603875
                .cara(14).vertice(4).y = 0.934072017949469
                .cara(14).vertice(4).z = 0.936191477830179
                ' From face 15 on, the lower strips walk the z < 0.762 half of the arc with the y
                ' values of faces 14 down to 9. For example, face 16 uses y 0.93407 and 0.99210,
                ' the same pair as face 13.
                .cara(15).numero_de_vertices = 4
                .cara(15).vertice(1).x = 0
                .cara(15).vertice(1).y = 0.9144
                .cara(15).vertice(1).z = 0.762
                .cara(15).vertice(2).x = 0
                .cara(15).vertice(2).y = 0.934072017949469
                .cara(15).vertice(2).z = 0.587808522169821
                .cara(15).vertice(3).x = 0.5603875
                .cara(15).vertice(3).y = 0.934072017949469
                .cara(15).vertice(3).z = 0.587808522169821
                .cara(15).vertice(4).x = 0.5603875
                .cara(15).vertice(4).y = 0.9144
                .cara(15).vertice(4).z = 0.762
                .cara(16).numero_de_vertices = 4
                .cara(16).vertice(1).x = 0
                .cara(16).vertice(1).y = 0.934072017949469
                .cara(16).vertice(1).z = 0.587808522169821
                .cara(16).vertice(2).x = 0
                .cara(16).vertice(2).y = 0.992097128093366
                .cara(16).vertice(2).z = 0.422391637204426
                .cara(16).vertice(3).x = 0.5603875
                .cara(16).vertice(3).y = 0.992097128093366
                .cara(16).vertice(3).z = 0.422391637204426
                .cara(16).vertice(4).x = 0.5603875
                .cara(16).vertice(4).y = 0.934072017949469
                .cara(16).vertice(4).z = 0.587808522169821
                .cara(17).numero_de_vertices = 4
                .cara(17).vertice(1).x = 0
                .cara(17).vertice(1).y = 0.992097128093366
                .cara(17).vertice(1).z = 0.422391637204426
                .cara(17).vertice(2).x = 0
                .cara(17).vertice(2).y = 1.08555241638452
                .cara(17).vertice(2).z = 0.274081933107617
                .cara(17).vertice(3).x = 0.5603875
                .cara(17).vertice(3).y = 1.08555241638452
                .cara(17).vertice(3).z = 0.274081933107617
                .cara(17).vertice(4).x = 0.5603875
                .cara(17).vertice(4).y = 0.992097128093366
                .cara(17).vertice(4).z = 0.422391637204426
                .cara(18).numero_de_vertices = 4
                .cara(18).vertice(1).x = 0
                .cara(18).vertice(1).y = 1.08555241638452
                .cara(18).vertice(1).z = 0.274081933107617
                .cara(18).vertice(2).x = 0
                .cara(18).vertice(2).y = 1.20973023514676
                .cara(18).vertice(2).z = 0.150350253387678
                .cara(18).vertice(3).x = 0.5603875
                .cara(18).vertice(3).y = 1.20973023514676
                .cara(18).vertice(3).z = 0.150350253387678
                .cara(18).vertice(4).x = 0.5603875
                .cara(18).vertice(4).y = 1.08555241638452
                .cara(18).vertice(4).z = 0.274081933107617
                .cara(19).numero_de_vertices = 4
                .cara(19).vertice(1).x = 0
                .cara(19).vertice(1).y = 1.20973023514676
                .cara(19).vertice(1).z = 0.150350253387678
                .cara(19).vertice(2).x = 0
                .cara(19).vertice(2).y = 1.35837534264239
                .cara(19).vertice(2).z = 0.0574293663036679
                .cara(19).vertice(3).x = 0.5603875
                .cara(19).vertice(3).y = 1.35837534264239
                .cara(19).vertice(3).z = 0.0574293663036679
                .cara(19).vertice(4).x = 0.5603875
                .cara(19).vertice(4).y = 1.20973023514676
                .cara(19).vertice(4).z = 0.150350253387678
                ' Face 20 ends on the corner (1.524, 0), where face 22 starts. Together with faces
                ' 9 and 33 at (1.524, 1.524), these are the only places where the lower and upper
                ' strips touch, since the lower strips stay at y ≤ 1.524 and the upper ones at y ≥
                ' 1.524.
                .cara(20).numero_de_vertices = 4
                .cara(20).vertice(1).x = 0
                .cara(20).vertice(1).y = 1.35837534264239
                .cara(20).vertice(1).z = 0.0574293663036679
                .cara(20).vertice(2).x = 0
                .cara(20).vertice(2).y = 1.524
                .cara(20).vertice(2).z = 0
                .cara(20).vertice(3).x = 0.5603875
                .cara(20).vertice(3).y = 1.524
                .cara(20).vertice(3).z = 0
                .cara(20).vertice(4).x = 0.5603875
                .cara(20).vertice(4).y = 1.35837534264239
                .cara(20).vertice(4).z = 0.0574293663036679
                ' Face 21 is the recess floor behind the upper arc, also at x = 0.5603875. Its arc
                ' points must match face 4's.
                .cara(21).numero_de_vertices = 13
                ' Face 21 takes the chord the other way from face 8, from z = 1.524 to z = 0, then
                ' follows the upper arc up through the apex 2.1336 and back toward z = 1.524. At
                ' the convex corner vertex 1, the edge from vertex 13, (0, -0.16562, 0.05743), and
                ' the edge to vertex 2, (0, 0, -1.524), give an x part of 0.16562 × 1.524 ≈
                ' 0.2524. That normal points toward +x, as in face 8.
                .cara(21).vertice(1).x = 0.5603875
                .cara(21).vertice(1).y = 1.524
                .cara(21).vertice(1).z = 1.524
                .cara(21).vertice(2).x = 0.5603875
                .cara(21).vertice(2).y = 1.524
                .cara(21).vertice(2).z = 0
                .cara(21).vertice(3).x = 0.5603875
                .cara(21).vertice(3).y = 1.68962465735761
                .cara(21).vertice(3).z = 0.0574293663036679
                .cara(21).vertice(4).x = 0.5603875
                .cara(21).vertice(4).y = 1.83826976485324
                .cara(21).vertice(4).z = 0.150350253387678
                .cara(21).vertice(5).x = 0.5603875
                .cara(21).vertice(5).y = 1.96244758361548
                .cara(21).vertice(5).z = 0.274081933107617
                .cara(21).vertice(6).x = 0.5603875
                .cara(21).vertice(6).y = 2.05590287190663
                .cara(21).vertice(6).z = 0.422391637204426
                .cara(21).vertice(7).x = 0.5603875
                .cara(21).vertice(7).y = 2.11392798205053
                .cara(21).vertice(7).z = 0.587808522169821
                .cara(21).vertice(8).x = 0.5603875
                .cara(21).vertice(8).y = 2.1336
                .cara(21).vertice(8).z = 0.762
                .cara(21).vertice(9).x = 0.5603875
                .cara(21).vertice(9).y = 2.11392798205053
                .cara(21).vertice(9).z = 0.936191477830179
                .cara(21).vertice(10).x = 0.5603875
                .cara(21).vertice(10).y = 2.05590287190663
                .cara(21).vertice(10).z = 1.10160836279557
                .cara(21).vertice(11).x = 0.5603875
                .cara(21).vertice(11).y = 1.96244758361548
                .cara(21).vertice(11).z = 1.24991806689238
                .cara(21).vertice(12).x = 0.5603875
                .cara(21).vertice(12).y = 1.83826976485324
                .cara(21).vertice(12).z = 1.37364974661232
                .cara(21).vertice(13).x = 0.5603875
                .cara(21).vertice(13).y = 1.68962465735761
                .cara(21).vertice(13).z = 1.46657063369633
                ' Faces 22 to 33 are the strips for the upper arc, running from z = 0 round to z =
                ' 1.524. Faces 22 and 33 end on the shared corners (1.524, 0) and (1.524, 1.524),
                ' where the two arcs meet.
                .cara(22).numero_de_vertices = 4
                ' The upper strips keep the layout of the lower ones: two points at x = 0, then
                ' the same two at x = 0.5603875 in reverse. For face 22, the edges (0, 0.16562,
                ' 0.05743) and (0.5603875, 0, 0) give a normal of about (0, 0.032, -0.093). That
                ' points away from the upper centre at y ≈ 1.35255, into the solid, as in face 9.
                .cara(22).vertice(1).x = 0
                .cara(22).vertice(1).y = 1.524
                .cara(22).vertice(1).z = 0
                .cara(22).vertice(2).x = 0
                .cara(22).vertice(2).y = 1.68962465735761
                .cara(22).vertice(2).z = 0.0574293663036679
                .cara(22).vertice(3).x = 0.5603875
                .cara(22).vertice(3).y = 1.68962465735761
                .cara(22).vertice(3).z = 0.0574293663036679
                .cara(22).vertice(4).x = 0.5603875
                .cara(22).vertice(4).y = 1.524
                .cara(22).vertice(4).z = 0
                .cara(23).numero_de_vertices = 4
                .cara(23).vertice(1).x = 0
                .cara(23).vertice(1).y = 1.68962465735761
                .cara(23).vertice(1).z = 0.0574293663036679
                .cara(23).vertice(2).x = 0
                .cara(23).vertice(2).y = 1.83826976485324
                .cara(23).vertice(2).z = 0.150350253387678
                .cara(23).vertice(3).x = 0.5603875
                .cara(23).vertice(3).y = 1.83826976485324
                .cara(23).vertice(3).z = 0.150350253387678
                .cara(23).vertice(4).x = 0.5603875
                .cara(23).vertice(4).y = 1.68962465735761
                .cara(23).vertice(4).z = 0.0574293663036679
                .cara(24).numero_de_vertices = 4
                .cara(24).vertice(1).x = 0
                .cara(24).vertice(1).y = 1.83826976485324
                .cara(24).vertice(1).z = 0.150350253387678
                .cara(24).vertice(2).x = 0
                .cara(24).vertice(2).y = 1.96244758361548
                .cara(24).vertice(2).z = 0.274081933107617
                .cara(24).vertice(3).x = 0.5603875
                .cara(24).vertice(3).y = 1.96244758361548
                .cara(24).vertice(3).z = 0.274081933107617
                .cara(24).vertice(4).x = 0.5603875
                .cara(24).vertice(4).y = 1.83826976485324
                .cara(24).vertice(4).z = 0.150350253387678
                .cara(25).numero_de_vertices = 4
                .cara(25).vertice(1).x = 0
                .cara(25).vertice(1).y = 1.96244758361548
                .cara(25).vertice(1).z = 0.274081933107617
                .cara(25).vertice(2).x = 0
                .cara(25).vertice(2).y = 2.05590287190663
                .cara(25).vertice(2).z = 0.422391637204426
                .cara(25).vertice(3).x = 0.5603875
                .cara(25).vertice(3).y = 2.05590287190663
                .cara(25).vertice(3).z = 0.422391637204426
                .cara(25).vertice(4).x = 0.5603875
                .cara(25).vertice(4).y = 1.96244758361548
                .cara(25).vertice(4).z = 0.274081933107617
                .cara(26).numero_de_vertices = 4
                .cara(26).vertice(1).x = 0
                .cara(26).vertice(1).y = 2.05590287190663
                .cara(26).vertice(1).z = 0.422391637204426
                .cara(26).vertice(2).x = 0
                .cara(26).vertice(2).y = 2.11392798205053
                .cara(26).vertice(2).z = 0.587808522169821
                .cara(26).vertice(3).x = 0.5603875
                .cara(26).vertice(3).y = 2.11392798205053
                .cara(26).vertice(3).z = 0.587808522169821
                .cara(26).vertice(4).x = 0.5603875
                .cara(26).vertice(4).y = 2.05590287190663
                .cara(26).vertice(4).z = 0.422391637204426
                .cara(27).numero_de_vertices = 4
                .cara(27).vertice(1).x = 0
                .cara(27).vertice(1).y = 2.11392798205053
                .cara(27).vertice(1).z = 0.587808522169821
                .cara(27).vertice(2).x = 0
                .cara(27).vertice(2).y = 2.1336
                .cara(27).vertice(2).z = 0.762
                .cara(27).vertice(3).x = 0.5603875
                .cara(27).vertice(3).y = 2.1336
                .cara(27).vertice(3).z = 0.762
                .cara(27).vertice(4).x = 0.5603875
                .cara(27).vertice(4).y = 2.11392798205053
                .cara(27).vertice(4).z = 0.587808522169821
                ' Faces 27 and 28 share the apex edge at y = 2.1336, z = 0.762, the upper-arc
                ' counterpart of faces 14 and 15.
                .cara(28).numero_de_vertices = 4
                .cara(28).vertice(1).x = 0
                .cara(28).vertice(1).y = 2.1336
                .cara(28).vertice(1).z = 0.762
                .cara(28).vertice(2).x = 0
                .cara(28).vertice(2).y = 2.11392798205053
                .cara(28).vertice(2).z = 0.936191477830179
                .cara(28).vertice(3).x = 0.5603875
                .cara(28).vertice(3).y = 2.11392798205053
                .cara(28).vertice(3).z = 0.936191477830179
                .cara(28).vertice(4).x = 0.5603875
                .cara(28).vertice(4).y = 2.1336
                .cara(28).vertice(4).z = 0.762
                .cara(29).numero_de_vertices = 4
                .cara(29).vertice(1).x = 0
                .cara(29).vertice(1).y = 2.11392798205053
                .cara(29).vertice(1).z = 0.936191477830179
                .cara(29).vertice(2).x = 0
                .cara(29).vertice(2).y = 2.05590287190663
                .cara(29).vertice(2).z = 1.10160836279557
                .cara(29).vertice(3).x = 0.5603875
                .cara(29).vertice(3).y = 2.05590287190663
                .cara(29).vertice(3).z = 1.10160836279557
                .cara(29).vertice(4).x = 0.5603875
                .cara(29).vertice(4).y = 2.11392798205053
                .cara(29).vertice(4).z = 0.936191477830179
                .cara(30).numero_de_vertices = 4
                .cara(30).vertice(1).x = 0
                .cara(30).vertice(1).y = 2.05590287190663
                .cara(30).vertice(1).z = 1.10160836279557
                .cara(30).vertice(2).x = 0
                .cara(30).vertice(2).y = 1.96244758361548
                .cara(30).vertice(2).z = 1.24991806689238
                .cara(30).vertice(3).x = 0.5603875
                .cara(30).vertice(3).y = 1.96244758361548
                .cara(30).vertice(3).z = 1.24991806689238
                .cara(30).vertice(4).x = 0.5603875
                .cara(30).vertice(4).y = 2.05590287190663
                .cara(30).vertice(4).z = 1.10160836279557
                .cara(31).numero_de_vertices = 4
                .cara(31).vertice(1).x = 0
                .cara(31).vertice(1).y = 1.96244758361548
                .cara(31).vertice(1).z = 1.24991806689238
                .cara(31).vertice(2).x = 0
                .cara(31).vertice(2).y = 1.83826976485324
                .cara(31).vertice(2).z = 1.37364974661232
                .cara(31).vertice(3).x = 0.5603875
                .cara(31).vertice(3).y = 1.83826976485324
                .cara(31).vertice(3).z = 1.37364974661232
                .cara(31).vertice(4).x = 0.5603875
                .cara(31).vertice(4).y = 1.96244758361548
                .cara(31).vertice(4).z = 1.24991806689238
                .cara(32).numero_de_vertices = 4
                .cara(32).vertice(1).x = 0
                .cara(32).vertice(1).y = 1.83826976485324
                .cara(32).vertice(1).z = 1.37364974661232
                .cara(32).vertice(2).x = 0
                .cara(32).vertice(2).y = 1.68962465735761
                .cara(32).vertice(2).z = 1.46657063369633
                .cara(32).vertice(3).x = 0.5603875
                .cara(32).vertice(3).y = 1.68962465735761
                .cara(32).vertice(3).z = 1.46657063369633
                .cara(32).vertice(4).x = 0.5603875
                .cara(32).vertice(4).y = 1.83826976485324
                .cara(32).vertice(4).z = 1.37364974661232
                ' Face 33 fills the last gap of the upper arc, ending at (1.524, 1.524), the
                ' corner that face 9 also starts from. This closes the ring of strips around both
                ' arcs without a break.
                .cara(33).numero_de_vertices = 4
                .cara(33).vertice(1).x = 0
                .cara(33).vertice(1).y = 1.68962465735761
                .cara(33).vertice(1).z = 1.46657063369633
                .cara(33).vertice(2).x = 0
                .cara(33).vertice(2).y = 1.524
                .cara(33).vertice(2).z = 1.524
                .cara(33).vertice(3).x = 0.5603875
                .cara(33).vertice(3).y = 1.524
                .cara(33).vertice(3).z = 1.524
                .cara(33).vertice(4).x = 0.5603875
                .cara(33).vertice(4).y = 1.68962465735761
                .cara(33).vertice(4).z = 1.46657063369633
                ' This runs once, after all faces are filled. Running it again would undo the
                ' mirror and shift y down by another 1.524. It reads numero_de_vertices for each
                ' face, so those counts must match the vertices written above.
                For lado_arma As Integer = 1 To .numero_de_caras
                    ' The inner bound is each face's own vertex count, 4, 5, 13 or 15 here, so
                    ' only the listed vertices move. For example, (0.762, 3.048, 0) in face 1
                    ' becomes (-0.762, 1.524, 0), and the upper apex (0.5603875, 2.1336, 0.762)
                    ' becomes (-0.5603875, 0.6096, 0.762); z is never changed.
                    For vertice As Integer = 1 To .cara(lado_arma).numero_de_vertices
                        ' Negating x puts the box between x = -0.762 and 0, with the open side
                        ' still at x = 0 and the recess floor at -0.5603875. Mirroring one axis
                        ' also reverses the winding of every face's vertex order.
                        .cara(lado_arma).vertice(vertice).x = -.cara(lado_arma).vertice(vertice).x
                        ' The shift is 1.524, half the height. The box ends up between y = -1.524
                        ' and 1.524, and the line where the two arcs meet sits at y = 0.
                        .cara(lado_arma).vertice(vertice).y = .cara(lado_arma).vertice(vertice).y - 1.524
                    Next
                Next
            End With

        End With

    End Sub
#End Region

End Class
