<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Control_Speaker
    Inherits System.Windows.Forms.UserControl

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.jOn = New System.Windows.Forms.CheckBox()
        Me.jSolo = New System.Windows.Forms.CheckBox()
        Me.jInv = New System.Windows.Forms.CheckBox()
        Me.jX = New System.Windows.Forms.NumericUpDown()
        Me.jY = New System.Windows.Forms.NumericUpDown()
        Me.jZ = New System.Windows.Forms.NumericUpDown()
        Me.jModelo = New System.Windows.Forms.ComboBox()
        Me.jHorizontal = New System.Windows.Forms.NumericUpDown()
        Me.jInclinacion = New System.Windows.Forms.NumericUpDown()
        Me.jGiro = New System.Windows.Forms.NumericUpDown()
        Me.jGanancia = New System.Windows.Forms.NumericUpDown()
        Me.jRetardo = New System.Windows.Forms.NumericUpDown()
        Me.panelubicacion = New System.Windows.Forms.Panel()
        Me.panelubicacion.SuspendLayout()
        Me.SuspendLayout()
        '
        'jOn
        '
        Me.jOn.Location = New System.Drawing.Point(58, 2)
        Me.jOn.Name = "jOn"
        Me.jOn.Size = New System.Drawing.Size(15, 20)
        '
        'jSolo
        '
        Me.jSolo.Location = New System.Drawing.Point(114, 2)
        Me.jSolo.Name = "jSolo"
        Me.jSolo.Size = New System.Drawing.Size(15, 20)
        '
        'jInv
        '
        Me.jInv.Location = New System.Drawing.Point(148, 2)
        Me.jInv.Name = "jInv"
        Me.jInv.Size = New System.Drawing.Size(15, 20)
        '
        'jX
        '
        Me.jX.Location = New System.Drawing.Point(175, 2)
        Me.jX.Name = "jX"
        Me.jX.Size = New System.Drawing.Size(65, 20)
        Me.jX.DecimalPlaces = 2
        Me.jX.Minimum = New Decimal(-100000)
        Me.jX.Maximum = New Decimal(100000)
        '
        'jY
        '
        Me.jY.Location = New System.Drawing.Point(248, 2)
        Me.jY.Name = "jY"
        Me.jY.Size = New System.Drawing.Size(65, 20)
        Me.jY.DecimalPlaces = 2
        Me.jY.Minimum = New Decimal(-100000)
        Me.jY.Maximum = New Decimal(100000)
        '
        'jZ
        '
        Me.jZ.Location = New System.Drawing.Point(322, 2)
        Me.jZ.Name = "jZ"
        Me.jZ.Size = New System.Drawing.Size(65, 20)
        Me.jZ.DecimalPlaces = 2
        Me.jZ.Minimum = New Decimal(-100000)
        Me.jZ.Maximum = New Decimal(100000)
        '
        'jModelo
        '
        Me.jModelo.Location = New System.Drawing.Point(392, 2)
        Me.jModelo.Name = "jModelo"
        Me.jModelo.Size = New System.Drawing.Size(100, 20)
        Me.jModelo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'jHorizontal
        '
        Me.jHorizontal.Location = New System.Drawing.Point(498, 2)
        Me.jHorizontal.Name = "jHorizontal"
        Me.jHorizontal.Size = New System.Drawing.Size(60, 20)
        Me.jHorizontal.DecimalPlaces = 1
        Me.jHorizontal.Minimum = New Decimal(-360)
        Me.jHorizontal.Maximum = New Decimal(360)
        '
        'jInclinacion
        '
        Me.jInclinacion.Location = New System.Drawing.Point(570, 2)
        Me.jInclinacion.Name = "jInclinacion"
        Me.jInclinacion.Size = New System.Drawing.Size(60, 20)
        Me.jInclinacion.DecimalPlaces = 1
        Me.jInclinacion.Minimum = New Decimal(-360)
        Me.jInclinacion.Maximum = New Decimal(360)
        '
        'jGiro
        '
        Me.jGiro.Location = New System.Drawing.Point(642, 2)
        Me.jGiro.Name = "jGiro"
        Me.jGiro.Size = New System.Drawing.Size(60, 20)
        Me.jGiro.DecimalPlaces = 1
        Me.jGiro.Minimum = New Decimal(-360)
        Me.jGiro.Maximum = New Decimal(360)
        '
        'jGanancia
        '
        Me.jGanancia.Location = New System.Drawing.Point(708, 2)
        Me.jGanancia.Name = "jGanancia"
        Me.jGanancia.Size = New System.Drawing.Size(60, 20)
        Me.jGanancia.DecimalPlaces = 1
        Me.jGanancia.Minimum = New Decimal(-100)
        Me.jGanancia.Maximum = New Decimal(100)
        '
        'jRetardo
        '
        Me.jRetardo.Location = New System.Drawing.Point(775, 2)
        Me.jRetardo.Name = "jRetardo"
        Me.jRetardo.Size = New System.Drawing.Size(65, 20)
        Me.jRetardo.DecimalPlaces = 2
        Me.jRetardo.Minimum = New Decimal(0)
        Me.jRetardo.Maximum = New Decimal(100000)
        '
        'panelubicacion
        '
        Me.panelubicacion.Controls.Add(Me.jOn)
        Me.panelubicacion.Controls.Add(Me.jSolo)
        Me.panelubicacion.Controls.Add(Me.jInv)
        Me.panelubicacion.Controls.Add(Me.jX)
        Me.panelubicacion.Controls.Add(Me.jY)
        Me.panelubicacion.Controls.Add(Me.jZ)
        Me.panelubicacion.Controls.Add(Me.jModelo)
        Me.panelubicacion.Controls.Add(Me.jHorizontal)
        Me.panelubicacion.Controls.Add(Me.jInclinacion)
        Me.panelubicacion.Controls.Add(Me.jGiro)
        Me.panelubicacion.Controls.Add(Me.jGanancia)
        Me.panelubicacion.Controls.Add(Me.jRetardo)
        Me.panelubicacion.Location = New System.Drawing.Point(0, 0)
        Me.panelubicacion.Name = "panelubicacion"
        Me.panelubicacion.Size = New System.Drawing.Size(1000, 26)
        '
        'Control_Speaker
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.panelubicacion)
        Me.Name = "Control_Speaker"
        Me.Size = New System.Drawing.Size(1000, 26)
        Me.panelubicacion.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents jOn As System.Windows.Forms.CheckBox
    Friend WithEvents jSolo As System.Windows.Forms.CheckBox
    Friend WithEvents jInv As System.Windows.Forms.CheckBox
    Friend WithEvents jX As System.Windows.Forms.NumericUpDown
    Friend WithEvents jY As System.Windows.Forms.NumericUpDown
    Friend WithEvents jZ As System.Windows.Forms.NumericUpDown
    Friend WithEvents jModelo As System.Windows.Forms.ComboBox
    Friend WithEvents jHorizontal As System.Windows.Forms.NumericUpDown
    Friend WithEvents jInclinacion As System.Windows.Forms.NumericUpDown
    Friend WithEvents jGiro As System.Windows.Forms.NumericUpDown
    Friend WithEvents jGanancia As System.Windows.Forms.NumericUpDown
    Friend WithEvents jRetardo As System.Windows.Forms.NumericUpDown
    Friend WithEvents panelubicacion As System.Windows.Forms.Panel
End Class
