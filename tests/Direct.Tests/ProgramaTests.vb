''' <summary>
''' Opens the main window for each brand and checks it against acceso.project. The vertical and
''' horizontal line-array editors show arrays 1 and 2, and the speaker list has one row for each of
''' the two project speakers, stacked inside its panel. The second test checks on-screen layout: the
''' horizontal editor's box panel lies inside the editor and inside the window, and each speaker-row
''' field lines up with its column title. Each test closes its window in Finally, so a failed
''' assertion still closes it.
''' </summary>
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
            ' With no brand, array 1 uses the same model as the ixdezo brand, while the speaker
            ' rows use the first catalog model.
            Assert.Equal(modeloLineArray, acceso.project.lineArray(1).caja(1).modelo.getName())
            Assert.Equal(acceso.project.lineArray(2).nombre, ventana.jLineArrayHorizontal.jName.Text)
            Assert.Equal(2, acceso.project.numeroDeSpeakers)
            For n As Integer = 1 To 2
                Dim fila As Control_Speaker = ventana.jTodosLosSpeakers.c_speaker(n)
                Assert.Same(ventana.jTodosLosSpeakers.panel_speakers_location, fila.panelubicacion.Parent)
                ' Rows are stacked 26 pixels apart from the top of the panel, so row 2 is at 26.
                Assert.Equal((n - 1) * 26, fila.panelubicacion.Top)
                Assert.Equal(modeloSpeaker, fila.jModelo.Text)
                ' CDec is needed because the numeric box holds a Decimal while the speaker
                ' position is a Double.
                Assert.Equal(CDec(acceso.project.speaker(n).ubicacion.y), fila.jY.Value)
            Next
            ' With two speakers, no third row exists.
            Assert.Null(ventana.jTodosLosSpeakers.c_speaker(3))
        Finally
            ventana.Close()
        End Try
    End Sub

    <Fact>
    Sub LaVentanaPrincipalMuestraLasCajasYLasFilasBajoSusTitulos()
        Dim ventana As VentanaPrincipal = iniciar("")
        Try
            Dim editor As ControlDeLineArray_horizontal = ventana.jLineArrayHorizontal
            ' The controls have different parents, so every rectangle is converted to screen
            ' coordinates before they are compared.
            Dim panel As Rectangle = editor.jPanelCajas.RectangleToScreen(editor.jPanelCajas.ClientRectangle)
            Assert.True(editor.RectangleToScreen(editor.ClientRectangle).Contains(panel))
            Assert.True(ventana.RectangleToScreen(ventana.ClientRectangle).Contains(panel))
            Dim lista As ControlDeTodosLosSpeakers = ventana.jTodosLosSpeakers
            Dim fila As Control_Speaker = lista.c_speaker(1)
            Dim pares As Control(,) = {{fila.jOn, lista.Label6}, {fila.jInv, lista.Label30}, {fila.jX, lista.Label5},
                {fila.jY, lista.Label3}, {fila.jZ, lista.Label4}, {fila.jModelo, lista.Label34},
                {fila.jHorizontal, lista.Label33}, {fila.jInclinacion, lista.Label32}, {fila.jGiro, lista.Label31},
                {fila.jGanancia, lista.Label36}, {fila.jRetardo, lista.Label35}}
            For n As Integer = 0 To pares.GetUpperBound(0)
                Dim campo As Integer = pares(n, 0).PointToScreen(Point.Empty).X
                Dim titulo As Integer = pares(n, 1).PointToScreen(Point.Empty).X
                ' A field's left edge may be up to 30 pixels from its title's; the message names
                ' the title and both x values.
                Assert.True(Math.Abs(campo - titulo) <= 30, pares(n, 1).Text & ": " & campo & " / " & titulo)
            Next
        Finally
            ventana.Close()
        End Try
    End Sub
End Class
