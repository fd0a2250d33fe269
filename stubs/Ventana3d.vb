' Stand-in for the program's OpenGL 3D view, a renderer that is not rebuilt here. It draws no
' scene: it moves the camera of CamaraDeVideo and paints its place and aim as text.
Public Class Ventana3d
    Inherits Control

    Private WithEvents reloj As New Timer
    Private pasosQueFaltan As Integer

    ''' <summary>
    ''' Moves the camera in pasos steps, over about milisegundos, to the place and aim last set.
    ''' </summary>
    Public Sub IrDondeHayQueIr(pasos As Integer, milisegundos As Integer)
        pasosQueFaltan = Math.Max(pasos, 1)
        reloj.Interval = Math.Max(milisegundos \ pasosQueFaltan, 1)
        reloj.Start()
    End Sub

    Private Sub reloj_Tick(sender As Object, e As EventArgs) Handles reloj.Tick
        CamaraDeVideo.ubicacion = acercar(CamaraDeVideo.ubicacion, CamaraDeVideo.ubicacionDestino)
        CamaraDeVideo.apunta = acercar(CamaraDeVideo.apunta, CamaraDeVideo.apuntaDestino)
        pasosQueFaltan -= 1
        If pasosQueFaltan = 0 Then reloj.Stop()
        Invalidate()
    End Sub

    ''' <summary>
    ''' One step of the pasosQueFaltan still to go from desde to hasta.
    ''' </summary>
    Private Function acercar(desde As punto3d, hasta As punto3d) As punto3d
        desde.x += (hasta.x - desde.x) / pasosQueFaltan
        desde.y += (hasta.y - desde.y) / pasosQueFaltan
        desde.z += (hasta.z - desde.z) / pasosQueFaltan
        Return desde
    End Function

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        MyBase.OnPaint(e)
        e.Graphics.Clear(Color.Black)
        Dim u As punto3d = CamaraDeVideo.ubicacion
        Dim a As punto3d = CamaraDeVideo.apunta
        Dim texto As String = String.Format("Camera at ({0:0.00}, {1:0.00}, {2:0.00}), aiming at ({3:0.00}, {4:0.00}, {5:0.00})", u.x, u.y, u.z, a.x, a.y, a.z)
        e.Graphics.DrawString(texto, Font, Brushes.White, 4, 4)
    End Sub
End Class
