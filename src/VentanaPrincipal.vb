''' <summary>
''' The main window: the editors of line arrays 1 and 2, the speakers list, the side view and the
''' 3D view, each registered where Controles and Manejador look for it.
''' </summary>
Public Class VentanaPrincipal
    Public Sub New()
        InitializeComponent()
        Controles.controlDeLineArray = jLineArray
        Controles.controlDeLineArrayHorizontal = jLineArrayHorizontal
        Controles.controlSideView = jSideView
        Manejador.ultimaVentana3dOcupada = jVentana3d

        jLineArray.setLineArray(acceso.project.lineArray(1))
        jLineArray.actualizarControles()
        jLineArrayHorizontal.setLineArray(acceso.project.lineArray(2))
        jLineArrayHorizontal.actualizarControles()
        jTodosLosSpeakers.inicializar(acceso.project)
        jSideView.lineArrayExterno = acceso.project.lineArray(1)
        jSideView.dibujaElMundo()
    End Sub

    Private Sub jVista2d_Click(sender As Object, e As EventArgs) Handles jVista2d.Click
        jLineArray.muestraVentana2dView(jLineArray.lineArray)
    End Sub

    Private Sub jVentanaLineArray_Click(sender As Object, e As EventArgs) Handles jVentanaLineArray.Click
        Dim ventana As New ControlDeLineArrayDEPRECATED
        ventana.setLineArray(acceso.project.lineArray(1))
        ventana.actualizarControles()
        ventana.Show()
    End Sub
End Class
