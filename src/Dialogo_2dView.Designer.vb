<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Dialogo_2dView
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.vista = New SideView()
        Me.SuspendLayout()
        '
        'vista
        '
        Me.vista.Dock = System.Windows.Forms.DockStyle.Fill
        Me.vista.Name = "vista"
        '
        'Dialogo_2dView
        '
        Me.ClientSize = New System.Drawing.Size(400, 500)
        Me.Controls.Add(Me.vista)
        Me.Name = "Dialogo_2dView"
        Me.ShowIcon = False
        Me.Text = "2D view"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents vista As SideView
End Class
