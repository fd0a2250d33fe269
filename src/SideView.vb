''' <summary>
''' Shows a line array from the side: along its aim to the right and z up, scaled to fit.
''' </summary>
Public Class SideView
    Inherits PictureBox

    ''' <summary>
    ''' The array drawn; when it is Nothing or has no boxes, dibujaElMundo still yields a blank
    ''' white image.
    ''' </summary>
    Public lineArrayExterno As Line_array

    ''' <summary>
    ''' Draws into a new bitmap sized to the client area; OnSizeChanged calls it again because the
    ''' scale depends on that size.
    ''' </summary>
    Public Sub dibujaElMundo()
        ' A Bitmap cannot be made with zero width or height, so a collapsed control keeps its old
        ' image.
        If ClientSize.Width < 1 OrElse ClientSize.Height < 1 Then Return
        Dim imagen As New Bitmap(ClientSize.Width, ClientSize.Height)
        Using g As Graphics = Graphics.FromImage(imagen)
            g.Clear(Color.White)
            If lineArrayExterno IsNot Nothing AndAlso lineArrayExterno.numeroDeCajas > 0 Then dibujarCajas(g)
        End Using
        ' The old image is disposed only after the new one is assigned, so the box never shows a
        ' disposed bitmap.
        Dim anterior As Image = Image
        Image = imagen
        If anterior IsNot Nothing Then anterior.Dispose()
    End Sub

    Protected Overrides Sub OnSizeChanged(e As EventArgs)
        MyBase.OnSizeChanged(e)
        dibujaElMundo()
    End Sub

    Private Sub dibujarCajas(g As Graphics)
        Dim l As Line_array = lineArrayExterno
        Dim minH, minV As Double
        Dim maxH, maxV As Double
        minH = Double.MaxValue : minV = Double.MaxValue
        maxH = Double.MinValue : maxV = Double.MinValue
        For k As Integer = 1 To l.numeroDeCajas
            With l.caja(k).forma
                For i As Integer = 1 To .numero_de_caras
                    For j As Integer = 1 To .cara(i).numero_de_vertices
                        Dim h As Double = horizontal(.cara(i).vertice(j))
                        minH = Math.Min(minH, h) : maxH = Math.Max(maxH, h)
                        minV = Math.Min(minV, .cara(i).vertice(j).z) : maxV = Math.Max(maxV, .cara(i).vertice(j).z)
                    Next
                Next
            End With
        Next
        ' With no vertex at all the bounds stay inverted from their start values, so nothing is
        ' drawn.
        If minH > maxH Then Return
        ' The tighter axis fills 90% of the client: for 200 by 100 pixels and spans of 1 m by 4 m,
        ' min(200, 25) is 25, giving 22.5 pixels per metre; a zero span counts as 0.001 m.
        Dim escala As Double = 0.9 * Math.Min(ClientSize.Width / Math.Max(maxH - minH, 0.001), ClientSize.Height / Math.Max(maxV - minV, 0.001))
        Dim centroH As Double = (minH + maxH) / 2
        Dim centroV As Double = (minV + maxV) / 2
        For k As Integer = 1 To l.numeroDeCajas
            With l.caja(k).forma
                For i As Integer = 1 To .numero_de_caras
                    Dim n As Integer = .cara(i).numero_de_vertices
                    If n < 2 Then Continue For
                    Dim puntos(n - 1) As PointF
                    For j As Integer = 1 To n
                        ' The bounds' centre maps to the client's centre; z is subtracted because
                        ' screen rows grow downward.
                        puntos(j - 1).X = CSng(ClientSize.Width / 2 + (horizontal(.cara(i).vertice(j)) - centroH) * escala)
                        puntos(j - 1).Y = CSng(ClientSize.Height / 2 - (.cara(i).vertice(j).z - centroV) * escala)
                    Next
                    g.DrawPolygon(Pens.Black, puntos)
                Next
            End With
        Next
    End Sub

    ''' <summary>
    ''' The distance along the array's aim, its rotacionBumper undone.
    ''' </summary>
    Private Function horizontal(p As punto3d) As Double
        Dim d As punto3d
        d.x = p.x - lineArrayExterno.ubicacion.x
        d.y = p.y - lineArrayExterno.ubicacion.y
        Return Calculador.rotar_en_z(d, -lineArrayExterno.rotacionBumper).x
    End Function
End Class
