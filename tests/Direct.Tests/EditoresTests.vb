''' <summary>
''' Drives the line-array editors of the main window as a user would and checks what each change
''' writes into the project, the side view, the 3D camera and the dialogs it opens. xUnit builds a
''' new instance for each test, so every test starts the program afresh for brand "dalnomex" and
''' reaches the arrays through the shared acceso.project. Dispose closes the windows a test opened
''' and puts unidad_de_medida back to 1 so one test's unit does not reach the next.
''' </summary>
Public Class EditoresTests
    Implements IDisposable

    Private ReadOnly ventana As VentanaPrincipal = iniciar("dalnomex")
    Private ReadOnly editor As ControlDeLineArray = ventana.jLineArray

    Public Sub Dispose() Implements IDisposable.Dispose
        cerrarVentanas()
        Config.unidad_de_medida = 1
    End Sub

    <Fact>
    Sub XYZEnUnidadesDePantallaVanAUbicacion()
        ' Under unit 2 the asserts expect each screen value doubled in the model: 1.5, -3 and 4
        ' become 3, -6 and 8.
        Config.unidad_de_medida = 2
        editor.jX.Value = 1.5D
        editor.jY.Value = -3D
        editor.jZ.Value = 4D
        Dim l As Line_array = acceso.project.lineArray(1)
        Assert.Equal(3, l.ubicacion.x)
        Assert.Equal(-6, l.ubicacion.y)
        Assert.Equal(8, l.ubicacion.z)
        Assert.Equal(8, l.caja(1).forma.verticeSuperiorDeVolado.z, 9)
    End Sub

    <Fact>
    Sub ElNumeroDeCajasQuedaEntre1Y40()
        Dim l As Line_array = acceso.project.lineArray(1)
        ' Counts outside 1 to 40 are clamped in both model and control: 50 becomes 40 and 0
        ' becomes 1, and only the angle combos of boxes in use stay visible.
        editor.jNumeroDeCajas.Value = 50
        Assert.Equal(40, l.numeroDeCajas)
        Assert.Equal(40D, editor.jNumeroDeCajas.Value)
        Assert.True(editor.rotacionCaja(40).Visible)
        editor.jNumeroDeCajas.Value = 0
        Assert.Equal(1, l.numeroDeCajas)
        Assert.Equal(1D, editor.jNumeroDeCajas.Value)
        Assert.True(editor.rotacionCaja(1).Visible)
        Assert.False(editor.rotacionCaja(2).Visible)
        Assert.False(editor.rotacionCaja(40).Visible)
    End Sub

    <Fact>
    Sub LaInclinacionInclinaElBumper()
        Dim l As Line_array = acceso.project.lineArray(1)
        Dim antes As Double = l.caja(1).forma.verticeInferiorDeVolado.x
        editor.jInclinacion.Value = -10
        Assert.Equal(-10, l.inclinacionBumper)
        Assert.NotEqual(antes, l.caja(1).forma.verticeInferiorDeVolado.x)
    End Sub

    <Fact>
    Sub LaRotacionConservaSuSignoAlRefrescar()
        ' Run on both editors: 30 on screen is stored as -30, and refreshing by changing the box
        ' count must show 30 again without flipping the stored sign.
        Dim comprobar = Sub(jRotacion As NumericUpDown, jNumeroDeCajas As NumericUpDown, l As Line_array)
                            jRotacion.Value = 30D
                            Assert.Equal(-30, l.rotacionBumper)
                            jNumeroDeCajas.Value = 5D
                            Assert.Equal(30D, jRotacion.Value)
                            Assert.Equal(-30, l.rotacionBumper)
                        End Sub
        comprobar(editor.jRotacion, editor.jNumeroDeCajas, editor.lineArray)
        Dim horizontal As ControlDeLineArray_horizontal = ventana.jLineArrayHorizontal
        comprobar(horizontal.jRotacion, horizontal.jNumeroDeCajas, horizontal.lineArray)
    End Sub

    <Fact>
    Sub ElAnguloDeUnaCajaMueveLasDeAbajo()
        Dim l As Line_array = acceso.project.lineArray(1)
        Dim primera As punto3d = l.caja(1).forma.verticeInferiorDeVolado
        Dim tercera As punto3d = l.caja(3).forma.verticeInferiorDeVolado
        editor.rotacionCaja(2).SelectedIndex = indiceDeAngulo(editor.rotacionCaja(2), -3)
        Assert.Equal(-3, l.caja(2).forma.inclinacionDeCajaLineArray)
        ' Box 1, above the changed box, keeps its hinge, while box 3 below it moves.
        Assert.Equal(primera, l.caja(1).forma.verticeInferiorDeVolado)
        Assert.NotEqual(tercera.x, l.caja(3).forma.verticeInferiorDeVolado.x)
    End Sub

    <Fact>
    Sub ElAnguloConComaDecimalConservaSuFraccion()
        Dim cultura As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture
        ' German culture writes decimals with a comma; -7.5 must keep its half degree in the main
        ' editor, the horizontal editor and the old window, and Finally restores the culture even
        ' if an assert fails.
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("de-DE")
        Try
            ventana.jVentanaLineArray.PerformClick()
            Dim antigua As ControlDeLineArrayDEPRECATED = Application.OpenForms.OfType(Of ControlDeLineArrayDEPRECATED).Single()
            Dim horizontal As ControlDeLineArray_horizontal = ventana.jLineArrayHorizontal
            For Each combo As ComboBox In {editor.rotacionCaja(2), horizontal.rotacionCaja(3), antigua.controlChico(4).jAngulo}
                combo.SelectedIndex = indiceDeAngulo(combo, -7.5)
            Next
            ' Changing the box count refreshes the editor, which must leave the chosen angles as
            ' they were.
            editor.jNumeroDeCajas.Value = 9
            Assert.Equal(-7.5, acceso.project.lineArray(1).caja(2).forma.inclinacionDeCajaLineArray)
            Assert.Equal(-7.5, acceso.project.lineArray(2).caja(3).forma.inclinacionDeCajaLineArray)
            Assert.Equal(-7.5, acceso.project.lineArray(1).caja(4).forma.inclinacionDeCajaLineArray)
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = cultura
        End Try
    End Sub

    <Fact>
    Sub SeApagaYSeEnciende()
        editor.jEstado.Checked = False
        Assert.False(acceso.project.lineArray(1).isOn())
        editor.jEstado.Checked = True
        Assert.True(acceso.project.lineArray(1).isOn())
    End Sub

    <Fact>
    Sub SeEligeOtroArregloPorSuNombre()
        ' Loading the other array's angles into the combos neither writes them back nor redraws.
        acceso.project.lineArray(2).caja(3).forma.inclinacionDeCajaLineArray = -3
        acceso.project.lineArray(1).caja(3).forma.inclinacionDeCajaLineArray = -4
        Dim redibujos As Integer = 0
        ' Counts repaint requests of the 3D view; switching arrays in either editor must cause
        ' none.
        AddHandler ventana.jVentana3d.Invalidated, Sub() redibujos += 1
        ' Position 1 of the name list selects the second array, which the editor title and the
        ' side view then follow.
        editor.jName.SelectedIndex = 1
        Assert.Same(acceso.project.lineArray(2), editor.lineArray)
        Assert.Equal(acceso.project.lineArray(2).nombre, editor.Text)
        Assert.Same(acceso.project.lineArray(2), ventana.jSideView.lineArrayExterno)
        ventana.jLineArrayHorizontal.jName.SelectedIndex = 0
        Assert.Equal(0, redibujos)
    End Sub

    <Fact>
    Sub ElDialogoCambiaElNombreYLasListasLoSiguen()
        ' The rename dialog opens filled with the current name, Left, as set by iniciar.
        editor.jCambioName.PerformClick()
        Dim dialogo As controlParaCambiarNombreLineArray = Application.OpenForms.OfType(Of controlParaCambiarNombreLineArray).Single()
        Assert.True(dialogo.Visible)
        Assert.Equal("Left", dialogo.TextBox1.Text)
        dialogo.TextBox1.Text = "Centre"
        ' OK stores the name and hides the dialog, after which both editors' name lists hold it.
        dialogo.jOk.PerformClick()
        Assert.Equal("Centre", acceso.project.lineArray(1).nombre)
        Assert.False(dialogo.Visible)
        Assert.Contains("Centre", editor.jName.Items.Cast(Of String))
        Assert.Contains("Centre", ventana.jLineArrayHorizontal.jName.Items.Cast(Of String))
    End Sub

    <Fact>
    Sub LocalizarLlevaLaCamaraAlArreglo()
        Dim l As Line_array = acceso.project.lineArray(1)
        ' Tried at (3, 4, 5) and at the origin: the camera must end at (7.2, 9.6, 8) and at (-7,
        ' -7, 3), three metres above the array, aimed at its location.
        For Each u As punto3d In {New punto3d With {.x = 3, .y = 4, .z = 5}, New punto3d}
            l.ubicacion = u
            editor.jLocate.PerformClick()
            Dim destino As New punto3d With {.x = If(u.x = 0, -7, 7.2), .y = If(u.x = 0, -7, 9.6), .z = u.z + 3}
            ' Polls for up to 5 s; the camera's last timer step divides by one remaining step, so
            ' it lands exactly on its destination.
            esperar(5000, Function() CamaraDeVideo.ubicacion.Equals(CamaraDeVideo.ubicacionDestino))
            Assert.Equal(destino.x, CamaraDeVideo.ubicacion.x, 9)
            Assert.Equal(destino.y, CamaraDeVideo.ubicacion.y, 9)
            Assert.Equal(destino.z, CamaraDeVideo.ubicacion.z, 9)
            Assert.Equal(u, CamaraDeVideo.apunta)
        Next
    End Sub

    <Fact>
    Sub LaVista2dMuestraElArreglo()
        ventana.jVista2d.PerformClick()
        Dim dialogo As Dialogo_2dView = Application.OpenForms.OfType(Of Dialogo_2dView).Single()
        Assert.True(dialogo.Visible)
        Assert.Equal("Left", dialogo.Text)
        Dim imagen As Bitmap = dialogo.vista.Image
        Dim negros As Integer = 0
        ' Samples every second pixel both ways, counting red below 128; more than 100 shows
        ' outlines were drawn.
        For x As Integer = 0 To imagen.Width - 1 Step 2
            For y As Integer = 0 To imagen.Height - 1 Step 2
                If imagen.GetPixel(x, y).R < 128 Then negros += 1
            Next
        Next
        Assert.True(negros > 100)
    End Sub

    <Fact>
    Sub LaVentanaAntiguaCambiaElNombre()
        ventana.jVentanaLineArray.PerformClick()
        Dim antigua As ControlDeLineArrayDEPRECATED = Application.OpenForms.OfType(Of ControlDeLineArrayDEPRECATED).Single()
        Assert.Same(acceso.project.lineArray(1), antigua.lineArray)
        ' Typing in the old window's name box renames the array and the window title at once, with
        ' no confirming button.
        antigua.jName.Text = "Delay tower"
        Assert.Equal("Delay tower", acceso.project.lineArray(1).nombre)
        Assert.Equal("Delay tower", antigua.Text)
    End Sub
End Class
