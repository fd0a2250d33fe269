''' <summary>
''' Binds one Line_array to a form, writing each edit of position, tilt, rotation, name or box count
''' back to the array, then calling actualizarPuntos and Manejador.variacion_en_sistema so the rest
''' of the system sees the change. setLineArray must run before anything else, because it builds the
''' per-box controls the other methods use. actualizarControles then fills the fields and shows only
''' the active boxes. While it runs a disabled flag is raised so the change handlers return early
''' instead of writing the displayed values back.
''' </summary>
Public Class ControlDeLineArrayDEPRECATED

    Public lineArray As Line_array
    ''' <summary>
    ''' Slots are used from index 1, matching the 1-based numbering of lineArray.caja; index 0 stays
    ''' empty.
    ''' </summary>
    Public controlChico(40) As ControlChicoCajaLineArray

    Public Sub setLineArray(ByVal l As Line_array)
        lineArray = l
        For i = 1 To lineArray.numeroMaximoDeCajas
            controlChico(i) = New ControlChicoCajaLineArray
            controlChico(i).caja = lineArray.caja(i)
            controlChico(i).Parent = jPanelCajas
            controlChico(i).Left = 10
            ' Rows are stacked 30 pixels apart, so box 1 sits at 30 and box 3 at 90.
            controlChico(i).Top = i * 30
            controlChico(i).jNumero.Text = i
            controlChico(i).jAngulo.Items.Clear()
            ' The angle list offers only the angulations the box's model allows, read 1-based.
            For j = 1 To lineArray.caja(i).modelo.numeroDeAngulamientos
                controlChico(i).jAngulo.Items.add(lineArray.caja(i).modelo.angulacionLineArray(j))
            Next
        Next
    End Sub
    Public Sub actualizarControles()
        ' The previous flag value is restored at the end rather than cleared, so a call from
        ' inside a handler such as jNumeroDeCajas_ValueChanged keeps its suppression intact.
        Dim desh_cont As Boolean = controles_deshabilitados
        controles_deshabilitados = True
        Me.Text = lineArray.nombre
        jName.Text = lineArray.nombre
        jNumeroDeCajas.Value = lineArray.numeroDeCajas
        ' Stored coordinates are divided by unidad_de_medida for display; the X, Y and Z handlers
        ' multiply by it again when writing back.
        jX.Value = lineArray.ubicacion.x / unidad_de_medida
        jY.Value = lineArray.ubicacion.y / unidad_de_medida
        jZ.Value = lineArray.ubicacion.z / unidad_de_medida
        jInclinacion.Value = lineArray.inclinacionBumper
        ' Rotation is shown with the opposite sign, and jRotacion_ValueChanged negates it again,
        ' so a stored 15 displays as -15 and round-trips unchanged.
        jRotacion.Value = -lineArray.rotacionBumper
        ' Rows beyond the active box count are hidden, not destroyed, so raising the count later
        ' just shows them again.
        If lineArray.numeroDeCajas < lineArray.numeroMaximoDeCajas Then
            For i = lineArray.numeroDeCajas + 1 To lineArray.numeroMaximoDeCajas
                controlChico(i).Visible = False
            Next
        End If
        For i = 1 To lineArray.numeroDeCajas
            controlChico(i).Visible = True
            controlChico(i).jAngulo.Text = lineArray.caja(i).forma.inclinacionDeCajaLineArray
        Next
        controles_deshabilitados = desh_cont
    End Sub

    Private Sub jX_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles jX.ValueChanged
        If controles_deshabilitados Then
            Exit Sub
        End If
        Dim aux As Double
        aux = jX.Value * unidad_de_medida
        lineArray.ubicacion.x = aux
        ' Points are recomputed before the system is notified, so listeners see geometry that
        ' matches the new position.
        lineArray.actualizarPuntos()
        variacionEnSistema()
    End Sub
    Private Sub variacionEnSistema()
        Manejador.variacion_en_sistema()
    End Sub
    Private Sub jY_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles jY.ValueChanged
        If controles_deshabilitados Then
            Exit Sub
        End If
        Dim aux As Double
        aux = jY.Value * unidad_de_medida
        lineArray.ubicacion.y = aux
        lineArray.actualizarPuntos()
        variacionEnSistema()
    End Sub

    Private Sub jZ_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles jZ.ValueChanged
        If controles_deshabilitados Then
            Exit Sub
        End If
        Dim aux As Double
        aux = jZ.Value * unidad_de_medida
        lineArray.ubicacion.z = aux
        lineArray.actualizarPuntos()
        variacionEnSistema()
    End Sub

    Private Sub jFine_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles jFine.CheckedChanged
        If jFine.Checked Then
            ' The fine check box switches the step of all three position fields between 0.1 and 1.
            jX.Increment = 0.1
            jY.Increment = 0.1
            jZ.Increment = 0.1
        Else
            jX.Increment = 1
            jY.Increment = 1
            jZ.Increment = 1
        End If
    End Sub

    Private Sub jLocate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles jLocate.Click
        Dim p1 As punto3d = lineArray.ubicacion, p2 As New punto3d, u As New punto3d
        ' When the array is off the vertical axis, the viewpoint is pushed 7 units farther out
        ' along its horizontal direction and raised 3. For example, (3,4,0) gives u=(0.6,0.8,0)
        ' and p2=(7.2,9.6,3). On the axis there is no direction to normalize, so a fixed diagonal
        ' offset is used instead.
        If p1.x <> 0 Or p1.y <> 0 Then
            u.x = p1.x
            u.y = p1.y
            u.z = 0
            u = normalizaVector(u)
            p2.x = p1.x + u.x * 7
            p2.y = p1.y + u.y * 7
            p2.z = p1.z + 3
        Else
            p2.x = p1.x - 7
            p2.y = p1.y - 7
            p2.z = p1.z + 3
        End If

        setApunta_y_Ubicacion_a_la_que_hay_que_ir(p1, p2)
        ultimaVentana3dOcupada.IrDondeHayQueIr(20, 1000)
    End Sub

    Private Sub jName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles jName.TextChanged
        If controlesDeshabilitados() Then Exit Sub
        lineArray.nombre = jName.Text
        Me.Text = lineArray.nombre
    End Sub
    Private Function controlesDeshabilitados()
        Return Config.controles_deshabilitados
    End Function
    Private Sub jInclinacion_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles jInclinacion.ValueChanged
        If controlesDeshabilitados() Then Exit Sub
        Dim aux As Double
        aux = sender.value
        lineArray.inclinacionBumper = aux
        lineArray.actualizarPuntos()
        variacionEnSistema()
    End Sub

    Private Sub jRotacion_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles jRotacion.ValueChanged
        If controlesDeshabilitados() Then Exit Sub
        Dim aux As Double
        aux = -sender.value

        lineArray.rotacionBumper = aux
        lineArray.actualizarPuntos()
        variacionEnSistema()
    End Sub

    Private Sub jNumeroDeCajas_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles jNumeroDeCajas.ValueChanged
        If controlesDeshabilitados() Then Exit Sub
        Dim aux As Integer
        aux = jNumeroDeCajas.Value
        ' The box count is clamped to 1..numeroMaximoDeCajas; for example, 50 with a maximum of 12
        ' becomes 12.
        If aux > lineArray.numeroMaximoDeCajas Then
            aux = lineArray.numeroMaximoDeCajas
        End If
        If aux < 1 Then
            aux = 1
        End If
        lineArray.numeroDeCajas = aux
        lineArray.actualizarPuntos()
        ' Refreshing the controls shows or hides box rows to match the new count.
        actualizarControles()
        variacionEnSistema()
    End Sub

    Private Sub ControlDeLineArray_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
