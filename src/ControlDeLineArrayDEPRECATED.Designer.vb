<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ControlDeLineArrayDEPRECATED
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.jX = New System.Windows.Forms.NumericUpDown()
        Me.jY = New System.Windows.Forms.NumericUpDown()
        Me.jZ = New System.Windows.Forms.NumericUpDown()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.jFine = New System.Windows.Forms.CheckBox()
        Me.jLocate = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.jName = New System.Windows.Forms.TextBox()
        Me.jInclinacion = New System.Windows.Forms.NumericUpDown()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.jRotacion = New System.Windows.Forms.NumericUpDown()
        Me.jPanelCajas = New System.Windows.Forms.Panel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.jNumeroDeCajas = New System.Windows.Forms.NumericUpDown()
        CType(Me.jX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.jY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.jZ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.jInclinacion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.jRotacion, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.jPanelCajas.SuspendLayout()
        CType(Me.jNumeroDeCajas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'jX
        '
        Me.jX.DecimalPlaces = 1
        Me.jX.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.jX.Location = New System.Drawing.Point(3, 80)
        Me.jX.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.jX.Minimum = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.jX.Name = "jX"
        Me.jX.Size = New System.Drawing.Size(96, 26)
        Me.jX.TabIndex = 0
        '
        'jY
        '
        Me.jY.DecimalPlaces = 1
        Me.jY.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.jY.Location = New System.Drawing.Point(105, 80)
        Me.jY.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.jY.Minimum = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.jY.Name = "jY"
        Me.jY.Size = New System.Drawing.Size(96, 26)
        Me.jY.TabIndex = 1
        '
        'jZ
        '
        Me.jZ.DecimalPlaces = 1
        Me.jZ.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.jZ.Location = New System.Drawing.Point(207, 80)
        Me.jZ.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.jZ.Minimum = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.jZ.Name = "jZ"
        Me.jZ.Size = New System.Drawing.Size(96, 26)
        Me.jZ.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(3, 64)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(78, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Location X Y Z"
        '
        'jFine
        '
        Me.jFine.AutoSize = True
        Me.jFine.Location = New System.Drawing.Point(207, 57)
        Me.jFine.Name = "jFine"
        Me.jFine.Size = New System.Drawing.Size(100, 17)
        Me.jFine.TabIndex = 4
        Me.jFine.Text = "Fine increments"
        Me.jFine.UseVisualStyleBackColor = True
        '
        'jLocate
        '
        Me.jLocate.Location = New System.Drawing.Point(228, 112)
        Me.jLocate.Name = "jLocate"
        Me.jLocate.Size = New System.Drawing.Size(75, 23)
        Me.jLocate.TabIndex = 5
        Me.jLocate.Text = "Locate"
        Me.jLocate.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(75, 21)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(41, 13)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Name :"
        '
        'jName
        '
        Me.jName.Location = New System.Drawing.Point(122, 18)
        Me.jName.Name = "jName"
        Me.jName.Size = New System.Drawing.Size(181, 20)
        Me.jName.TabIndex = 7
        '
        'jInclinacion
        '
        Me.jInclinacion.DecimalPlaces = 1
        Me.jInclinacion.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.jInclinacion.Location = New System.Drawing.Point(72, 158)
        Me.jInclinacion.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.jInclinacion.Minimum = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.jInclinacion.Name = "jInclinacion"
        Me.jInclinacion.Size = New System.Drawing.Size(79, 26)
        Me.jInclinacion.TabIndex = 8
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(5, 165)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(61, 13)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "Inclination :"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(157, 165)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(53, 13)
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "Rotation :"
        '
        'jRotacion
        '
        Me.jRotacion.DecimalPlaces = 1
        Me.jRotacion.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.jRotacion.Location = New System.Drawing.Point(224, 158)
        Me.jRotacion.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.jRotacion.Minimum = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.jRotacion.Name = "jRotacion"
        Me.jRotacion.Size = New System.Drawing.Size(79, 26)
        Me.jRotacion.TabIndex = 10
        '
        'jPanelCajas
        '
        Me.jPanelCajas.AutoScroll = True
        Me.jPanelCajas.Controls.Add(Me.Label7)
        Me.jPanelCajas.Controls.Add(Me.Label6)
        Me.jPanelCajas.Location = New System.Drawing.Point(3, 200)
        Me.jPanelCajas.Name = "jPanelCajas"
        Me.jPanelCajas.Size = New System.Drawing.Size(304, 292)
        Me.jPanelCajas.TabIndex = 12
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(16, 11)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(15, 13)
        Me.Label7.TabIndex = 11
        Me.Label7.Text = "N"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(59, 11)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(34, 13)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "Angle"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(5, 133)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(61, 13)
        Me.Label5.TabIndex = 14
        Me.Label5.Text = "Box count :"
        '
        'jNumeroDeCajas
        '
        Me.jNumeroDeCajas.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.jNumeroDeCajas.Location = New System.Drawing.Point(72, 126)
        Me.jNumeroDeCajas.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.jNumeroDeCajas.Minimum = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.jNumeroDeCajas.Name = "jNumeroDeCajas"
        Me.jNumeroDeCajas.Size = New System.Drawing.Size(79, 26)
        Me.jNumeroDeCajas.TabIndex = 13
        '
        'ControlDeLineArrayDEPRECATED
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(310, 502)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.jNumeroDeCajas)
        Me.Controls.Add(Me.jPanelCajas)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.jRotacion)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.jInclinacion)
        Me.Controls.Add(Me.jName)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.jLocate)
        Me.Controls.Add(Me.jFine)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.jZ)
        Me.Controls.Add(Me.jY)
        Me.Controls.Add(Me.jX)
        Me.Name = "ControlDeLineArray"
        Me.ShowIcon = False
        Me.Text = "Line array"
        CType(Me.jX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.jY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.jZ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.jInclinacion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.jRotacion, System.ComponentModel.ISupportInitialize).EndInit()
        Me.jPanelCajas.ResumeLayout(False)
        Me.jPanelCajas.PerformLayout()
        CType(Me.jNumeroDeCajas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents jX As System.Windows.Forms.NumericUpDown
    Friend WithEvents jY As System.Windows.Forms.NumericUpDown
    Friend WithEvents jZ As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents jFine As System.Windows.Forms.CheckBox
    Friend WithEvents jLocate As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents jName As System.Windows.Forms.TextBox
    Friend WithEvents jInclinacion As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents jRotacion As System.Windows.Forms.NumericUpDown
    Friend WithEvents jPanelCajas As System.Windows.Forms.Panel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents jNumeroDeCajas As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
End Class
