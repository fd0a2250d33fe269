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
        Me.jMenu.Size = New System.Drawing.Size(1400, 24)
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
        Me.jLineArray.Dock = System.Windows.Forms.DockStyle.Left
        Me.jLineArray.Name = "jLineArray"
        '
        'jLineArrayHorizontal
        '
        Me.jLineArrayHorizontal.Dock = System.Windows.Forms.DockStyle.Top
        Me.jLineArrayHorizontal.Name = "jLineArrayHorizontal"
        '
        'jSideView
        '
        Me.jSideView.Dock = System.Windows.Forms.DockStyle.Left
        Me.jSideView.Name = "jSideView"
        Me.jSideView.Size = New System.Drawing.Size(400, 514)
        '
        'jVentana3d
        '
        Me.jVentana3d.Dock = System.Windows.Forms.DockStyle.Fill
        Me.jVentana3d.Name = "jVentana3d"
        '
        'jTodosLosSpeakers
        '
        Me.jTodosLosSpeakers.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.jTodosLosSpeakers.Name = "jTodosLosSpeakers"
        '
        'VentanaPrincipal
        '
        Me.ClientSize = New System.Drawing.Size(1400, 965)
        Me.Controls.Add(Me.jVentana3d)
        Me.Controls.Add(Me.jSideView)
        Me.Controls.Add(Me.jLineArrayHorizontal)
        Me.Controls.Add(Me.jTodosLosSpeakers)
        Me.Controls.Add(Me.jLineArray)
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
