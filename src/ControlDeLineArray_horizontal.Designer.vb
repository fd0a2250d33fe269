<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ControlDeLineArray_horizontal
    Inherits System.Windows.Forms.UserControl

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.jNumeroDeCajas = New System.Windows.Forms.NumericUpDown()
        Me.jPanelCajas = New System.Windows.Forms.Panel()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.ComboBox40 = New System.Windows.Forms.ComboBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.ComboBox39 = New System.Windows.Forms.ComboBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.ComboBox38 = New System.Windows.Forms.ComboBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.ComboBox37 = New System.Windows.Forms.ComboBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.ComboBox36 = New System.Windows.Forms.ComboBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.ComboBox35 = New System.Windows.Forms.ComboBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.ComboBox34 = New System.Windows.Forms.ComboBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.ComboBox33 = New System.Windows.Forms.ComboBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.ComboBox32 = New System.Windows.Forms.ComboBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.ComboBox31 = New System.Windows.Forms.ComboBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.ComboBox30 = New System.Windows.Forms.ComboBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.ComboBox29 = New System.Windows.Forms.ComboBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.ComboBox28 = New System.Windows.Forms.ComboBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.ComboBox27 = New System.Windows.Forms.ComboBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.ComboBox26 = New System.Windows.Forms.ComboBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.ComboBox25 = New System.Windows.Forms.ComboBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.ComboBox24 = New System.Windows.Forms.ComboBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.ComboBox23 = New System.Windows.Forms.ComboBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.ComboBox22 = New System.Windows.Forms.ComboBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.ComboBox21 = New System.Windows.Forms.ComboBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.ComboBox20 = New System.Windows.Forms.ComboBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.ComboBox19 = New System.Windows.Forms.ComboBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.ComboBox18 = New System.Windows.Forms.ComboBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.ComboBox17 = New System.Windows.Forms.ComboBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.ComboBox16 = New System.Windows.Forms.ComboBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.ComboBox15 = New System.Windows.Forms.ComboBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.ComboBox14 = New System.Windows.Forms.ComboBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.ComboBox13 = New System.Windows.Forms.ComboBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.ComboBox12 = New System.Windows.Forms.ComboBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.ComboBox11 = New System.Windows.Forms.ComboBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.ComboBox10 = New System.Windows.Forms.ComboBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.ComboBox9 = New System.Windows.Forms.ComboBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.ComboBox8 = New System.Windows.Forms.ComboBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.ComboBox7 = New System.Windows.Forms.ComboBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.ComboBox6 = New System.Windows.Forms.ComboBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.ComboBox5 = New System.Windows.Forms.ComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.ComboBox4 = New System.Windows.Forms.ComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.jRotacion = New System.Windows.Forms.NumericUpDown()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.jInclinacion = New System.Windows.Forms.NumericUpDown()
        Me.jLocate = New System.Windows.Forms.Button()
        Me.jFine = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.jZ = New System.Windows.Forms.NumericUpDown()
        Me.jY = New System.Windows.Forms.NumericUpDown()
        Me.jX = New System.Windows.Forms.NumericUpDown()
        Me.jName = New System.Windows.Forms.ComboBox()
        Me.jCambioName = New System.Windows.Forms.Button()
        Me.jEstado = New System.Windows.Forms.CheckBox()
        CType(Me.jNumeroDeCajas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.jPanelCajas.SuspendLayout()
        CType(Me.jRotacion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.jInclinacion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.jZ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.jY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.jX, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(298, 22)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(61, 13)
        Me.Label5.TabIndex = 29
        Me.Label5.Text = "Box count :"
        '
        'jNumeroDeCajas
        '
        Me.jNumeroDeCajas.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.jNumeroDeCajas.Location = New System.Drawing.Point(365, 15)
        Me.jNumeroDeCajas.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.jNumeroDeCajas.Minimum = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.jNumeroDeCajas.Name = "jNumeroDeCajas"
        Me.jNumeroDeCajas.Size = New System.Drawing.Size(69, 26)
        Me.jNumeroDeCajas.TabIndex = 28
        '
        'jPanelCajas
        '
        Me.jPanelCajas.AutoScroll = True
        Me.jPanelCajas.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.jPanelCajas.Controls.Add(Me.Label46)
        Me.jPanelCajas.Controls.Add(Me.ComboBox40)
        Me.jPanelCajas.Controls.Add(Me.Label45)
        Me.jPanelCajas.Controls.Add(Me.ComboBox39)
        Me.jPanelCajas.Controls.Add(Me.Label44)
        Me.jPanelCajas.Controls.Add(Me.ComboBox38)
        Me.jPanelCajas.Controls.Add(Me.Label43)
        Me.jPanelCajas.Controls.Add(Me.ComboBox37)
        Me.jPanelCajas.Controls.Add(Me.Label42)
        Me.jPanelCajas.Controls.Add(Me.ComboBox36)
        Me.jPanelCajas.Controls.Add(Me.Label41)
        Me.jPanelCajas.Controls.Add(Me.ComboBox35)
        Me.jPanelCajas.Controls.Add(Me.Label40)
        Me.jPanelCajas.Controls.Add(Me.ComboBox34)
        Me.jPanelCajas.Controls.Add(Me.Label39)
        Me.jPanelCajas.Controls.Add(Me.ComboBox33)
        Me.jPanelCajas.Controls.Add(Me.Label38)
        Me.jPanelCajas.Controls.Add(Me.ComboBox32)
        Me.jPanelCajas.Controls.Add(Me.Label37)
        Me.jPanelCajas.Controls.Add(Me.ComboBox31)
        Me.jPanelCajas.Controls.Add(Me.Label36)
        Me.jPanelCajas.Controls.Add(Me.ComboBox30)
        Me.jPanelCajas.Controls.Add(Me.Label35)
        Me.jPanelCajas.Controls.Add(Me.ComboBox29)
        Me.jPanelCajas.Controls.Add(Me.Label34)
        Me.jPanelCajas.Controls.Add(Me.ComboBox28)
        Me.jPanelCajas.Controls.Add(Me.Label33)
        Me.jPanelCajas.Controls.Add(Me.ComboBox27)
        Me.jPanelCajas.Controls.Add(Me.Label32)
        Me.jPanelCajas.Controls.Add(Me.ComboBox26)
        Me.jPanelCajas.Controls.Add(Me.Label31)
        Me.jPanelCajas.Controls.Add(Me.ComboBox25)
        Me.jPanelCajas.Controls.Add(Me.Label30)
        Me.jPanelCajas.Controls.Add(Me.ComboBox24)
        Me.jPanelCajas.Controls.Add(Me.Label29)
        Me.jPanelCajas.Controls.Add(Me.ComboBox23)
        Me.jPanelCajas.Controls.Add(Me.Label28)
        Me.jPanelCajas.Controls.Add(Me.ComboBox22)
        Me.jPanelCajas.Controls.Add(Me.Label27)
        Me.jPanelCajas.Controls.Add(Me.ComboBox21)
        Me.jPanelCajas.Controls.Add(Me.Label26)
        Me.jPanelCajas.Controls.Add(Me.ComboBox20)
        Me.jPanelCajas.Controls.Add(Me.Label25)
        Me.jPanelCajas.Controls.Add(Me.ComboBox19)
        Me.jPanelCajas.Controls.Add(Me.Label24)
        Me.jPanelCajas.Controls.Add(Me.ComboBox18)
        Me.jPanelCajas.Controls.Add(Me.Label23)
        Me.jPanelCajas.Controls.Add(Me.ComboBox17)
        Me.jPanelCajas.Controls.Add(Me.Label22)
        Me.jPanelCajas.Controls.Add(Me.ComboBox16)
        Me.jPanelCajas.Controls.Add(Me.Label21)
        Me.jPanelCajas.Controls.Add(Me.ComboBox15)
        Me.jPanelCajas.Controls.Add(Me.Label20)
        Me.jPanelCajas.Controls.Add(Me.ComboBox14)
        Me.jPanelCajas.Controls.Add(Me.Label19)
        Me.jPanelCajas.Controls.Add(Me.ComboBox13)
        Me.jPanelCajas.Controls.Add(Me.Label18)
        Me.jPanelCajas.Controls.Add(Me.ComboBox12)
        Me.jPanelCajas.Controls.Add(Me.Label17)
        Me.jPanelCajas.Controls.Add(Me.ComboBox11)
        Me.jPanelCajas.Controls.Add(Me.Label16)
        Me.jPanelCajas.Controls.Add(Me.ComboBox10)
        Me.jPanelCajas.Controls.Add(Me.Label15)
        Me.jPanelCajas.Controls.Add(Me.ComboBox9)
        Me.jPanelCajas.Controls.Add(Me.Label14)
        Me.jPanelCajas.Controls.Add(Me.ComboBox8)
        Me.jPanelCajas.Controls.Add(Me.Label13)
        Me.jPanelCajas.Controls.Add(Me.ComboBox7)
        Me.jPanelCajas.Controls.Add(Me.Label12)
        Me.jPanelCajas.Controls.Add(Me.ComboBox6)
        Me.jPanelCajas.Controls.Add(Me.Label11)
        Me.jPanelCajas.Controls.Add(Me.ComboBox5)
        Me.jPanelCajas.Controls.Add(Me.Label10)
        Me.jPanelCajas.Controls.Add(Me.ComboBox4)
        Me.jPanelCajas.Controls.Add(Me.Label9)
        Me.jPanelCajas.Controls.Add(Me.ComboBox3)
        Me.jPanelCajas.Controls.Add(Me.Label8)
        Me.jPanelCajas.Controls.Add(Me.ComboBox2)
        Me.jPanelCajas.Controls.Add(Me.Label2)
        Me.jPanelCajas.Controls.Add(Me.ComboBox1)
        Me.jPanelCajas.Controls.Add(Me.Label7)
        Me.jPanelCajas.Controls.Add(Me.Label6)
        Me.jPanelCajas.Location = New System.Drawing.Point(556, 11)
        Me.jPanelCajas.Name = "jPanelCajas"
        Me.jPanelCajas.Size = New System.Drawing.Size(300, 133)
        Me.jPanelCajas.TabIndex = 27
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(16, 1091)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(19, 13)
        Me.Label46.TabIndex = 91
        Me.Label46.Text = "1 -"
        '
        'ComboBox40
        '
        Me.ComboBox40.FormattingEnabled = True
        Me.ComboBox40.Location = New System.Drawing.Point(41, 1088)
        Me.ComboBox40.Name = "ComboBox40"
        Me.ComboBox40.Size = New System.Drawing.Size(64, 21)
        Me.ComboBox40.TabIndex = 90
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(16, 1064)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(19, 13)
        Me.Label45.TabIndex = 89
        Me.Label45.Text = "1 -"
        '
        'ComboBox39
        '
        Me.ComboBox39.FormattingEnabled = True
        Me.ComboBox39.Location = New System.Drawing.Point(41, 1061)
        Me.ComboBox39.Name = "ComboBox39"
        Me.ComboBox39.Size = New System.Drawing.Size(64, 21)
        Me.ComboBox39.TabIndex = 88
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(16, 1037)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(19, 13)
        Me.Label44.TabIndex = 87
        Me.Label44.Text = "1 -"
        '
        'ComboBox38
        '
        Me.ComboBox38.FormattingEnabled = True
        Me.ComboBox38.Location = New System.Drawing.Point(41, 1034)
        Me.ComboBox38.Name = "ComboBox38"
        Me.ComboBox38.Size = New System.Drawing.Size(64, 21)
        Me.ComboBox38.TabIndex = 86
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(16, 1010)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(19, 13)
        Me.Label43.TabIndex = 85
        Me.Label43.Text = "1 -"
        '
        'ComboBox37
        '
        Me.ComboBox37.FormattingEnabled = True
        Me.ComboBox37.Location = New System.Drawing.Point(41, 1007)
        Me.ComboBox37.Name = "ComboBox37"
        Me.ComboBox37.Size = New System.Drawing.Size(64, 21)
        Me.ComboBox37.TabIndex = 84
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(16, 983)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(19, 13)
        Me.Label42.TabIndex = 83
        Me.Label42.Text = "1 -"
        '
        'ComboBox36
        '
        Me.ComboBox36.FormattingEnabled = True
        Me.ComboBox36.Location = New System.Drawing.Point(41, 980)
        Me.ComboBox36.Name = "ComboBox36"
        Me.ComboBox36.Size = New System.Drawing.Size(64, 21)
        Me.ComboBox36.TabIndex = 82
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(16, 956)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(19, 13)
        Me.Label41.TabIndex = 81
        Me.Label41.Text = "1 -"
        '
        'ComboBox35
        '
        Me.ComboBox35.FormattingEnabled = True
        Me.ComboBox35.Location = New System.Drawing.Point(41, 953)
        Me.ComboBox35.Name = "ComboBox35"
        Me.ComboBox35.Size = New System.Drawing.Size(64, 21)
        Me.ComboBox35.TabIndex = 80
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(16, 929)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(19, 13)
        Me.Label40.TabIndex = 79
        Me.Label40.Text = "1 -"
        '
        'ComboBox34
        '
        Me.ComboBox34.FormattingEnabled = True
        Me.ComboBox34.Location = New System.Drawing.Point(41, 926)
        Me.ComboBox34.Name = "ComboBox34"
        Me.ComboBox34.Size = New System.Drawing.Size(64, 21)
        Me.ComboBox34.TabIndex = 78
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(16, 902)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(19, 13)
        Me.Label39.TabIndex = 77
        Me.Label39.Text = "1 -"
        '
        'ComboBox33
        '
        Me.ComboBox33.FormattingEnabled = True
        Me.ComboBox33.Location = New System.Drawing.Point(41, 899)
        Me.ComboBox33.Name = "ComboBox33"
        Me.ComboBox33.Size = New System.Drawing.Size(64, 21)
        Me.ComboBox33.TabIndex = 76
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(16, 875)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(19, 13)
        Me.Label38.TabIndex = 75
        Me.Label38.Text = "1 -"
        '
        'ComboBox32
        '
        Me.ComboBox32.FormattingEnabled = True
        Me.ComboBox32.Location = New System.Drawing.Point(41, 872)
        Me.ComboBox32.Name = "ComboBox32"
        Me.ComboBox32.Size = New System.Drawing.Size(64, 21)
        Me.ComboBox32.TabIndex = 74
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(16, 848)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(19, 13)
        Me.Label37.TabIndex = 73
        Me.Label37.Text = "1 -"
        '
        'ComboBox31
        '
        Me.ComboBox31.FormattingEnabled = True
        Me.ComboBox31.Location = New System.Drawing.Point(41, 845)
        Me.ComboBox31.Name = "ComboBox31"
        Me.ComboBox31.Size = New System.Drawing.Size(64, 21)
        Me.ComboBox31.TabIndex = 72
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(16, 821)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(19, 13)
        Me.Label36.TabIndex = 71
        Me.Label36.Text = "1 -"
        '
        'ComboBox30
        '
        Me.ComboBox30.FormattingEnabled = True
        Me.ComboBox30.Location = New System.Drawing.Point(41, 818)
        Me.ComboBox30.Name = "ComboBox30"
        Me.ComboBox30.Size = New System.Drawing.Size(64, 21)
        Me.ComboBox30.TabIndex = 70
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(16, 794)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(19, 13)
        Me.Label35.TabIndex = 69
        Me.Label35.Text = "1 -"
        '
        'ComboBox29
        '
        Me.ComboBox29.FormattingEnabled = True
        Me.ComboBox29.Location = New System.Drawing.Point(41, 791)
        Me.ComboBox29.Name = "ComboBox29"
        Me.ComboBox29.Size = New System.Drawing.Size(64, 21)
        Me.ComboBox29.TabIndex = 68
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(16, 767)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(19, 13)
        Me.Label34.TabIndex = 67
        Me.Label34.Text = "1 -"
        '
        'ComboBox28
        '
        Me.ComboBox28.FormattingEnabled = True
        Me.ComboBox28.Location = New System.Drawing.Point(41, 764)
        Me.ComboBox28.Name = "ComboBox28"
        Me.ComboBox28.Size = New System.Drawing.Size(64, 21)
        Me.ComboBox28.TabIndex = 66
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(16, 740)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(19, 13)
        Me.Label33.TabIndex = 65
        Me.Label33.Text = "1 -"
        '
        'ComboBox27
        '
        Me.ComboBox27.FormattingEnabled = True
        Me.ComboBox27.Location = New System.Drawing.Point(41, 737)
        Me.ComboBox27.Name = "ComboBox27"
        Me.ComboBox27.Size = New System.Drawing.Size(64, 21)
        Me.ComboBox27.TabIndex = 64
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(16, 713)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(19, 13)
        Me.Label32.TabIndex = 63
        Me.Label32.Text = "1 -"
        '
        'ComboBox26
        '
        Me.ComboBox26.FormattingEnabled = True
        Me.ComboBox26.Location = New System.Drawing.Point(41, 710)
        Me.ComboBox26.Name = "ComboBox26"
        Me.ComboBox26.Size = New System.Drawing.Size(64, 21)
        Me.ComboBox26.TabIndex = 62
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(16, 686)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(19, 13)
        Me.Label31.TabIndex = 61
        Me.Label31.Text = "1 -"
        '
        'ComboBox25
        '
        Me.ComboBox25.FormattingEnabled = True
        Me.ComboBox25.Location = New System.Drawing.Point(41, 683)
        Me.ComboBox25.Name = "ComboBox25"
        Me.ComboBox25.Size = New System.Drawing.Size(64, 21)
        Me.ComboBox25.TabIndex = 60
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(16, 659)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(19, 13)
        Me.Label30.TabIndex = 59
        Me.Label30.Text = "1 -"
        '
        'ComboBox24
        '
        Me.ComboBox24.FormattingEnabled = True
        Me.ComboBox24.Location = New System.Drawing.Point(41, 656)
        Me.ComboBox24.Name = "ComboBox24"
        Me.ComboBox24.Size = New System.Drawing.Size(64, 21)
        Me.ComboBox24.TabIndex = 58
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(16, 632)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(19, 13)
        Me.Label29.TabIndex = 57
        Me.Label29.Text = "1 -"
        '
        'ComboBox23
        '
        Me.ComboBox23.FormattingEnabled = True
        Me.ComboBox23.Location = New System.Drawing.Point(41, 629)
        Me.ComboBox23.Name = "ComboBox23"
        Me.ComboBox23.Size = New System.Drawing.Size(64, 21)
        Me.ComboBox23.TabIndex = 56
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(16, 605)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(19, 13)
        Me.Label28.TabIndex = 55
        Me.Label28.Text = "1 -"
        '
        'ComboBox22
        '
        Me.ComboBox22.FormattingEnabled = True
        Me.ComboBox22.Location = New System.Drawing.Point(41, 602)
        Me.ComboBox22.Name = "ComboBox22"
        Me.ComboBox22.Size = New System.Drawing.Size(64, 21)
        Me.ComboBox22.TabIndex = 54
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(16, 578)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(19, 13)
        Me.Label27.TabIndex = 53
        Me.Label27.Text = "1 -"
        '
        'ComboBox21
        '
        Me.ComboBox21.FormattingEnabled = True
        Me.ComboBox21.Location = New System.Drawing.Point(41, 575)
        Me.ComboBox21.Name = "ComboBox21"
        Me.ComboBox21.Size = New System.Drawing.Size(64, 21)
        Me.ComboBox21.TabIndex = 52
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(16, 551)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(19, 13)
        Me.Label26.TabIndex = 51
        Me.Label26.Text = "1 -"
        '
        'ComboBox20
        '
        Me.ComboBox20.FormattingEnabled = True
        Me.ComboBox20.Location = New System.Drawing.Point(41, 548)
        Me.ComboBox20.Name = "ComboBox20"
        Me.ComboBox20.Size = New System.Drawing.Size(64, 21)
        Me.ComboBox20.TabIndex = 50
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(16, 524)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(19, 13)
        Me.Label25.TabIndex = 49
        Me.Label25.Text = "1 -"
        '
        'ComboBox19
        '
        Me.ComboBox19.FormattingEnabled = True
        Me.ComboBox19.Location = New System.Drawing.Point(41, 521)
        Me.ComboBox19.Name = "ComboBox19"
        Me.ComboBox19.Size = New System.Drawing.Size(64, 21)
        Me.ComboBox19.TabIndex = 48
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(16, 497)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(19, 13)
        Me.Label24.TabIndex = 47
        Me.Label24.Text = "1 -"
        '
        'ComboBox18
        '
        Me.ComboBox18.FormattingEnabled = True
        Me.ComboBox18.Location = New System.Drawing.Point(41, 494)
        Me.ComboBox18.Name = "ComboBox18"
        Me.ComboBox18.Size = New System.Drawing.Size(64, 21)
        Me.ComboBox18.TabIndex = 46
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(16, 470)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(19, 13)
        Me.Label23.TabIndex = 45
        Me.Label23.Text = "1 -"
        '
        'ComboBox17
        '
        Me.ComboBox17.FormattingEnabled = True
        Me.ComboBox17.Location = New System.Drawing.Point(41, 467)
        Me.ComboBox17.Name = "ComboBox17"
        Me.ComboBox17.Size = New System.Drawing.Size(64, 21)
        Me.ComboBox17.TabIndex = 44
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(16, 443)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(19, 13)
        Me.Label22.TabIndex = 43
        Me.Label22.Text = "1 -"
        '
        'ComboBox16
        '
        Me.ComboBox16.FormattingEnabled = True
        Me.ComboBox16.Location = New System.Drawing.Point(41, 440)
        Me.ComboBox16.Name = "ComboBox16"
        Me.ComboBox16.Size = New System.Drawing.Size(64, 21)
        Me.ComboBox16.TabIndex = 42
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(16, 416)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(19, 13)
        Me.Label21.TabIndex = 41
        Me.Label21.Text = "1 -"
        '
        'ComboBox15
        '
        Me.ComboBox15.FormattingEnabled = True
        Me.ComboBox15.Location = New System.Drawing.Point(41, 413)
        Me.ComboBox15.Name = "ComboBox15"
        Me.ComboBox15.Size = New System.Drawing.Size(64, 21)
        Me.ComboBox15.TabIndex = 40
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(16, 389)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(19, 13)
        Me.Label20.TabIndex = 39
        Me.Label20.Text = "1 -"
        '
        'ComboBox14
        '
        Me.ComboBox14.FormattingEnabled = True
        Me.ComboBox14.Location = New System.Drawing.Point(41, 386)
        Me.ComboBox14.Name = "ComboBox14"
        Me.ComboBox14.Size = New System.Drawing.Size(64, 21)
        Me.ComboBox14.TabIndex = 38
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(16, 362)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(19, 13)
        Me.Label19.TabIndex = 37
        Me.Label19.Text = "1 -"
        '
        'ComboBox13
        '
        Me.ComboBox13.FormattingEnabled = True
        Me.ComboBox13.Location = New System.Drawing.Point(41, 359)
        Me.ComboBox13.Name = "ComboBox13"
        Me.ComboBox13.Size = New System.Drawing.Size(64, 21)
        Me.ComboBox13.TabIndex = 36
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(16, 335)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(19, 13)
        Me.Label18.TabIndex = 35
        Me.Label18.Text = "1 -"
        '
        'ComboBox12
        '
        Me.ComboBox12.FormattingEnabled = True
        Me.ComboBox12.Location = New System.Drawing.Point(41, 332)
        Me.ComboBox12.Name = "ComboBox12"
        Me.ComboBox12.Size = New System.Drawing.Size(64, 21)
        Me.ComboBox12.TabIndex = 34
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(16, 308)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(19, 13)
        Me.Label17.TabIndex = 33
        Me.Label17.Text = "1 -"
        '
        'ComboBox11
        '
        Me.ComboBox11.FormattingEnabled = True
        Me.ComboBox11.Location = New System.Drawing.Point(41, 305)
        Me.ComboBox11.Name = "ComboBox11"
        Me.ComboBox11.Size = New System.Drawing.Size(64, 21)
        Me.ComboBox11.TabIndex = 32
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(16, 281)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(19, 13)
        Me.Label16.TabIndex = 31
        Me.Label16.Text = "1 -"
        '
        'ComboBox10
        '
        Me.ComboBox10.FormattingEnabled = True
        Me.ComboBox10.Location = New System.Drawing.Point(41, 278)
        Me.ComboBox10.Name = "ComboBox10"
        Me.ComboBox10.Size = New System.Drawing.Size(64, 21)
        Me.ComboBox10.TabIndex = 30
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(16, 254)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(19, 13)
        Me.Label15.TabIndex = 29
        Me.Label15.Text = "1 -"
        '
        'ComboBox9
        '
        Me.ComboBox9.FormattingEnabled = True
        Me.ComboBox9.Location = New System.Drawing.Point(41, 251)
        Me.ComboBox9.Name = "ComboBox9"
        Me.ComboBox9.Size = New System.Drawing.Size(64, 21)
        Me.ComboBox9.TabIndex = 28
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(16, 227)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(19, 13)
        Me.Label14.TabIndex = 27
        Me.Label14.Text = "1 -"
        '
        'ComboBox8
        '
        Me.ComboBox8.FormattingEnabled = True
        Me.ComboBox8.Location = New System.Drawing.Point(41, 224)
        Me.ComboBox8.Name = "ComboBox8"
        Me.ComboBox8.Size = New System.Drawing.Size(64, 21)
        Me.ComboBox8.TabIndex = 26
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(16, 200)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(19, 13)
        Me.Label13.TabIndex = 25
        Me.Label13.Text = "1 -"
        '
        'ComboBox7
        '
        Me.ComboBox7.FormattingEnabled = True
        Me.ComboBox7.Location = New System.Drawing.Point(41, 197)
        Me.ComboBox7.Name = "ComboBox7"
        Me.ComboBox7.Size = New System.Drawing.Size(64, 21)
        Me.ComboBox7.TabIndex = 24
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(16, 173)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(19, 13)
        Me.Label12.TabIndex = 23
        Me.Label12.Text = "1 -"
        '
        'ComboBox6
        '
        Me.ComboBox6.FormattingEnabled = True
        Me.ComboBox6.Location = New System.Drawing.Point(41, 170)
        Me.ComboBox6.Name = "ComboBox6"
        Me.ComboBox6.Size = New System.Drawing.Size(64, 21)
        Me.ComboBox6.TabIndex = 22
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(16, 146)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(19, 13)
        Me.Label11.TabIndex = 21
        Me.Label11.Text = "1 -"
        '
        'ComboBox5
        '
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.Location = New System.Drawing.Point(41, 143)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(64, 21)
        Me.ComboBox5.TabIndex = 20
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(16, 119)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(19, 13)
        Me.Label10.TabIndex = 19
        Me.Label10.Text = "1 -"
        '
        'ComboBox4
        '
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Location = New System.Drawing.Point(41, 116)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(64, 21)
        Me.ComboBox4.TabIndex = 18
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(16, 92)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(19, 13)
        Me.Label9.TabIndex = 17
        Me.Label9.Text = "1 -"
        '
        'ComboBox3
        '
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Location = New System.Drawing.Point(41, 89)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(64, 21)
        Me.ComboBox3.TabIndex = 16
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(16, 65)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(19, 13)
        Me.Label8.TabIndex = 15
        Me.Label8.Text = "1 -"
        '
        'ComboBox2
        '
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(41, 62)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(64, 21)
        Me.ComboBox2.TabIndex = 14
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(16, 38)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(19, 13)
        Me.Label2.TabIndex = 13
        Me.Label2.Text = "1 -"
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(41, 35)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(64, 21)
        Me.ComboBox1.TabIndex = 12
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
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(455, 31)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(53, 13)
        Me.Label4.TabIndex = 26
        Me.Label4.Text = "Rotation :"
        '
        'jRotacion
        '
        Me.jRotacion.DecimalPlaces = 1
        Me.jRotacion.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.jRotacion.Location = New System.Drawing.Point(458, 47)
        Me.jRotacion.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.jRotacion.Minimum = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.jRotacion.Name = "jRotacion"
        Me.jRotacion.Size = New System.Drawing.Size(71, 26)
        Me.jRotacion.TabIndex = 25
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(298, 54)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(61, 13)
        Me.Label3.TabIndex = 24
        Me.Label3.Text = "Inclination :"
        '
        'jInclinacion
        '
        Me.jInclinacion.DecimalPlaces = 1
        Me.jInclinacion.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.jInclinacion.Location = New System.Drawing.Point(365, 47)
        Me.jInclinacion.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.jInclinacion.Minimum = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.jInclinacion.Name = "jInclinacion"
        Me.jInclinacion.Size = New System.Drawing.Size(69, 26)
        Me.jInclinacion.TabIndex = 23
        '
        'jLocate
        '
        Me.jLocate.Location = New System.Drawing.Point(8, 12)
        Me.jLocate.Name = "jLocate"
        Me.jLocate.Size = New System.Drawing.Size(57, 23)
        Me.jLocate.TabIndex = 20
        Me.jLocate.Text = "Locate"
        Me.jLocate.UseVisualStyleBackColor = True
        '
        'jFine
        '
        Me.jFine.AutoSize = True
        Me.jFine.Location = New System.Drawing.Point(145, 53)
        Me.jFine.Name = "jFine"
        Me.jFine.Size = New System.Drawing.Size(100, 17)
        Me.jFine.TabIndex = 19
        Me.jFine.Text = "Fine increments"
        Me.jFine.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(8, 60)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(78, 13)
        Me.Label1.TabIndex = 18
        Me.Label1.Text = "Location X Y Z"
        '
        'jZ
        '
        Me.jZ.DecimalPlaces = 1
        Me.jZ.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.jZ.Location = New System.Drawing.Point(170, 76)
        Me.jZ.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.jZ.Minimum = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.jZ.Name = "jZ"
        Me.jZ.Size = New System.Drawing.Size(75, 26)
        Me.jZ.TabIndex = 17
        '
        'jY
        '
        Me.jY.DecimalPlaces = 1
        Me.jY.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.jY.Location = New System.Drawing.Point(89, 76)
        Me.jY.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.jY.Minimum = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.jY.Name = "jY"
        Me.jY.Size = New System.Drawing.Size(75, 26)
        Me.jY.TabIndex = 16
        '
        'jX
        '
        Me.jX.DecimalPlaces = 1
        Me.jX.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.jX.Location = New System.Drawing.Point(8, 76)
        Me.jX.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.jX.Minimum = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.jX.Name = "jX"
        Me.jX.Size = New System.Drawing.Size(75, 26)
        Me.jX.TabIndex = 15
        '
        'jName
        '
        Me.jName.FormattingEnabled = True
        Me.jName.Location = New System.Drawing.Point(145, 14)
        Me.jName.Name = "jName"
        Me.jName.Size = New System.Drawing.Size(137, 21)
        Me.jName.TabIndex = 30
        '
        'jCambioName
        '
        Me.jCambioName.Location = New System.Drawing.Point(82, 12)
        Me.jCambioName.Name = "jCambioName"
        Me.jCambioName.Size = New System.Drawing.Size(57, 23)
        Me.jCambioName.TabIndex = 31
        Me.jCambioName.Text = "Name :"
        Me.jCambioName.UseVisualStyleBackColor = True
        '
        'jEstado
        '
        Me.jEstado.AutoSize = True
        Me.jEstado.Location = New System.Drawing.Point(458, 11)
        Me.jEstado.Name = "jEstado"
        Me.jEstado.Size = New System.Drawing.Size(56, 17)
        Me.jEstado.TabIndex = 32
        Me.jEstado.Text = "Active"
        Me.jEstado.UseVisualStyleBackColor = True
        '
        'ControlDeLineArray_horizontal
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.jEstado)
        Me.Controls.Add(Me.jCambioName)
        Me.Controls.Add(Me.jName)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.jNumeroDeCajas)
        Me.Controls.Add(Me.jPanelCajas)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.jRotacion)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.jInclinacion)
        Me.Controls.Add(Me.jLocate)
        Me.Controls.Add(Me.jFine)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.jZ)
        Me.Controls.Add(Me.jY)
        Me.Controls.Add(Me.jX)
        Me.Name = "ControlDeLineArray_horizontal"
        Me.Size = New System.Drawing.Size(882, 159)
        CType(Me.jNumeroDeCajas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.jPanelCajas.ResumeLayout(False)
        Me.jPanelCajas.PerformLayout()
        CType(Me.jRotacion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.jInclinacion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.jZ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.jY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.jX, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents jNumeroDeCajas As System.Windows.Forms.NumericUpDown
    Friend WithEvents jPanelCajas As System.Windows.Forms.Panel
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents jRotacion As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents jInclinacion As System.Windows.Forms.NumericUpDown
    Friend WithEvents jLocate As System.Windows.Forms.Button
    Friend WithEvents jFine As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents jZ As System.Windows.Forms.NumericUpDown
    Friend WithEvents jY As System.Windows.Forms.NumericUpDown
    Friend WithEvents jX As System.Windows.Forms.NumericUpDown
    Friend WithEvents jName As System.Windows.Forms.ComboBox
    Friend WithEvents jCambioName As System.Windows.Forms.Button
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents ComboBox21 As System.Windows.Forms.ComboBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents ComboBox20 As System.Windows.Forms.ComboBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents ComboBox19 As System.Windows.Forms.ComboBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents ComboBox18 As System.Windows.Forms.ComboBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents ComboBox17 As System.Windows.Forms.ComboBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents ComboBox16 As System.Windows.Forms.ComboBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents ComboBox15 As System.Windows.Forms.ComboBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents ComboBox14 As System.Windows.Forms.ComboBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents ComboBox13 As System.Windows.Forms.ComboBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents ComboBox12 As System.Windows.Forms.ComboBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents ComboBox11 As System.Windows.Forms.ComboBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents ComboBox10 As System.Windows.Forms.ComboBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents ComboBox9 As System.Windows.Forms.ComboBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents ComboBox8 As System.Windows.Forms.ComboBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents ComboBox7 As System.Windows.Forms.ComboBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents ComboBox6 As System.Windows.Forms.ComboBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents ComboBox5 As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents ComboBox40 As System.Windows.Forms.ComboBox
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents ComboBox39 As System.Windows.Forms.ComboBox
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents ComboBox38 As System.Windows.Forms.ComboBox
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents ComboBox37 As System.Windows.Forms.ComboBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents ComboBox36 As System.Windows.Forms.ComboBox
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents ComboBox35 As System.Windows.Forms.ComboBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents ComboBox34 As System.Windows.Forms.ComboBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents ComboBox33 As System.Windows.Forms.ComboBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents ComboBox32 As System.Windows.Forms.ComboBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents ComboBox31 As System.Windows.Forms.ComboBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents ComboBox30 As System.Windows.Forms.ComboBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents ComboBox29 As System.Windows.Forms.ComboBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents ComboBox28 As System.Windows.Forms.ComboBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents ComboBox27 As System.Windows.Forms.ComboBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents ComboBox26 As System.Windows.Forms.ComboBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents ComboBox25 As System.Windows.Forms.ComboBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents ComboBox24 As System.Windows.Forms.ComboBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents ComboBox23 As System.Windows.Forms.ComboBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents ComboBox22 As System.Windows.Forms.ComboBox
    Friend WithEvents jEstado As System.Windows.Forms.CheckBox
End Class
