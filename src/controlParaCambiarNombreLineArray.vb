''' <summary>
''' Asks for a new name for a line array.
''' </summary>
Public Class controlParaCambiarNombreLineArray
    Public array As Line_array

    Private Sub jOk_Click(sender As Object, e As EventArgs) Handles jOk.Click
        array.nombre = TextBox1.Text
        Hide()
        Controles.actualiza_controles_lineArray()
    End Sub
End Class
