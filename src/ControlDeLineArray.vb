''' <summary>
''' Edits one line array of the project through a form: its box count, position, bumper tilt and
''' rotation, per-box tilt angles, on/off state, and which array is selected. setLineArray must run
''' first to bind the array and fill each box's angle list. actualizarControles then copies the
''' array's values into the controls with the shared Config.controles_deshabilitados flag raised, so
''' the handlers ignore those assignments. Each handler, when the flag is down, writes one value
''' back into the array, calls actualizarPuntos to recompute it, and goes through variacionEnSistema
''' to redraw and notify Manejador. The constructor binds forty combo boxes and labels by index, one
''' row per box.
''' </summary>
Public Class ControlDeLineArray

    ''' <summary>
    ''' The array being edited; every handler reads it, so it has to be set through setLineArray
    ''' before the form raises any event with the flag down.
    ''' </summary>
    Public lineArray As Line_array
    ''' <summary>
    ''' Indexed from 1 to 40 to match box numbers, leaving slot 0 empty; paired row by row with
    ''' etiqueta.
    ''' </summary>
    Public rotacionCaja(40) As ComboBox
    Dim etiqueta(40) As Label
    Public c As SideView

    Public Sub setLineArray(l As Line_array)
        lineArray = l
        ' Fills the boxes up to the maximum, not just the ones in use, so raising the count later
        ' needs no refill. numeroMaximoDeCajas must not exceed 40, the last slot of rotacionCaja.
        ' The other controls are not touched here, so callers follow with actualizarControles.
        For i As Integer = 1 To lineArray.numeroMaximoDeCajas
            ' Clearing first keeps a box from holding the previous array's angles when an array
            ' with a different model is bound.
            rotacionCaja(i).Items.Clear()
            For j As Integer = 1 To lineArray.caja(i).modelo.numeroDeAngulamientos
                rotacionCaja(i).Items.Add(lineArray.caja(i).modelo.angulacionLineArray(j))
            Next
        Next
    End Sub

    Private Sub ControlDeLineArray_Load(sender As System.Object, e As System.EventArgs)

    End Sub

    Public Sub actualizarControles()
        ' The previous flag value is kept and restored at the end rather than set to False, so a
        ' call made while the flag is already up leaves it up.
        Dim estadoControlesDeshabilitados As Boolean = Config.controles_deshabilitados
        ' With the flag up, each value assigned below raises a ValueChanged or CheckedChanged
        ' handler that returns at once instead of writing the value back into the array.
        Config.controles_deshabilitados = True
        jEstado.Checked = lineArray.isOn()
        'nombre 
        jName.Items.Clear()
        ' The name list is rebuilt on every call, so renamed or added arrays appear in it.
        For i As Integer = 1 To acceso.project.numeroDeLineArrays
            jName.Items.Add(acceso.project.lineArray(i).nombre)
        Next
        Me.Text = lineArray.nombre
        jName.Text = lineArray.nombre

        'NUMERO DE CAJAS
        jNumeroDeCajas.Value = lineArray.numeroDeCajas
        'LOCATION
        jX.Value = lineArray.ubicacion.x / Config.unidad_de_medida
        jY.Value = lineArray.ubicacion.y / Config.unidad_de_medida
        jZ.Value = lineArray.ubicacion.z / Config.unidad_de_medida
        'INCLINACION
        jInclinacion.Value = lineArray.inclinacionBumper
        'ROTACION
        jRotacion.Value = -lineArray.rotacionBumper


        'labels 
        If lineArray.numeroDeCajas < lineArray.numeroMaximoDeCajas Then
            For i As Integer = lineArray.numeroDeCajas + 1 To lineArray.numeroMaximoDeCajas
                rotacionCaja(i).Visible = False
                etiqueta(i).Visible = False
            Next
        End If

        For i As Integer = 1 To lineArray.numeroDeCajas
            ' Setting Text may change the selection, but the shared combo handler ignores that
            ' while the flag is up.
            rotacionCaja(i).Text = lineArray.caja(i).forma.inclinacionDeCajaLineArray
            rotacionCaja(i).Visible = True
            etiqueta(i).Visible = True
        Next

        Config.controles_deshabilitados = estadoControlesDeshabilitados
    End Sub

    'LOCATION 
    Private Sub jX_ValueChanged(sender As Object, e As EventArgs) Handles jX.ValueChanged
        If Config.controles_deshabilitados Then Return
        Dim x As Double
        x = jX.Value * Config.unidad_de_medida
        lineArray.ubicacion.x = x
        ' actualizarPuntos recomputes the array's points from the changed value before the redraw
        ' reads them.
        lineArray.actualizarPuntos()
        variacionEnSistema()
    End Sub
    ''' <summary>
    ''' Shared last step of every edit: the side view is redrawn only while the array is on, while
    ''' Manejador is told of the change either way.
    ''' </summary>
    Private Sub variacionEnSistema()
        If jEstado.Checked Then Controles.controlSideView.dibujaElMundo()
        Manejador.variacion_en_sistema()
    End Sub
    Private Sub jY_ValueChanged(sender As Object, e As EventArgs) Handles jY.ValueChanged
        If Config.controles_deshabilitados Then Return
        Dim y As Double
        y = jY.Value * Config.unidad_de_medida
        lineArray.ubicacion.y = y
        lineArray.actualizarPuntos()
        variacionEnSistema()
    End Sub
    Private Sub jZ_ValueChanged(sender As Object, e As EventArgs) Handles jZ.ValueChanged
        If Config.controles_deshabilitados Then Return
        Dim z As Double
        z = jZ.Value * Config.unidad_de_medida
        lineArray.ubicacion.z = z
        lineArray.actualizarPuntos()
        variacionEnSistema()
    End Sub
    Private Sub jFine_CheckedChanged(sender As Object, e As EventArgs) Handles jFine.CheckedChanged
        If Config.controles_deshabilitados Then Return
        Dim fine As Boolean
        fine = jFine.Checked
        ' Only the step of the spin buttons changes, 0.1 or 1 display unit; no value is written to
        ' the array.
        If fine Then
            jX.Increment = 0.1D
            jY.Increment = 0.1D
            jZ.Increment = 0.1D
        Else
            jX.Increment = 1D
            jY.Increment = 1D
            jZ.Increment = 1D
        End If
    End Sub
    Private Sub jLocate_Click(sender As System.Object, e As System.EventArgs) Handles jLocate.Click
        If Config.controles_deshabilitados Then Return
        Dim posicion As punto3d
        posicion = lineArray.ubicacion
        Dim ubicacion_de_camara As New punto3d
        Dim normal As New punto3d
        Const distancia As Double = 7

        ' The camera is placed 7 units outward along the position's horizontal direction and 3
        ' units up. For example, (3,4,0) gives (7.2,9.6,3). When x and y are both 0 there is no
        ' outward direction, so a fixed offset of -7,-7 is used instead.
        If posicion.x <> 0 Or posicion.y <> 0 Then
            normal.x = posicion.x
            normal.y = posicion.y
            normal.z = 0
            normal = Calculador.normalizaVector(normal)
            ubicacion_de_camara.x = posicion.x + normal.x * distancia
            ubicacion_de_camara.y = posicion.y + normal.y * distancia
            ubicacion_de_camara.z = posicion.z + 3
        Else
            ubicacion_de_camara.x = posicion.x - distancia
            ubicacion_de_camara.y = posicion.y - distancia
            ubicacion_de_camara.z = posicion.z + 3
        End If

        ' The target is the array's position and the camera goes to the point worked out above;
        ' the last 3D window in use then moves there.
        Call CamaraDeVideo.setApunta_y_Ubicacion_a_la_que_hay_que_ir(posicion, ubicacion_de_camara)

        Manejador.ultimaVentana3dOcupada.IrDondeHayQueIr(20, 1000)
    End Sub
    Private Sub jInclinacion_ValueChanged(sender As Object, e As EventArgs) Handles jInclinacion.ValueChanged
        If Config.controles_deshabilitados Then Return
        ' The angle is read from the sender, which is jInclinacion, and stored as is, with no unit
        ' conversion.
        Dim i As Double = sender.value
        lineArray.inclinacionBumper = i
        lineArray.actualizarPuntos()
        variacionEnSistema()
    End Sub
    Private Sub jRotacion_ValueChanged(sender As Object, e As EventArgs) Handles jRotacion.ValueChanged
        If Config.controles_deshabilitados Then Return
        Dim i As Double = -sender.value
        lineArray.rotacionBumper = i
        lineArray.actualizarPuntos()
        variacionEnSistema()
    End Sub
    'numero de cajas 
    Private Sub jNumeroDeCajas_ValueChanged(sender As Object, e As EventArgs) Handles jNumeroDeCajas.ValueChanged
        If Config.controles_deshabilitados Then Return
        Dim i As Integer = CInt(jNumeroDeCajas.Value)
        ' The count is clamped between 1 and the maximum; with a maximum of 16, an entry of 20
        ' stores 16 and an entry of 0 stores 1.
        If i > lineArray.numeroMaximoDeCajas Then i = lineArray.numeroMaximoDeCajas
        If i < 1 Then i = 1
        lineArray.numeroDeCajas = i
        lineArray.actualizarPuntos()
        ' actualizarControles shows or hides rows for the new count and puts a clamped value back
        ' in the spin box. It raises the flag, so that update does not reenter this handler.
        actualizarControles()
        variacionEnSistema()
    End Sub

    'nombre
    Private Sub jName_SelectedIndexChanged(sender As Object, e As EventArgs) Handles jName.SelectedIndexChanged
        If Config.controles_deshabilitados Then Return
        ' Arrays are matched by name, and Exit For means the first array with that name wins when
        ' names repeat. With no match, the current array stays bound.
        For n As Integer = 1 To acceso.project.numeroDeLineArrays
            If jName.Text.Equals(acceso.project.lineArray(n).nombre) Then
                setLineArray(acceso.project.lineArray(n))
                actualizarControles()
                Exit For
            End If
        Next
        ' The side view is pointed at the bound array and redrawn when the array is on, even if no
        ' name matched.
        If jEstado.Checked Then
            Controles.controlSideView.lineArrayExterno = lineArray
            Controles.controlSideView.dibujaElMundo()
        End If
    End Sub
    Private Sub jCambioName_Click(sender As System.Object, e As System.EventArgs) Handles jCambioName.Click
        If Config.controles_deshabilitados Then Return
        ' The rename form gets the array itself and its current name; showing the form through
        ' Visible does not wait for it to close.
        My.Forms.controlParaCambiarNombreLineArray.array = lineArray
        My.Forms.controlParaCambiarNombreLineArray.TextBox1.Text = lineArray.nombre
        My.Forms.controlParaCambiarNombreLineArray.Visible = True
        Call Controles.actualiza_controles_lineArray()
    End Sub

    Public Sub New()
        ' Llamada necesaria para el diseñador.
        InitializeComponent()
        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().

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

        etiqueta(1) = Label2
        etiqueta(2) = Label8
        etiqueta(3) = Label9
        etiqueta(4) = Label10
        etiqueta(5) = Label11
        etiqueta(6) = Label12
        etiqueta(7) = Label13
        etiqueta(8) = Label14
        etiqueta(9) = Label15
        etiqueta(10) = Label16
        etiqueta(11) = Label17
        etiqueta(12) = Label18
        etiqueta(13) = Label19
        etiqueta(14) = Label20
        etiqueta(15) = Label21
        etiqueta(16) = Label22
        etiqueta(17) = Label23
        etiqueta(18) = Label24
        etiqueta(19) = Label25
        etiqueta(20) = Label26
        etiqueta(21) = Label27
        etiqueta(22) = Label28
        etiqueta(23) = Label29
        etiqueta(24) = Label30
        etiqueta(25) = Label31
        etiqueta(26) = Label32
        etiqueta(27) = Label33
        etiqueta(28) = Label34
        etiqueta(29) = Label35
        etiqueta(30) = Label36
        etiqueta(31) = Label37
        etiqueta(32) = Label38
        etiqueta(33) = Label39
        etiqueta(34) = Label40
        etiqueta(35) = Label41
        etiqueta(36) = Label42
        etiqueta(37) = Label43
        etiqueta(38) = Label44
        etiqueta(39) = Label45
        etiqueta(40) = Label46

        ' Rows are laid out 27 pixels apart from a top of 32, so row 1 sits at 32 and row 2 at 59,
        ' with each combo 30 pixels right of its label. Tag stores the row number for the shared
        ' combo handler.
        For i As Integer = 1 To 40
            etiqueta(i).Text = CStr(i) & " -"
            etiqueta(i).Left = 15
            etiqueta(i).Top = i * 27 + 5
            rotacionCaja(i).Left = etiqueta(i).Left + 30
            rotacionCaja(i).Top = i * 27 + 5
            etiqueta(i).Tag = i
            rotacionCaja(i).Tag = i
        Next
    End Sub

    ''' <summary>
    ''' One handler serves all 40 combo boxes; the row comes from the Tag set in the constructor, so
    ''' it maps straight to the box of that number.
    ''' </summary>
    Private Sub ComboBox23_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox23.SelectedIndexChanged, ComboBox22.SelectedIndexChanged, ComboBox21.SelectedIndexChanged, ComboBox20.SelectedIndexChanged, ComboBox19.SelectedIndexChanged, ComboBox18.SelectedIndexChanged, ComboBox17.SelectedIndexChanged, ComboBox16.SelectedIndexChanged, ComboBox15.SelectedIndexChanged, ComboBox14.SelectedIndexChanged, ComboBox13.SelectedIndexChanged, ComboBox12.SelectedIndexChanged, ComboBox11.SelectedIndexChanged, ComboBox10.SelectedIndexChanged, ComboBox9.SelectedIndexChanged, ComboBox8.SelectedIndexChanged, ComboBox7.SelectedIndexChanged, ComboBox6.SelectedIndexChanged, ComboBox5.SelectedIndexChanged, ComboBox4.SelectedIndexChanged, ComboBox3.SelectedIndexChanged, ComboBox2.SelectedIndexChanged, ComboBox40.SelectedIndexChanged, ComboBox39.SelectedIndexChanged, ComboBox38.SelectedIndexChanged, ComboBox37.SelectedIndexChanged, ComboBox36.SelectedIndexChanged, ComboBox35.SelectedIndexChanged, ComboBox34.SelectedIndexChanged, ComboBox33.SelectedIndexChanged, ComboBox32.SelectedIndexChanged, ComboBox31.SelectedIndexChanged, ComboBox30.SelectedIndexChanged, ComboBox29.SelectedIndexChanged, ComboBox28.SelectedIndexChanged, ComboBox27.SelectedIndexChanged, ComboBox26.SelectedIndexChanged, ComboBox25.SelectedIndexChanged, ComboBox24.SelectedIndexChanged, ComboBox1.SelectedIndexChanged

        If Config.controles_deshabilitados Then Return
        Dim i As Integer
        i = sender.tag
        ' The chosen item is the angle itself, so no text is read back under the culture's
        ' decimal separator; with no item chosen the angle is 0.
        lineArray.caja(i).forma.inclinacionDeCajaLineArray = CDbl(rotacionCaja(i).SelectedItem)
        lineArray.actualizarPuntos()
        variacionEnSistema()
    End Sub

    Private Sub jEstado_CheckedChanged(sender As Object, e As EventArgs) Handles jEstado.CheckedChanged
        If Config.controles_deshabilitados Then Return
        ' setOn runs before actualizarPuntos so the points are rebuilt for the new state; the side
        ' view is redrawn only when the array is turned on.
        lineArray.setOn(jEstado.Checked)
        lineArray.actualizarPuntos()
        variacionEnSistema()
    End Sub

    Private Sub ControlDeLineArray_Load_1(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Opens the 2D view dialog for the given array, which need not be the bound one, and keeps the
    ''' dialog above other windows.
    ''' </summary>
    Public Sub muestraVentana2dView(l As Line_array)
        My.Forms.Dialogo_2dView.inicializar(l)
        My.Forms.Dialogo_2dView.Visible = True
        My.Forms.Dialogo_2dView.TopMost = True
    End Sub
End Class
