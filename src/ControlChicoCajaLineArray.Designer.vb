<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ControlChicoCajaLineArray
    Inherits System.Windows.Forms.UserControl

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.jNumero = New System.Windows.Forms.Label()
        Me.jAngulo = New System.Windows.Forms.ComboBox()
        Me.SuspendLayout()
        '
        'jNumero
        '
        Me.jNumero.Location = New System.Drawing.Point(0, 4)
        Me.jNumero.Name = "jNumero"
        Me.jNumero.Size = New System.Drawing.Size(30, 20)
        '
        'jAngulo
        '
        Me.jAngulo.Location = New System.Drawing.Point(40, 0)
        Me.jAngulo.Name = "jAngulo"
        Me.jAngulo.Size = New System.Drawing.Size(80, 21)
        '
        'ControlChicoCajaLineArray
        '
        Me.Controls.Add(Me.jNumero)
        Me.Controls.Add(Me.jAngulo)
        Me.Name = "ControlChicoCajaLineArray"
        Me.Size = New System.Drawing.Size(130, 24)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents jNumero As System.Windows.Forms.Label
    Friend WithEvents jAngulo As System.Windows.Forms.ComboBox
End Class
