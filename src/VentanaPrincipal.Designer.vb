<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class VentanaPrincipal
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.jMenu = New System.Windows.Forms.MenuStrip()
        Me.jVista2d = New System.Windows.Forms.ToolStripMenuItem()
        Me.jVentanaLineArray = New System.Windows.Forms.ToolStripMenuItem()
        Me.jLineArray = New ControlDeLineArray()
        Me.jLineArrayHorizontal = New ControlDeLineArray_horizontal()
        Me.jSideView = New SideView()
        Me.jVentana3d = New Ventana3d()
        Me.jTodosLosSpeakers = New ControlDeTodosLosSpeakers()
        Me.jMenu.SuspendLayout()
        Me.SuspendLayout()
        '
        'jMenu
        '
        Me.jMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.jVista2d, Me.jVentanaLineArray})
        Me.jMenu.Location = New System.Drawing.Point(0, 0)
        Me.jMenu.Name = "jMenu"
        Me.jMenu.Size = New System.Drawing.Size(1290, 24)
        '
        'jVista2d
        '
        Me.jVista2d.Name = "jVista2d"
        Me.jVista2d.Text = "2D view"
        '
        'jVentanaLineArray
        '
        Me.jVentanaLineArray.Name = "jVentanaLineArray"
        Me.jVentanaLineArray.Text = "Line array window"
        '
        'jLineArray
        '
        Me.jLineArray.Location = New System.Drawing.Point(0, 27)
        Me.jLineArray.Name = "jLineArray"
        Me.jLineArray.Size = New System.Drawing.Size(269, 679)
        '
        'jLineArrayHorizontal
        '
        Me.jLineArrayHorizontal.Location = New System.Drawing.Point(275, 27)
        Me.jLineArrayHorizontal.Name = "jLineArrayHorizontal"
        Me.jLineArrayHorizontal.Size = New System.Drawing.Size(882, 159)
        '
        'jSideView
        '
        Me.jSideView.Location = New System.Drawing.Point(275, 192)
        Me.jSideView.Name = "jSideView"
        Me.jSideView.Size = New System.Drawing.Size(400, 514)
        '
        'jVentana3d
        '
        Me.jVentana3d.Location = New System.Drawing.Point(681, 192)
        Me.jVentana3d.Name = "jVentana3d"
        Me.jVentana3d.Size = New System.Drawing.Size(600, 514)
        '
        'jTodosLosSpeakers
        '
        Me.jTodosLosSpeakers.Location = New System.Drawing.Point(0, 712)
        Me.jTodosLosSpeakers.Name = "jTodosLosSpeakers"
        Me.jTodosLosSpeakers.Size = New System.Drawing.Size(1016, 250)
        '
        'VentanaPrincipal
        '
        Me.ClientSize = New System.Drawing.Size(1290, 965)
        Me.Controls.Add(Me.jLineArray)
        Me.Controls.Add(Me.jLineArrayHorizontal)
        Me.Controls.Add(Me.jSideView)
        Me.Controls.Add(Me.jVentana3d)
        Me.Controls.Add(Me.jTodosLosSpeakers)
        Me.Controls.Add(Me.jMenu)
        Me.MainMenuStrip = Me.jMenu
        Me.Name = "VentanaPrincipal"
        Me.Text = "Direct"
        Me.jMenu.ResumeLayout(False)
        Me.jMenu.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
    Friend WithEvents jMenu As System.Windows.Forms.MenuStrip
    Friend WithEvents jVista2d As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents jVentanaLineArray As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents jLineArray As ControlDeLineArray
    Friend WithEvents jLineArrayHorizontal As ControlDeLineArray_horizontal
    Friend WithEvents jSideView As SideView
    Friend WithEvents jVentana3d As Ventana3d
    Friend WithEvents jTodosLosSpeakers As ControlDeTodosLosSpeakers
End Class
