''' <summary>
''' Binds a panel of WinForms controls to one line array, showing and editing its position, tilt,
''' rotation, box count, on/off state and the tilt of each box. setLineArray must run before
''' actualizarControles, because it loads each box's combo box with the angles its model allows, and
''' the refresh only sets text on those lists. Every edit handler writes to lineArray, calls
''' actualizarPuntos and then reports the change through Manejador. The shared flag
''' Config.controles_deshabilitados is set while the refresh writes values into controls, so those
''' handlers return early and do not echo the values back into the model.
''' </summary>
Public Class ControlDeLineArray_horizontal

    Public lineArray As Line_array
    ''' <summary>
    ''' Slots 1 to 40 are filled in New and index 0 is never used, so row n matches box n of the
    ''' line array.
    ''' </summary>
    Public rotacionCaja(40) As ComboBox
    Private label(40) As Label

    Public Sub setLineArray(l As Line_array)
        lineArray = l
        ' Only boxes up to numeroMaximoDeCajas get their lists refilled, so that count must stay
        ' within the 40 rows built in New. Clearing first stops angles from a previously bound
        ' array from piling up in the lists.
        For n As Integer = 1 To lineArray.numeroMaximoDeCajas
            rotacionCaja(n).Items.Clear()
            For i As Integer = 1 To lineArray.caja(n).modelo.numeroDeAngulamientos
                rotacionCaja(n).Items.Add(lineArray.caja(n).modelo.angulacionLineArray(i))
            Next
        Next
    End Sub

    Private Sub ControlDeLineArray_Load(sender As Object, e As EventArgs)
    End Sub

    Sub actualizarControles()

        ' The previous flag value is saved and restored rather than cleared, so calling this while
        ' the flag is already set leaves it set.
        Dim estadoControlesDeshabilitados As Boolean = Config.controles_deshabilitados

        Config.controles_deshabilitados = True

        jEstado.Checked = lineArray.isOn()

        ' Rebuilding the name list while the flag is set keeps jName_SelectedIndexChanged from
        ' reacting to the refill.
        jName.Items.Clear()
        For i As Integer = 1 To acceso.project.numeroDeLineArrays
            jName.Items.Add(acceso.project.lineArray(i).nombre)
        Next

        Me.Text = lineArray.nombre
        jName.Text = lineArray.nombre

        jNumeroDeCajas.Value = lineArray.numeroDeCajas
        ' Positions are stored in internal units and shown divided by Config.unidad_de_medida. For
        ' example, with a unit of 2, a stored x of 3 shows as 1.5.
        jX.Value = lineArray.ubicacion.x / Config.unidad_de_medida
        jY.Value = lineArray.ubicacion.y / Config.unidad_de_medida
        jZ.Value = lineArray.ubicacion.z / Config.unidad_de_medida
        jInclinacion.Value = lineArray.inclinacionBumper
        ' The sign is flipped to match the negation in jRotacion_ValueChanged, so a stored
        ' rotation of 30 shows as -30 and converts back to 30.
        jRotacion.Value = -lineArray.rotacionBumper

        ' Rows past the current box count are hidden, so shrinking from 12 boxes to 8 hides rows 9
        ' to 12.
        If lineArray.numeroDeCajas < lineArray.numeroMaximoDeCajas Then
            For i As Integer = lineArray.numeroDeCajas + 1 To lineArray.numeroMaximoDeCajas
                rotacionCaja(i).Visible = False
                label(i).Visible = False
            Next
        End If

        ' Visible rows show the tilt currently stored on each box, not an index into the list.
        For i As Integer = 1 To lineArray.numeroDeCajas
            rotacionCaja(i).Text = lineArray.caja(i).forma.inclinacionDeCajaLineArray
            rotacionCaja(i).Visible = True
            label(i).Visible = True
        Next

        Config.controles_deshabilitados = estadoControlesDeshabilitados

    End Sub

    Private Sub jX_ValueChanged(sender As Object, e As EventArgs) Handles jX.ValueChanged
        If Config.controles_deshabilitados Then Exit Sub
        ' This is the reverse of the display conversion. With a unit of 2, a spinner value of 1.5
        ' stores 3.
        Dim x As Double = jX.Value * Config.unidad_de_medida
        lineArray.ubicacion.x = x
        ' The array's points are recomputed before the change is reported, so listeners see the
        ' new geometry.
        lineArray.actualizarPuntos()
        variacionEnSistema()
    End Sub

    Private Sub variacionEnSistema()
        Manejador.variacion_en_sistema()
    End Sub

    Private Sub jY_ValueChanged(sender As Object, e As EventArgs) Handles jY.ValueChanged
        If Config.controles_deshabilitados Then Exit Sub
        Dim y As Double = jY.Value * Config.unidad_de_medida
        lineArray.ubicacion.y = y
        lineArray.actualizarPuntos()
        variacionEnSistema()
    End Sub

    Private Sub jZ_ValueChanged(sender As Object, e As EventArgs) Handles jZ.ValueChanged
        If Config.controles_deshabilitados Then Exit Sub
        Dim z As Double = jZ.Value * Config.unidad_de_medida
        lineArray.ubicacion.z = z
        lineArray.actualizarPuntos()
        variacionEnSistema()
    End Sub

    ''' <summary>
    ''' This only changes the spinner step size, 0.1 or 1 in displayed units, and leaves the stored
    ''' position untouched.
    ''' </summary>
    Private Sub jFine_CheckedChanged(sender As Object, e As EventArgs) Handles jFine.CheckedChanged
        If jFine.Checked Then   'grilla chica
            jX.Increment = 0.1D
            jY.Increment = 0.1D
            jZ.Increment = 0.1D
        Else                    'grilla grande
            jX.Increment = 1
            jY.Increment = 1
            jZ.Increment = 1
        End If
    End Sub

    Private Sub jLocate_Click(sender As Object, e As EventArgs) Handles jLocate.Click
        Dim p As punto3d = lineArray.ubicacion
        Dim ubicacion_de_camara As punto3d = New punto3d
        Dim normal As punto3d = New punto3d

        ' The camera goes 7 units further out along the direction from the origin to the array,
        ' and 3 units above it. For example, p=(3,4,0) normalizes to (0.6,0.8,0), which gives a
        ' camera at (7.2,9.6,3). When x and y are both zero, a fixed offset is used instead of
        ' normalizing. The z component is left out, so a high array gets the same horizontal offset.
        If p.x <> 0 Or p.y <> 0 Then
            normal.x = p.x
            normal.y = p.y
            normal.z = 0
            normal = Calculador.normalizaVector(normal)
            ubicacion_de_camara.x = p.x + normal.x * 7
            ubicacion_de_camara.y = p.y + normal.y * 7
            ubicacion_de_camara.z = p.z + 3
        Else
            ubicacion_de_camara.x = p.x - 7
            ubicacion_de_camara.y = p.y - 7
            ubicacion_de_camara.z = p.z + 3
        End If

        ' The target and destination are set on the camera first, and only then is the last used
        ' 3D window told to move.
        CamaraDeVideo.setApunta_y_Ubicacion_a_la_que_hay_que_ir(p, ubicacion_de_camara)
        Manejador.ultimaVentana3dOcupada.IrDondeHayQueIr(20, 1000)

    End Sub

    ''' <summary>
    ''' Gives the event handlers one place to read the shared flag that suppresses updates during a
    ''' refresh.
    ''' </summary>
    Private Function controlesDeshabilitados()
        Return Config.controles_deshabilitados
    End Function

    Private Sub jInclinacion_ValueChanged(sender As Object, e As EventArgs) Handles jInclinacion.ValueChanged
        If controlesDeshabilitados() Then Exit Sub
        ' The new value is read late-bound from the sender, which here is always jInclinacion.
        Dim inclinacion As Double = sender.value
        lineArray.inclinacionBumper = inclinacion
        lineArray.actualizarPuntos()
        variacionEnSistema()
    End Sub

    Private Sub jRotacion_ValueChanged(sender As Object, e As EventArgs) Handles jRotacion.ValueChanged
        If controlesDeshabilitados() Then Exit Sub
        Dim rotacion As Double = -sender.value                           'Aqui va un -. Pues, en realidad, el eje z, para quienes reviseN el codigo, debe seguir una notacion de mano derecha.
        lineArray.rotacionBumper = rotacion
        lineArray.actualizarPuntos()
        variacionEnSistema()
    End Sub

    ''' <summary>
    ''' The requested count is clamped to between 1 and numeroMaximoDeCajas. For example, with a
    ''' maximum of 24, asking for 30 stores 24. The refresh then writes the clamped value back into
    ''' the spinner while the flag is set.
    ''' </summary>
    Private Sub jNumeroDeCajas_ValueChanged(sender As Object, e As EventArgs) Handles jNumeroDeCajas.ValueChanged
        If controlesDeshabilitados() Then Exit Sub
        Dim numeroDeCaja As Integer = jNumeroDeCajas.Value
        If numeroDeCaja > lineArray.numeroMaximoDeCajas Then numeroDeCaja = lineArray.numeroMaximoDeCajas
        If numeroDeCaja < 1 Then numeroDeCaja = 1
        lineArray.numeroDeCajas = numeroDeCaja
        lineArray.actualizarPuntos()
        ' The controls are refreshed before the change is reported, so rows appear or disappear to
        ' match the new count.
        actualizarControles()
        variacionEnSistema()
    End Sub

    ''' <summary>
    ''' Arrays are matched by exact name, and the first match wins, so with duplicate names only the
    ''' first array can be picked here. The array is rebound before the refresh so the angle lists
    ''' fit the new boxes.
    ''' </summary>
    Private Sub jName_SelectedIndexChanged(sender As Object, e As EventArgs) Handles jName.SelectedIndexChanged
        If controlesDeshabilitados() Then Exit Sub
        For i As Integer = 1 To acceso.project.numeroDeLineArrays
            If jName.Text.Equals(acceso.project.lineArray(i).nombre) Then
                setLineArray(acceso.project.lineArray(i))
                actualizarControles()
                Exit Sub
            End If
        Next
    End Sub

    ''' <summary>
    ''' Hands the bound array and its current name to the rename control and makes it visible. The
    ''' renaming itself happens outside this panel.
    ''' </summary>
    Private Sub jCambioName_Click(sender As Object, e As EventArgs) Handles jCambioName.Click
        controlParaCambiarNombreLineArray.array = lineArray
        controlParaCambiarNombreLineArray.TextBox1.Text = lineArray.nombre
        controlParaCambiarNombreLineArray.Visible = True
        Controles.actualiza_controles_lineArray()
    End Sub


    Public Sub New()
        InitializeComponent()

        ' The designer controls are collected into arrays so that rows can be handled by index
        ' instead of one by one.
        rotacionCaja(1) = ComboBox1
        rotacionCaja(2) = ComboBox2
        rotacionCaja(3) = ComboBox3
        rotacionCaja(4) = ComboBox4
        rotacionCaja(5) = ComboBox5
        rotacionCaja(6) = ComboBox6
        rotacionCaja(7) = ComboBox7
        rotacionCaja(8) = ComboBox8
        rotacionCaja(9) = ComboBox9
        rotacionCaja(10) = ComboBox10
        rotacionCaja(11) = ComboBox11
        rotacionCaja(12) = ComboBox12
        rotacionCaja(13) = ComboBox13
        rotacionCaja(14) = ComboBox14
        rotacionCaja(15) = ComboBox15
        rotacionCaja(16) = ComboBox16
        rotacionCaja(17) = ComboBox17
        rotacionCaja(18) = ComboBox18
        rotacionCaja(19) = ComboBox19
        rotacionCaja(20) = ComboBox20
        rotacionCaja(21) = ComboBox21
        rotacionCaja(22) = ComboBox22
        rotacionCaja(23) = ComboBox23
        rotacionCaja(24) = ComboBox24
        rotacionCaja(25) = ComboBox25
        rotacionCaja(26) = ComboBox26
        rotacionCaja(27) = ComboBox27
        rotacionCaja(28) = ComboBox28
        rotacionCaja(29) = ComboBox29
        rotacionCaja(30) = ComboBox30
        rotacionCaja(31) = ComboBox31
        rotacionCaja(32) = ComboBox32
        rotacionCaja(33) = ComboBox33
        rotacionCaja(34) = ComboBox34
        rotacionCaja(35) = ComboBox35
        rotacionCaja(36) = ComboBox36
        rotacionCaja(37) = ComboBox37
        rotacionCaja(38) = ComboBox38
        rotacionCaja(39) = ComboBox39
        rotacionCaja(40) = ComboBox40

        ' The label names do not follow the row numbers: row 1 uses Label2 and rows 2 to 40 use
        ' Label8 to Label46.
        label(1) = Label2
        label(2) = Label8
        label(3) = Label9
        label(4) = Label10
        label(5) = Label11
        label(6) = Label12
        label(7) = Label13
        label(8) = Label14
        label(9) = Label15
        label(10) = Label16
        label(11) = Label17
        label(12) = Label18
        label(13) = Label19
        label(14) = Label20
        label(15) = Label21
        label(16) = Label22
        label(17) = Label23
        label(18) = Label24
        label(19) = Label25
        label(20) = Label26
        label(21) = Label27
        label(22) = Label28
        label(23) = Label29
        label(24) = Label30
        label(25) = Label31
        label(26) = Label32
        label(27) = Label33
        label(28) = Label34
        label(29) = Label35
        label(30) = Label36
        label(31) = Label37
        label(32) = Label38
        label(33) = Label39
        label(34) = Label40
        label(35) = Label41
        label(36) = Label42
        label(37) = Label43
        label(38) = Label44
        label(39) = Label45
        label(40) = Label46

        ' Each row sits 30 pixels below the one before it. Its Tag holds the row number, which the
        ' shared combo box handler uses to find which box to change.
        For i As Integer = 1 To 40
            label(i).Text = i & " -"
            label(i).Left = 15
            label(i).Top = i * 30
            rotacionCaja(i).Left = label(i).Left + 35
            rotacionCaja(i).Top = i * 30
            label(i).Tag = i
            rotacionCaja(i).Tag = i
        Next

    End Sub

    ''' <summary>
    ''' One handler serves all 40 combo boxes and tells them apart by the Tag set in New.
    ''' </summary>
    Private Sub ComboBox23_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox23.SelectedIndexChanged, ComboBox22.SelectedIndexChanged, ComboBox21.SelectedIndexChanged, ComboBox20.SelectedIndexChanged,
                                                                                          ComboBox19.SelectedIndexChanged, ComboBox18.SelectedIndexChanged, ComboBox17.SelectedIndexChanged, ComboBox16.SelectedIndexChanged,
                                                                                          ComboBox15.SelectedIndexChanged, ComboBox14.SelectedIndexChanged, ComboBox13.SelectedIndexChanged, ComboBox12.SelectedIndexChanged,
                                                                                          ComboBox11.SelectedIndexChanged, ComboBox10.SelectedIndexChanged, ComboBox9.SelectedIndexChanged, ComboBox8.SelectedIndexChanged,
                                                                                          ComboBox7.SelectedIndexChanged, ComboBox6.SelectedIndexChanged, ComboBox5.SelectedIndexChanged, ComboBox4.SelectedIndexChanged,
                                                                                          ComboBox3.SelectedIndexChanged, ComboBox2.SelectedIndexChanged, ComboBox1.SelectedIndexChanged, ComboBox40.SelectedIndexChanged,
                                                                                          ComboBox39.SelectedIndexChanged, ComboBox38.SelectedIndexChanged, ComboBox37.SelectedIndexChanged, ComboBox36.SelectedIndexChanged,
                                                                                          ComboBox35.SelectedIndexChanged, ComboBox34.SelectedIndexChanged, ComboBox33.SelectedIndexChanged, ComboBox32.SelectedIndexChanged,
                                                                                          ComboBox31.SelectedIndexChanged, ComboBox30.SelectedIndexChanged, ComboBox29.SelectedIndexChanged, ComboBox28.SelectedIndexChanged,
                                                                                          ComboBox27.SelectedIndexChanged, ComboBox26.SelectedIndexChanged, ComboBox25.SelectedIndexChanged, ComboBox24.SelectedIndexChanged

        If Config.controles_deshabilitados Then Exit Sub
        ' The Tag is the box index, from 1 to 40, and it indexes both lineArray.caja and
        ' rotacionCaja.
        Dim j As Integer = sender.tag
        ' The chosen item is the angle itself, so no text is parsed; with none chosen it is 0.
        lineArray.caja(j).forma.inclinacionDeCajaLineArray = CDbl(rotacionCaja(j).SelectedItem)
        lineArray.actualizarPuntos()
        variacionEnSistema()

    End Sub

    ''' <summary>
    ''' Turning the array on or off does not call actualizarPuntos, only setOn, and then reports the
    ''' change like the other handlers.
    ''' </summary>
    Private Sub jEstado_CheckedChanged(sender As Object, e As EventArgs) Handles jEstado.CheckedChanged
        If Config.controles_deshabilitados Then Exit Sub
        lineArray.setOn(jEstado.Checked)
        variacionEnSistema()
    End Sub

End Class
