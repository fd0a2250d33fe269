Public Module Config
    ''' <summary>
    ''' The brand whose catalogue is loaded: "ixdezo", "dalnomex", or "" for the full catalogue.
    ''' </summary>
    Public marca As String = ""
    ''' <summary>
    ''' Set while the editors load values, so that their change handlers return at once.
    ''' </summary>
    Public controles_deshabilitados As Boolean
    ''' <summary>
    ''' Metres per unit shown in the editors.
    ''' </summary>
    Public unidad_de_medida As Double = 1
End Module
