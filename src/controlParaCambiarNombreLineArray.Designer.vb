<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class controlParaCambiarNombreLineArray
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.jOk = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(12, 12)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(200, 20)
        '
        'jOk
        '
        Me.jOk.Location = New System.Drawing.Point(218, 10)
        Me.jOk.Name = "jOk"
        Me.jOk.Size = New System.Drawing.Size(60, 23)
        Me.jOk.Text = "OK"
        '
        'controlParaCambiarNombreLineArray
        '
        Me.AcceptButton = Me.jOk
        Me.ClientSize = New System.Drawing.Size(290, 45)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.jOk)
        Me.Name = "controlParaCambiarNombreLineArray"
        Me.ShowIcon = False
        Me.Text = "Line array name"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents jOk As System.Windows.Forms.Button
End Class
