''' <summary>
''' One speaker of the project in ControlDeTodosLosSpeakers. Its row is panelubicacion, which
''' that list moves into itself; each change is written into the speaker.
''' </summary>
Public Class Control_Speaker
    Private speaker As Speaker

    ''' <summary>
    ''' Lists every catalogue model, slots 1 to numero_de_modelos_speaker, so the catalogue must be
    ''' loaded before any editor is built.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        For i As Integer = 1 To Models.numero_de_modelos_speaker
            jModelo.Items.Add(Models.speakerModel(i).getName())
        Next
    End Sub

    ''' <summary>
    ''' Must be called before actualizar or any change event, since both read speaker.
    ''' </summary>
    Public Sub recibe_speaker(s As Speaker)
        speaker = s
    End Sub

    Public Sub actualizar()
        ' The prior flag is saved and restored, not cleared, so an outer caller that set it keeps
        ' it; meanwhile each assignment below fires cambio, which returns at once.
        Dim estadoControlesDeshabilitados As Boolean = Config.controles_deshabilitados
        Config.controles_deshabilitados = True
        jOn.Checked = speaker.encendido
        jSolo.Checked = speaker.solo
        jInv.Checked = speaker.polaridadInvertida
        ' Positions are held in metres; 3 m with unidad_de_medida 0.3048 shows about 9.84.
        jX.Value = speaker.ubicacion.x / Config.unidad_de_medida
        jY.Value = speaker.ubicacion.y / Config.unidad_de_medida
        jZ.Value = speaker.ubicacion.z / Config.unidad_de_medida
        jModelo.Text = speaker.modelo.getName()
        jHorizontal.Value = speaker.anguloHorizontal
        jInclinacion.Value = speaker.inclinacion
        jGiro.Value = speaker.giro
        jGanancia.Value = speaker.gananciaDb
        jRetardo.Value = speaker.retardoMs
        Config.controles_deshabilitados = estadoControlesDeshabilitados
    End Sub

    ''' <summary>
    ''' Any one change copies all controls back into the speaker, then one variacion_en_sistema call
    ''' re-places the line arrays and redraws.
    ''' </summary>
    Private Sub cambio(sender As Object, e As EventArgs) Handles jOn.CheckedChanged, jSolo.CheckedChanged, jInv.CheckedChanged, jX.ValueChanged, jY.ValueChanged, jZ.ValueChanged, jModelo.SelectedIndexChanged, jHorizontal.ValueChanged, jInclinacion.ValueChanged, jGiro.ValueChanged, jGanancia.ValueChanged, jRetardo.ValueChanged
        If Config.controles_deshabilitados Then Return
        speaker.encendido = jOn.Checked
        speaker.solo = jSolo.Checked
        speaker.polaridadInvertida = jInv.Checked
        ' Converts back to metres: 10 shown with 0.3048 stores 3.048.
        speaker.ubicacion.x = jX.Value * Config.unidad_de_medida
        speaker.ubicacion.y = jY.Value * Config.unidad_de_medida
        speaker.ubicacion.z = jZ.Value * Config.unidad_de_medida
        ' An unknown name yields model 1 after a message box.
        speaker.modelo = Models.getModelByName(jModelo.Text)
        speaker.anguloHorizontal = jHorizontal.Value
        speaker.inclinacion = jInclinacion.Value
        speaker.giro = jGiro.Value
        speaker.gananciaDb = jGanancia.Value
        speaker.retardoMs = jRetardo.Value
        Manejador.variacion_en_sistema()
    End Sub
End Class
