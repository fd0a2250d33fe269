Public Module Manejador
    ''' <summary>
    ''' The 3D window last used; the start sets it.
    ''' </summary>
    Public ultimaVentana3dOcupada As Ventana3d

    ''' <summary>
    ''' Brings the program up to date after any edit: places every line array's boxes again and
    ''' redraws the 3D window.
    ''' </summary>
    Public Sub variacion_en_sistema()
        For i As Integer = 1 To acceso.project.numeroDeLineArrays
            acceso.project.lineArray(i).actualizarPuntos()
        Next
        If ultimaVentana3dOcupada IsNot Nothing Then ultimaVentana3dOcupada.Invalidate()
    End Sub
End Module
