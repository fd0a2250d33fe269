''' <summary>
''' Drives the speaker-row controls, and the rows of the older line-array editor, in a main window
''' opened for each test, and checks that each edit is written straight into the object the row is
''' bound to. xUnit creates a new instance per test, so the readonly fields open a fresh window
''' through iniciar and Dispose closes it through cerrarVentanas. The tests compare rows against
''' acceso.project, so they expect the window's speaker list to be bound to that project.
''' </summary>
Public Class FilasTests
    Implements IDisposable

    Private ReadOnly ventana As VentanaPrincipal = iniciar("")
    Private ReadOnly lista As ControlDeTodosLosSpeakers = ventana.jTodosLosSpeakers

    Public Sub Dispose() Implements IDisposable.Dispose
        cerrarVentanas()
    End Sub

    <Fact>
    Sub EditarUnaFilaCambiaSuSpeaker()
        ' Row 2 and speaker 2 are paired by index, and edits must reach only that speaker; the
        ' last assertion checks that speaker 1 keeps 0 dB.
        Dim fila As Control_Speaker = lista.c_speaker(2)
        Dim s As Speaker = acceso.project.speaker(2)
        ' No apply step follows the edits, so the asserts rely on the controls' change handlers
        ' updating the speaker as soon as each value is set.
        fila.jX.Value = 1.5D
        fila.jModelo.Text = "KENDO"
        fila.jGanancia.Value = -6D
        fila.jInv.Checked = True
        Assert.Equal(1.5, s.ubicacion.x)
        ' Same rather than Equal: the speaker must hold the catalog's own model instance.
        Assert.Same(Models.getModelByName("KENDO"), s.modelo)
        Assert.Equal(-6, s.gananciaDb)
        Assert.True(s.polaridadInvertida)
        Assert.Equal(0, acceso.project.speaker(1).gananciaDb)
    End Sub

    <Fact>
    Sub AdaptarseAOtroProyectoMuestraSusSpeakers()
        Dim otro As New Projecto
        otro.numeroDeSpeakers = 2
        For n As Integer = 1 To 2
            otro.speaker(n) = New Speaker(Models.getModelByName("OS80"))
            otro.speaker(n).ubicacion.z = n * 2
            otro.speaker(n).retardoMs = n * 10
        Next
        ' The row is taken before the switch so that Assert.Same can show adaptarseAProject reuses
        ' the row controls; speaker 2 then shows z = 2*2 = 4 and a delay of 2*10 = 20.
        Dim fila As Control_Speaker = lista.c_speaker(2)
        lista.adaptarseAProject(otro)
        Assert.Same(otro, lista.project)
        Assert.Same(fila, lista.c_speaker(2))
        Assert.Equal("OS80", fila.jModelo.Text)
        Assert.Equal(4D, fila.jZ.Value)
        Assert.Equal(20D, fila.jRetardo.Value)
        ' After the switch, edits must land in otro, not in the old project.
        fila.jGiro.Value = 15D
        Assert.Equal(15, otro.speaker(2).giro)
    End Sub

    <Fact>
    Sub ElAnguloDeUnaFilaAntiguaMueveLasCajasDeAbajo()
        ventana.jVentanaLineArray.PerformClick()
        ' Single fails unless exactly one such editor is open after the click.
        Dim antigua As ControlDeLineArrayDEPRECATED = Application.OpenForms.OfType(Of ControlDeLineArrayDEPRECATED).Single()
        Dim l As Line_array = acceso.project.lineArray(1)
        Dim primera As punto3d = l.caja(1).forma.verticeInferiorDeVolado
        Dim tercera As punto3d = l.caja(3).forma.verticeInferiorDeVolado
        Dim fila As ControlChicoCajaLineArray = antigua.controlChico(2)
        Assert.Same(l.caja(2), fila.caja)
        ' Box 2's angle must leave box 1's bottom hinge where it was but move box 3, because
        ' angles add up down the array.
        fila.jAngulo.SelectedIndex = indiceDeAngulo(fila.jAngulo, -3)
        Assert.Equal(-3, l.caja(2).forma.inclinacionDeCajaLineArray)
        Assert.Equal(primera, l.caja(1).forma.verticeInferiorDeVolado)
        Assert.NotEqual(tercera.x, l.caja(3).forma.verticeInferiorDeVolado.x)
    End Sub
End Class
