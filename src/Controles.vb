''' <summary>
''' The views and editors that the main window shows.
''' </summary>
Public Module Controles
    Public controlSideView As SideView
    Public controlDeLineArray As ControlDeLineArray
    Public controlDeLineArrayHorizontal As ControlDeLineArray_horizontal

    ''' <summary>
    ''' Refreshes the line-array editors, so that a new name shows in their name lists.
    ''' </summary>
    Public Sub actualiza_controles_lineArray()
        controlDeLineArray.actualizarControles()
        controlDeLineArrayHorizontal.actualizarControles()
    End Sub
End Module
