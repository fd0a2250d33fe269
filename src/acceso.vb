Public Module acceso
    ''' <summary>
    ''' The open project.
    ''' </summary>
    Public project As Projecto
End Module
