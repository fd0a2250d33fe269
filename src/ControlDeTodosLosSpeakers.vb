''' <summary>
''' Builds one Control_Speaker per speaker of a Projecto and stacks their location panels inside
''' panel_speakers_location. inicializar must run first, because adaptarseAProject and
''' actualizarControles reuse the controls it creates rather than making new ones. Both builders
''' raise Config.controles_deshabilitados while they work, then restore its earlier value.
''' </summary>
Public Class ControlDeTodosLosSpeakers
    Public project As Projecto
    ''' <summary>
    ''' Slot 0 stays empty; speakers use slots 1 to numeroDeSpeakers.
    ''' </summary>
    Public c_speaker(200) As Control_Speaker

    Public Sub inicializar(ByVal project_ As Projecto)
        ' The flag is saved rather than reset to False, so a caller that had already raised it
        ' keeps it raised.
        Dim control_a_desabilitado As Boolean = Config.controles_deshabilitados
        Config.controles_deshabilitados = True
        '--------------------------------'
        project = project_
        Dim base_Y As Integer = 0
        Dim altura As Integer = 26
        For n = 1 To project.numeroDeSpeakers
            c_speaker(n) = New Control_Speaker
            c_speaker(n).recibe_speaker(project.speaker(n))
            c_speaker(n).actualizar()
            c_speaker(n).panelubicacion.Parent = panel_speakers_location
            c_speaker(n).panelubicacion.Left = 0
            ' Rows are 26 pixels apart, so speaker 3 sits at Top = 0 + 2 * 26 = 52.
            c_speaker(n).panelubicacion.Top = base_Y + (n - 1) * altura

        Next
        '--------------------------------'
        Config.controles_deshabilitados = control_a_desabilitado
    End Sub

    Public Sub adaptarseAProject(ByVal project_ As Projecto)
        project = project_
        For a = 1 To project_.numeroDeSpeakers
            c_speaker(a).recibe_speaker(project_.speaker(a))
            c_speaker(a).actualizar()
        Next
    End Sub

    Public Sub actualizarControles()
        Dim control_a_desabilitado As Boolean = Config.controles_deshabilitados
        Config.controles_deshabilitados = True
        '-------------------------------'
        For n = 1 To project.numeroDeSpeakers
            c_speaker(n).actualizar()
        Next
        '-------------------------------'
        Config.controles_deshabilitados = control_a_desabilitado
    End Sub
End Class
