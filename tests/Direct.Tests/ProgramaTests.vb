Public Class ProgramaTests
    <Theory>
    <InlineData("ixdezo")>
    <InlineData("dalnomex")>
    <InlineData("")>
    Sub LaVentanaPrincipalMuestraElProyecto(marca As String)
        Dim ventana As VentanaPrincipal = iniciar(marca)
        Try
            Assert.Equal(acceso.project.lineArray(1).nombre, ventana.jLineArray.jName.Text)
            Assert.Equal(8D, ventana.jLineArray.jNumeroDeCajas.Value)
            Assert.Equal(acceso.project.lineArray(2).nombre, ventana.jLineArrayHorizontal.jName.Text)
            Assert.Equal(2, acceso.project.numeroDeSpeakers)
            For n As Integer = 1 To 2
                Dim fila As Control_Speaker = ventana.jTodosLosSpeakers.c_speaker(n)
                Assert.Same(ventana.jTodosLosSpeakers.panel_speakers_location, fila.panelubicacion.Parent)
                Assert.Equal(acceso.project.speaker(n).modelo.getName(), fila.jModelo.Text)
                Assert.Equal(CDec(acceso.project.speaker(n).ubicacion.y), fila.jY.Value)
            Next
        Finally
            ventana.Close()
        End Try
    End Sub
End Class
