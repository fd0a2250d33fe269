Public Class ProgramaTests
    <Theory>
    <InlineData("ixdezo", "OLA2800", "OLB602")>
    <InlineData("dalnomex", "KENDO", "M-SUB28")>
    <InlineData("", "OLA2800", "SH46 3")>
    Sub LaVentanaPrincipalMuestraElProyecto(marca As String, modeloLineArray As String, modeloSpeaker As String)
        Dim ventana As VentanaPrincipal = iniciar(marca)
        Try
            Assert.Equal(acceso.project.lineArray(1).nombre, ventana.jLineArray.jName.Text)
            Assert.Equal(8D, ventana.jLineArray.jNumeroDeCajas.Value)
            Assert.Equal(modeloLineArray, acceso.project.lineArray(1).caja(1).modelo.getName())
            Assert.Equal(acceso.project.lineArray(2).nombre, ventana.jLineArrayHorizontal.jName.Text)
            Assert.Equal(2, acceso.project.numeroDeSpeakers)
            For n As Integer = 1 To 2
                Dim fila As Control_Speaker = ventana.jTodosLosSpeakers.c_speaker(n)
                Assert.Same(ventana.jTodosLosSpeakers.panel_speakers_location, fila.panelubicacion.Parent)
                Assert.Equal((n - 1) * 26, fila.panelubicacion.Top)
                Assert.Equal(modeloSpeaker, fila.jModelo.Text)
                Assert.Equal(CDec(acceso.project.speaker(n).ubicacion.y), fila.jY.Value)
            Next
            Assert.Null(ventana.jTodosLosSpeakers.c_speaker(3))
        Finally
            ventana.Close()
        End Try
    End Sub
End Class
