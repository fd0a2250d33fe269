''' <summary>
''' One box of a line array in ControlDeLineArrayDEPRECATED: its number and its splay angle.
''' </summary>
Public Class ControlChicoCajaLineArray
    Public caja As Speaker

    Private Sub jAngulo_SelectedIndexChanged(sender As Object, e As EventArgs) Handles jAngulo.SelectedIndexChanged
        If Config.controles_deshabilitados Then Return
        caja.forma.inclinacionDeCajaLineArray = CDbl(jAngulo.SelectedItem)
        Manejador.variacion_en_sistema()
    End Sub
End Class
