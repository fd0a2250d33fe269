<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' What the tests share: the start as the program makes it, and the closing of message boxes.
''' </summary>
Module Ayuda
    ''' <summary>
    ''' Starts the program for a brand as Sub Main does, and shows its main window.
    ''' </summary>
    Function iniciar(marca As String) As VentanaPrincipal
        Dim ventana As VentanaPrincipal = Programa.iniciar({marca})
        ventana.Show()
        Application.DoEvents()
        Return ventana
    End Function

    ''' <summary>
    ''' Runs accion, closing each message box it opens; returns how many there were.
    ''' </summary>
    Function contarCajas(accion As Action) As Integer
        Dim cajas As Integer = 0
        Dim reloj As New Timer With {.Interval = 20}
        AddHandler reloj.Tick, Sub()
                                   For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                       If f.Modal Then
                                           cajas += 1
                                           f.Close()
                                       End If
                                   Next
                               End Sub
        reloj.Start()
        accion()
        reloj.Stop()
        reloj.Dispose()
        Return cajas
    End Function

    ''' <summary>
    ''' Closes every window a test left open.
    ''' </summary>
    Sub cerrarVentanas()
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            f.Close()
        Next
    End Sub

    Function indiceDeAngulo(combo As ComboBox, angulo As Double) As Integer
        Return combo.Items.Cast(Of Object).ToList().FindIndex(Function(a) CDbl(a) = angulo)
    End Function

    ''' <summary>
    ''' Lets timers and painting run for up to milisegundos, or until hecho says so.
    ''' </summary>
    Sub esperar(milisegundos As Integer, Optional hecho As Func(Of Boolean) = Nothing)
        Dim fin As Date = Date.Now.AddMilliseconds(milisegundos)
        While Date.Now < fin AndAlso (hecho Is Nothing OrElse Not hecho())
            Application.DoEvents()
            Threading.Thread.Sleep(5)
        End While
    End Sub
End Module
