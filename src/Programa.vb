Public Module Programa
    ''' <summary>
    ''' Starts the program; the first argument, when given, is the brand whose catalogue loads.
    ''' </summary>
    Public Sub Main(args() As String)
        Application.Run(iniciar(args))
    End Sub

    ''' <summary>
    ''' Loads the catalogue, opens a project with two line arrays and two speakers, and makes the
    ''' main window on it.
    ''' </summary>
    Public Function iniciar(args() As String) As VentanaPrincipal
        If args.Length > 0 Then Config.marca = args(0)
        Models._Inicializar()

        Dim modeloLineArray As Model = Nothing
        For i As Integer = 1 To Models.numero_de_modelos_speaker
            If Models.speakerModel(i).numeroDeAngulamientos > 0 Then
                modeloLineArray = Models.speakerModel(i)
                Exit For
            End If
        Next
        Dim modeloSpeaker As Model = Models.getDefaultModelBy_Marca()
        If modeloSpeaker Is Nothing Then modeloSpeaker = Models.speakerModel(1)

        Dim p As New Projecto
        p.numeroDeLineArrays = 2
        p.lineArray(1) = New Line_array("Left", modeloLineArray, 40, 8)
        p.lineArray(1).ubicacion.y = 5
        p.lineArray(1).ubicacion.z = 8
        p.lineArray(2) = New Line_array("Right", modeloLineArray, 40, 8)
        p.lineArray(2).ubicacion.y = -5
        p.lineArray(2).ubicacion.z = 8
        p.numeroDeSpeakers = 2
        p.speaker(1) = New Speaker(modeloSpeaker)
        p.speaker(1).ubicacion.y = 3
        p.speaker(2) = New Speaker(modeloSpeaker)
        p.speaker(2).ubicacion.y = -3
        acceso.project = p
        Manejador.variacion_en_sistema()

        Return New VentanaPrincipal
    End Function
End Module
