Public Class Dialogo_2dView
    ''' <summary>
    ''' Shows line array l from the side, its name in the title.
    ''' </summary>
    Public Sub inicializar(l As Line_array)
        vista.lineArrayExterno = l
        Text = l.nombre
        vista.dibujaElMundo()
    End Sub
End Class
