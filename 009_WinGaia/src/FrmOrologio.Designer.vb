Partial Class FrmOrologio
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmOrologio))
        Me.TextBox2_6 = New System.Windows.Forms.TextBox
        Me.HScrollBar2_6 = New System.Windows.Forms.HScrollBar
        Me.Label15 = New System.Windows.Forms.Label
        Me.TextBox2_5 = New System.Windows.Forms.TextBox
        Me.HScrollBar2_5 = New System.Windows.Forms.HScrollBar
        Me.Label12 = New System.Windows.Forms.Label
        Me.TextBox2_4 = New System.Windows.Forms.TextBox
        Me.HScrollBar2_4 = New System.Windows.Forms.HScrollBar
        Me.Label13 = New System.Windows.Forms.Label
        Me.TextBox2_3 = New System.Windows.Forms.TextBox
        Me.HScrollBar2_3 = New System.Windows.Forms.HScrollBar
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.TextBox3_0 = New System.Windows.Forms.TextBox
        Me.HScrollBar3_0 = New System.Windows.Forms.HScrollBar
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.TextBox2_7 = New System.Windows.Forms.TextBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.HScrollBar2_7 = New System.Windows.Forms.HScrollBar
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.TextBox2_2 = New System.Windows.Forms.TextBox
        Me.HScrollBar2_2 = New System.Windows.Forms.HScrollBar
        Me.Label11 = New System.Windows.Forms.Label
        Me.TextBox2_1 = New System.Windows.Forms.TextBox
        Me.HScrollBar2_1 = New System.Windows.Forms.HScrollBar
        Me.Label8 = New System.Windows.Forms.Label
        Me.TextBox2_0 = New System.Windows.Forms.TextBox
        Me.HScrollBar2_0 = New System.Windows.Forms.HScrollBar
        Me.Label9 = New System.Windows.Forms.Label
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.Slabel1 = New System.Windows.Forms.Label
        Me.Slabel0 = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.TextBox1_5 = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.Label_uso_interno = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.HScrollBar1_5 = New System.Windows.Forms.HScrollBar
        Me.Label6 = New System.Windows.Forms.Label
        Me.TextBox1_4 = New System.Windows.Forms.TextBox
        Me.HScrollBar1_4 = New System.Windows.Forms.HScrollBar
        Me.Label5 = New System.Windows.Forms.Label
        Me.TextBox1_3 = New System.Windows.Forms.TextBox
        Me.HScrollBar1_3 = New System.Windows.Forms.HScrollBar
        Me.Label4 = New System.Windows.Forms.Label
        Me.TextBox1_2 = New System.Windows.Forms.TextBox
        Me.HScrollBar1_2 = New System.Windows.Forms.HScrollBar
        Me.Label3 = New System.Windows.Forms.Label
        Me.TextBox1_1 = New System.Windows.Forms.TextBox
        Me.HScrollBar1_1 = New System.Windows.Forms.HScrollBar
        Me.Label2 = New System.Windows.Forms.Label
        Me.TextBox1_0 = New System.Windows.Forms.TextBox
        Me.HScrollBar1_0 = New System.Windows.Forms.HScrollBar
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.TextBox3_7 = New System.Windows.Forms.TextBox
        Me.HScrollBar3_7 = New System.Windows.Forms.HScrollBar
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.TextBoxx3_7 = New System.Windows.Forms.TextBox
        Me.HScrollBarr3_7 = New System.Windows.Forms.HScrollBar
        Me.Label41 = New System.Windows.Forms.Label
        Me.TextBoxx3_6 = New System.Windows.Forms.TextBox
        Me.HScrollBarr3_6 = New System.Windows.Forms.HScrollBar
        Me.Label42 = New System.Windows.Forms.Label
        Me.TextBoxx3_5 = New System.Windows.Forms.TextBox
        Me.HScrollBarr3_5 = New System.Windows.Forms.HScrollBar
        Me.Label43 = New System.Windows.Forms.Label
        Me.TextBoxx3_4 = New System.Windows.Forms.TextBox
        Me.HScrollBarr3_4 = New System.Windows.Forms.HScrollBar
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.TextBoxx3_3 = New System.Windows.Forms.TextBox
        Me.HScrollBarr3_3 = New System.Windows.Forms.HScrollBar
        Me.Label35 = New System.Windows.Forms.Label
        Me.TextBoxx3_2 = New System.Windows.Forms.TextBox
        Me.HScrollBarr3_2 = New System.Windows.Forms.HScrollBar
        Me.Label36 = New System.Windows.Forms.Label
        Me.TextBoxx3_1 = New System.Windows.Forms.TextBox
        Me.HScrollBarr3_1 = New System.Windows.Forms.HScrollBar
        Me.Label37 = New System.Windows.Forms.Label
        Me.TextBoxx3_0 = New System.Windows.Forms.TextBox
        Me.HScrollBarr3_0 = New System.Windows.Forms.HScrollBar
        Me.Label38 = New System.Windows.Forms.Label
        Me.ENABL_0 = New System.Windows.Forms.Label
        Me.ENAB_0 = New System.Windows.Forms.NumericUpDown
        Me.Label2_1 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.TextBox3_6 = New System.Windows.Forms.TextBox
        Me.HScrollBar3_6 = New System.Windows.Forms.HScrollBar
        Me.Label26 = New System.Windows.Forms.Label
        Me.TextBox3_5 = New System.Windows.Forms.TextBox
        Me.HScrollBar3_5 = New System.Windows.Forms.HScrollBar
        Me.Label27 = New System.Windows.Forms.Label
        Me.TextBox3_4 = New System.Windows.Forms.TextBox
        Me.HScrollBar3_4 = New System.Windows.Forms.HScrollBar
        Me.Label28 = New System.Windows.Forms.Label
        Me.TextBox3_3 = New System.Windows.Forms.TextBox
        Me.HScrollBar3_3 = New System.Windows.Forms.HScrollBar
        Me.Label29 = New System.Windows.Forms.Label
        Me.TextBox3_2 = New System.Windows.Forms.TextBox
        Me.HScrollBar3_2 = New System.Windows.Forms.HScrollBar
        Me.Label30 = New System.Windows.Forms.Label
        Me.TextBox3_1 = New System.Windows.Forms.TextBox
        Me.HScrollBar3_1 = New System.Windows.Forms.HScrollBar
        Me.GroupBox3.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.ENAB_0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TextBox2_6
        '
        Me.TextBox2_6.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox2_6.Location = New System.Drawing.Point(215, 200)
        Me.TextBox2_6.Name = "TextBox2_6"
        Me.TextBox2_6.Size = New System.Drawing.Size(59, 21)
        Me.TextBox2_6.TabIndex = 87
        Me.TextBox2_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HScrollBar2_6
        '
        Me.HScrollBar2_6.LargeChange = 1
        Me.HScrollBar2_6.Location = New System.Drawing.Point(281, 200)
        Me.HScrollBar2_6.Maximum = 23
        Me.HScrollBar2_6.Name = "HScrollBar2_6"
        Me.HScrollBar2_6.Size = New System.Drawing.Size(49, 21)
        Me.HScrollBar2_6.TabIndex = 86
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(140, 208)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(30, 14)
        Me.Label15.TabIndex = 85
        Me.Label15.Tag = "6"
        Me.Label15.Text = "Ore"
        '
        'TextBox2_5
        '
        Me.TextBox2_5.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox2_5.Location = New System.Drawing.Point(215, 163)
        Me.TextBox2_5.Name = "TextBox2_5"
        Me.TextBox2_5.Size = New System.Drawing.Size(59, 21)
        Me.TextBox2_5.TabIndex = 84
        Me.TextBox2_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HScrollBar2_5
        '
        Me.HScrollBar2_5.LargeChange = 1
        Me.HScrollBar2_5.Location = New System.Drawing.Point(281, 163)
        Me.HScrollBar2_5.Maximum = 59
        Me.HScrollBar2_5.Name = "HScrollBar2_5"
        Me.HScrollBar2_5.Size = New System.Drawing.Size(49, 21)
        Me.HScrollBar2_5.TabIndex = 83
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(140, 169)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(44, 14)
        Me.Label12.TabIndex = 82
        Me.Label12.Tag = "7"
        Me.Label12.Text = "Minuti"
        '
        'TextBox2_4
        '
        Me.TextBox2_4.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox2_4.Location = New System.Drawing.Point(215, 138)
        Me.TextBox2_4.Name = "TextBox2_4"
        Me.TextBox2_4.Size = New System.Drawing.Size(59, 21)
        Me.TextBox2_4.TabIndex = 81
        Me.TextBox2_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HScrollBar2_4
        '
        Me.HScrollBar2_4.LargeChange = 1
        Me.HScrollBar2_4.Location = New System.Drawing.Point(281, 138)
        Me.HScrollBar2_4.Maximum = 23
        Me.HScrollBar2_4.Name = "HScrollBar2_4"
        Me.HScrollBar2_4.Size = New System.Drawing.Size(49, 21)
        Me.HScrollBar2_4.TabIndex = 80
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(140, 146)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(30, 14)
        Me.Label13.TabIndex = 79
        Me.Label13.Tag = "6"
        Me.Label13.Text = "Ore"
        '
        'TextBox2_3
        '
        Me.TextBox2_3.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox2_3.Location = New System.Drawing.Point(215, 99)
        Me.TextBox2_3.Name = "TextBox2_3"
        Me.TextBox2_3.Size = New System.Drawing.Size(59, 21)
        Me.TextBox2_3.TabIndex = 78
        Me.TextBox2_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HScrollBar2_3
        '
        Me.HScrollBar2_3.LargeChange = 1
        Me.HScrollBar2_3.Location = New System.Drawing.Point(281, 99)
        Me.HScrollBar2_3.Maximum = 59
        Me.HScrollBar2_3.Name = "HScrollBar2_3"
        Me.HScrollBar2_3.Size = New System.Drawing.Size(49, 21)
        Me.HScrollBar2_3.TabIndex = 77
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(140, 105)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(44, 14)
        Me.Label10.TabIndex = 76
        Me.Label10.Tag = "7"
        Me.Label10.Text = "Minuti"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(140, 231)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(44, 14)
        Me.Label14.TabIndex = 88
        Me.Label14.Tag = "7"
        Me.Label14.Text = "Minuti"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(41, 221)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(76, 14)
        Me.Label19.TabIndex = 94
        Me.Label19.Tag = "22"
        Me.Label19.Text = "Lavaggio 4"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(41, 157)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(76, 14)
        Me.Label18.TabIndex = 93
        Me.Label18.Tag = "21"
        Me.Label18.Text = "Lavaggio 3"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(41, 93)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(76, 14)
        Me.Label17.TabIndex = 92
        Me.Label17.Tag = "20"
        Me.Label17.Text = "Lavaggio 2"
        '
        'TextBox3_0
        '
        Me.TextBox3_0.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox3_0.Location = New System.Drawing.Point(91, 62)
        Me.TextBox3_0.Name = "TextBox3_0"
        Me.TextBox3_0.Size = New System.Drawing.Size(59, 21)
        Me.TextBox3_0.TabIndex = 69
        Me.TextBox3_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HScrollBar3_0
        '
        Me.HScrollBar3_0.LargeChange = 1
        Me.HScrollBar3_0.Location = New System.Drawing.Point(157, 62)
        Me.HScrollBar3_0.Maximum = 23
        Me.HScrollBar3_0.Name = "HScrollBar3_0"
        Me.HScrollBar3_0.Size = New System.Drawing.Size(49, 21)
        Me.HScrollBar3_0.TabIndex = 68
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(16, 93)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(44, 14)
        Me.Label31.TabIndex = 70
        Me.Label31.Tag = "7"
        Me.Label31.Text = "Minuti"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(41, 30)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(76, 14)
        Me.Label16.TabIndex = 91
        Me.Label16.Tag = "19"
        Me.Label16.Text = "Lavaggio 1"
        '
        'TextBox2_7
        '
        Me.TextBox2_7.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox2_7.Location = New System.Drawing.Point(215, 225)
        Me.TextBox2_7.Name = "TextBox2_7"
        Me.TextBox2_7.Size = New System.Drawing.Size(59, 21)
        Me.TextBox2_7.TabIndex = 90
        Me.TextBox2_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(16, 70)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(30, 14)
        Me.Label32.TabIndex = 67
        Me.Label32.Tag = "6"
        Me.Label32.Text = "Ore"
        '
        'HScrollBar2_7
        '
        Me.HScrollBar2_7.LargeChange = 1
        Me.HScrollBar2_7.Location = New System.Drawing.Point(281, 225)
        Me.HScrollBar2_7.Maximum = 59
        Me.HScrollBar2_7.Name = "HScrollBar2_7"
        Me.HScrollBar2_7.Size = New System.Drawing.Size(49, 21)
        Me.HScrollBar2_7.TabIndex = 89
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label19)
        Me.GroupBox3.Controls.Add(Me.Label18)
        Me.GroupBox3.Controls.Add(Me.Label17)
        Me.GroupBox3.Controls.Add(Me.Label16)
        Me.GroupBox3.Controls.Add(Me.TextBox2_7)
        Me.GroupBox3.Controls.Add(Me.HScrollBar2_7)
        Me.GroupBox3.Controls.Add(Me.Label14)
        Me.GroupBox3.Controls.Add(Me.TextBox2_6)
        Me.GroupBox3.Controls.Add(Me.HScrollBar2_6)
        Me.GroupBox3.Controls.Add(Me.Label15)
        Me.GroupBox3.Controls.Add(Me.TextBox2_5)
        Me.GroupBox3.Controls.Add(Me.HScrollBar2_5)
        Me.GroupBox3.Controls.Add(Me.Label12)
        Me.GroupBox3.Controls.Add(Me.TextBox2_4)
        Me.GroupBox3.Controls.Add(Me.HScrollBar2_4)
        Me.GroupBox3.Controls.Add(Me.Label13)
        Me.GroupBox3.Controls.Add(Me.TextBox2_3)
        Me.GroupBox3.Controls.Add(Me.HScrollBar2_3)
        Me.GroupBox3.Controls.Add(Me.Label10)
        Me.GroupBox3.Controls.Add(Me.TextBox2_2)
        Me.GroupBox3.Controls.Add(Me.HScrollBar2_2)
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.GroupBox3.Controls.Add(Me.TextBox2_1)
        Me.GroupBox3.Controls.Add(Me.HScrollBar2_1)
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.Controls.Add(Me.TextBox2_0)
        Me.GroupBox3.Controls.Add(Me.HScrollBar2_0)
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Location = New System.Drawing.Point(69, 23)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(368, 253)
        Me.GroupBox3.TabIndex = 1
        Me.GroupBox3.TabStop = False
        '
        'TextBox2_2
        '
        Me.TextBox2_2.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox2_2.Location = New System.Drawing.Point(215, 74)
        Me.TextBox2_2.Name = "TextBox2_2"
        Me.TextBox2_2.Size = New System.Drawing.Size(59, 21)
        Me.TextBox2_2.TabIndex = 75
        Me.TextBox2_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HScrollBar2_2
        '
        Me.HScrollBar2_2.LargeChange = 1
        Me.HScrollBar2_2.Location = New System.Drawing.Point(281, 74)
        Me.HScrollBar2_2.Maximum = 23
        Me.HScrollBar2_2.Name = "HScrollBar2_2"
        Me.HScrollBar2_2.Size = New System.Drawing.Size(49, 21)
        Me.HScrollBar2_2.TabIndex = 74
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(140, 82)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(30, 14)
        Me.Label11.TabIndex = 73
        Me.Label11.Tag = "6"
        Me.Label11.Text = "Ore"
        '
        'TextBox2_1
        '
        Me.TextBox2_1.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox2_1.Location = New System.Drawing.Point(215, 37)
        Me.TextBox2_1.Name = "TextBox2_1"
        Me.TextBox2_1.Size = New System.Drawing.Size(59, 21)
        Me.TextBox2_1.TabIndex = 72
        Me.TextBox2_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HScrollBar2_1
        '
        Me.HScrollBar2_1.LargeChange = 1
        Me.HScrollBar2_1.Location = New System.Drawing.Point(281, 37)
        Me.HScrollBar2_1.Maximum = 59
        Me.HScrollBar2_1.Name = "HScrollBar2_1"
        Me.HScrollBar2_1.Size = New System.Drawing.Size(49, 21)
        Me.HScrollBar2_1.TabIndex = 71
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(140, 43)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(44, 14)
        Me.Label8.TabIndex = 70
        Me.Label8.Tag = "7"
        Me.Label8.Text = "Minuti"
        '
        'TextBox2_0
        '
        Me.TextBox2_0.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox2_0.Location = New System.Drawing.Point(215, 12)
        Me.TextBox2_0.Name = "TextBox2_0"
        Me.TextBox2_0.Size = New System.Drawing.Size(59, 21)
        Me.TextBox2_0.TabIndex = 69
        Me.TextBox2_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HScrollBar2_0
        '
        Me.HScrollBar2_0.LargeChange = 1
        Me.HScrollBar2_0.Location = New System.Drawing.Point(281, 12)
        Me.HScrollBar2_0.Maximum = 23
        Me.HScrollBar2_0.Name = "HScrollBar2_0"
        Me.HScrollBar2_0.Size = New System.Drawing.Size(49, 21)
        Me.HScrollBar2_0.TabIndex = 68
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(140, 20)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(30, 14)
        Me.Label9.TabIndex = 67
        Me.Label9.Tag = "6"
        Me.Label9.Text = "Ore"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.GroupBox3)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(507, 344)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Tag = "18"
        Me.TabPage3.Text = "Lavaggi"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Slabel1
        '
        Me.Slabel1.BackColor = System.Drawing.Color.Red
        Me.Slabel1.Location = New System.Drawing.Point(57, 383)
        Me.Slabel1.Name = "Slabel1"
        Me.Slabel1.Size = New System.Drawing.Size(39, 16)
        Me.Slabel1.TabIndex = 7
        Me.Slabel1.Visible = False
        '
        'Slabel0
        '
        Me.Slabel0.BackColor = System.Drawing.Color.Red
        Me.Slabel0.Location = New System.Drawing.Point(12, 383)
        Me.Slabel0.Name = "Slabel0"
        Me.Slabel0.Size = New System.Drawing.Size(39, 16)
        Me.Slabel0.TabIndex = 6
        Me.Slabel0.Visible = False
        '
        'Timer1
        '
        Me.Timer1.Interval = 50
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.DarkRed
        Me.Label23.Location = New System.Drawing.Point(88, 112)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(118, 14)
        Me.Label23.TabIndex = 92
        Me.Label23.Tag = "15"
        Me.Label23.Text = "Fine 1"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.DarkRed
        Me.Label24.Location = New System.Drawing.Point(88, 46)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(118, 14)
        Me.Label24.TabIndex = 91
        Me.Label24.Tag = "14"
        Me.Label24.Text = "Inizio 1"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox1_5
        '
        Me.TextBox1_5.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1_5.Location = New System.Drawing.Point(95, 167)
        Me.TextBox1_5.Name = "TextBox1_5"
        Me.TextBox1_5.Size = New System.Drawing.Size(70, 21)
        Me.TextBox1_5.TabIndex = 50
        Me.TextBox1_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.DarkRed
        Me.Label21.Location = New System.Drawing.Point(358, 112)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(118, 14)
        Me.Label21.TabIndex = 94
        Me.Label21.Tag = "17"
        Me.Label21.Text = "Fine 2"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Label_uso_interno)
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(507, 344)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Tag = "2"
        Me.TabPage1.Text = "Set Clock"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Label_uso_interno
        '
        Me.Label_uso_interno.AutoSize = True
        Me.Label_uso_interno.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_uso_interno.Location = New System.Drawing.Point(94, 13)
        Me.Label_uso_interno.Name = "Label_uso_interno"
        Me.Label_uso_interno.Size = New System.Drawing.Size(13, 15)
        Me.Label_uso_interno.TabIndex = 35
        Me.Label_uso_interno.Text = " "
        Me.Label_uso_interno.Visible = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label20)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.Button1)
        Me.GroupBox2.Location = New System.Drawing.Point(17, 41)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(222, 209)
        Me.GroupBox2.TabIndex = 34
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Tag = "3"
        Me.GroupBox2.Text = "Clock View"
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.Black
        Me.Label20.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Lime
        Me.Label20.Location = New System.Drawing.Point(52, 81)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(118, 23)
        Me.Label20.TabIndex = 2
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Black
        Me.Label7.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Lime
        Me.Label7.Location = New System.Drawing.Point(52, 32)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(118, 34)
        Me.Label7.TabIndex = 1
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button1
        '
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.Location = New System.Drawing.Point(52, 130)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(118, 54)
        Me.Button1.TabIndex = 0
        Me.Button1.Tag = "4"
        Me.Button1.Text = "Copy PC TIME"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TextBox1_5)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_5)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.TextBox1_4)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_4)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.TextBox1_3)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_3)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.TextBox1_2)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_2)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.TextBox1_1)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_1)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.TextBox1_0)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_0)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(256, 41)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(231, 209)
        Me.GroupBox1.TabIndex = 33
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Tag = "5"
        Me.GroupBox1.Text = "Set Clock"
        '
        'HScrollBar1_5
        '
        Me.HScrollBar1_5.LargeChange = 1
        Me.HScrollBar1_5.Location = New System.Drawing.Point(170, 167)
        Me.HScrollBar1_5.Maximum = 7
        Me.HScrollBar1_5.Minimum = 1
        Me.HScrollBar1_5.Name = "HScrollBar1_5"
        Me.HScrollBar1_5.Size = New System.Drawing.Size(49, 21)
        Me.HScrollBar1_5.TabIndex = 49
        Me.HScrollBar1_5.Value = 1
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(20, 171)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(71, 14)
        Me.Label6.TabIndex = 48
        Me.Label6.Tag = "11"
        Me.Label6.Text = "Day Week"
        '
        'TextBox1_4
        '
        Me.TextBox1_4.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1_4.Location = New System.Drawing.Point(95, 129)
        Me.TextBox1_4.Name = "TextBox1_4"
        Me.TextBox1_4.Size = New System.Drawing.Size(70, 21)
        Me.TextBox1_4.TabIndex = 47
        Me.TextBox1_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HScrollBar1_4
        '
        Me.HScrollBar1_4.LargeChange = 1
        Me.HScrollBar1_4.Location = New System.Drawing.Point(170, 129)
        Me.HScrollBar1_4.Maximum = 99
        Me.HScrollBar1_4.Name = "HScrollBar1_4"
        Me.HScrollBar1_4.Size = New System.Drawing.Size(49, 21)
        Me.HScrollBar1_4.TabIndex = 46
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(20, 133)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(39, 14)
        Me.Label5.TabIndex = 45
        Me.Label5.Tag = "10"
        Me.Label5.Text = "Anno"
        '
        'TextBox1_3
        '
        Me.TextBox1_3.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1_3.Location = New System.Drawing.Point(95, 105)
        Me.TextBox1_3.Name = "TextBox1_3"
        Me.TextBox1_3.Size = New System.Drawing.Size(70, 21)
        Me.TextBox1_3.TabIndex = 44
        Me.TextBox1_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HScrollBar1_3
        '
        Me.HScrollBar1_3.LargeChange = 1
        Me.HScrollBar1_3.Location = New System.Drawing.Point(170, 105)
        Me.HScrollBar1_3.Maximum = 12
        Me.HScrollBar1_3.Minimum = 1
        Me.HScrollBar1_3.Name = "HScrollBar1_3"
        Me.HScrollBar1_3.Size = New System.Drawing.Size(49, 21)
        Me.HScrollBar1_3.TabIndex = 43
        Me.HScrollBar1_3.Value = 1
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(20, 109)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(40, 14)
        Me.Label4.TabIndex = 42
        Me.Label4.Tag = "9"
        Me.Label4.Text = "Mese"
        '
        'TextBox1_2
        '
        Me.TextBox1_2.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1_2.Location = New System.Drawing.Point(95, 80)
        Me.TextBox1_2.Name = "TextBox1_2"
        Me.TextBox1_2.Size = New System.Drawing.Size(70, 21)
        Me.TextBox1_2.TabIndex = 41
        Me.TextBox1_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HScrollBar1_2
        '
        Me.HScrollBar1_2.LargeChange = 1
        Me.HScrollBar1_2.Location = New System.Drawing.Point(170, 80)
        Me.HScrollBar1_2.Maximum = 31
        Me.HScrollBar1_2.Minimum = 1
        Me.HScrollBar1_2.Name = "HScrollBar1_2"
        Me.HScrollBar1_2.Size = New System.Drawing.Size(49, 21)
        Me.HScrollBar1_2.TabIndex = 40
        Me.HScrollBar1_2.Value = 1
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(20, 85)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(48, 14)
        Me.Label3.TabIndex = 39
        Me.Label3.Tag = "8"
        Me.Label3.Text = "Giorno"
        '
        'TextBox1_1
        '
        Me.TextBox1_1.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1_1.Location = New System.Drawing.Point(95, 45)
        Me.TextBox1_1.Name = "TextBox1_1"
        Me.TextBox1_1.Size = New System.Drawing.Size(70, 21)
        Me.TextBox1_1.TabIndex = 38
        Me.TextBox1_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HScrollBar1_1
        '
        Me.HScrollBar1_1.LargeChange = 1
        Me.HScrollBar1_1.Location = New System.Drawing.Point(170, 45)
        Me.HScrollBar1_1.Maximum = 59
        Me.HScrollBar1_1.Name = "HScrollBar1_1"
        Me.HScrollBar1_1.Size = New System.Drawing.Size(49, 21)
        Me.HScrollBar1_1.TabIndex = 37
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(20, 51)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(44, 14)
        Me.Label2.TabIndex = 36
        Me.Label2.Tag = "7"
        Me.Label2.Text = "Minuti"
        '
        'TextBox1_0
        '
        Me.TextBox1_0.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1_0.Location = New System.Drawing.Point(95, 20)
        Me.TextBox1_0.Name = "TextBox1_0"
        Me.TextBox1_0.Size = New System.Drawing.Size(70, 21)
        Me.TextBox1_0.TabIndex = 35
        Me.TextBox1_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HScrollBar1_0
        '
        Me.HScrollBar1_0.LargeChange = 1
        Me.HScrollBar1_0.Location = New System.Drawing.Point(170, 20)
        Me.HScrollBar1_0.Maximum = 23
        Me.HScrollBar1_0.Name = "HScrollBar1_0"
        Me.HScrollBar1_0.Size = New System.Drawing.Size(49, 21)
        Me.HScrollBar1_0.TabIndex = 34
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(20, 28)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(30, 14)
        Me.Label1.TabIndex = 33
        Me.Label1.Tag = "6"
        Me.Label1.Text = "Ore"
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.DarkRed
        Me.Label22.Location = New System.Drawing.Point(358, 46)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(118, 14)
        Me.Label22.TabIndex = 93
        Me.Label22.Tag = "16"
        Me.Label22.Text = "Inizio 2"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox3_7
        '
        Me.TextBox3_7.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox3_7.Location = New System.Drawing.Point(361, 153)
        Me.TextBox3_7.Name = "TextBox3_7"
        Me.TextBox3_7.Size = New System.Drawing.Size(59, 21)
        Me.TextBox3_7.TabIndex = 90
        Me.TextBox3_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HScrollBar3_7
        '
        Me.HScrollBar3_7.LargeChange = 1
        Me.HScrollBar3_7.Location = New System.Drawing.Point(427, 153)
        Me.HScrollBar3_7.Maximum = 59
        Me.HScrollBar3_7.Name = "HScrollBar3_7"
        Me.HScrollBar3_7.Size = New System.Drawing.Size(49, 21)
        Me.HScrollBar3_7.TabIndex = 89
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Location = New System.Drawing.Point(12, 12)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(515, 370)
        Me.TabControl1.TabIndex = 5
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.GroupBox4)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(507, 344)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Tag = "12"
        Me.TabPage2.Text = "Accendi"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label39)
        Me.GroupBox4.Controls.Add(Me.Label40)
        Me.GroupBox4.Controls.Add(Me.TextBoxx3_7)
        Me.GroupBox4.Controls.Add(Me.HScrollBarr3_7)
        Me.GroupBox4.Controls.Add(Me.Label41)
        Me.GroupBox4.Controls.Add(Me.TextBoxx3_6)
        Me.GroupBox4.Controls.Add(Me.HScrollBarr3_6)
        Me.GroupBox4.Controls.Add(Me.Label42)
        Me.GroupBox4.Controls.Add(Me.TextBoxx3_5)
        Me.GroupBox4.Controls.Add(Me.HScrollBarr3_5)
        Me.GroupBox4.Controls.Add(Me.Label43)
        Me.GroupBox4.Controls.Add(Me.TextBoxx3_4)
        Me.GroupBox4.Controls.Add(Me.HScrollBarr3_4)
        Me.GroupBox4.Controls.Add(Me.Label44)
        Me.GroupBox4.Controls.Add(Me.Label33)
        Me.GroupBox4.Controls.Add(Me.Label34)
        Me.GroupBox4.Controls.Add(Me.TextBoxx3_3)
        Me.GroupBox4.Controls.Add(Me.HScrollBarr3_3)
        Me.GroupBox4.Controls.Add(Me.Label35)
        Me.GroupBox4.Controls.Add(Me.TextBoxx3_2)
        Me.GroupBox4.Controls.Add(Me.HScrollBarr3_2)
        Me.GroupBox4.Controls.Add(Me.Label36)
        Me.GroupBox4.Controls.Add(Me.TextBoxx3_1)
        Me.GroupBox4.Controls.Add(Me.HScrollBarr3_1)
        Me.GroupBox4.Controls.Add(Me.Label37)
        Me.GroupBox4.Controls.Add(Me.TextBoxx3_0)
        Me.GroupBox4.Controls.Add(Me.HScrollBarr3_0)
        Me.GroupBox4.Controls.Add(Me.Label38)
        Me.GroupBox4.Controls.Add(Me.ENABL_0)
        Me.GroupBox4.Controls.Add(Me.ENAB_0)
        Me.GroupBox4.Controls.Add(Me.Label2_1)
        Me.GroupBox4.Controls.Add(Me.Label21)
        Me.GroupBox4.Controls.Add(Me.Label22)
        Me.GroupBox4.Controls.Add(Me.Label23)
        Me.GroupBox4.Controls.Add(Me.Label24)
        Me.GroupBox4.Controls.Add(Me.TextBox3_7)
        Me.GroupBox4.Controls.Add(Me.HScrollBar3_7)
        Me.GroupBox4.Controls.Add(Me.Label25)
        Me.GroupBox4.Controls.Add(Me.TextBox3_6)
        Me.GroupBox4.Controls.Add(Me.HScrollBar3_6)
        Me.GroupBox4.Controls.Add(Me.Label26)
        Me.GroupBox4.Controls.Add(Me.TextBox3_5)
        Me.GroupBox4.Controls.Add(Me.HScrollBar3_5)
        Me.GroupBox4.Controls.Add(Me.Label27)
        Me.GroupBox4.Controls.Add(Me.TextBox3_4)
        Me.GroupBox4.Controls.Add(Me.HScrollBar3_4)
        Me.GroupBox4.Controls.Add(Me.Label28)
        Me.GroupBox4.Controls.Add(Me.TextBox3_3)
        Me.GroupBox4.Controls.Add(Me.HScrollBar3_3)
        Me.GroupBox4.Controls.Add(Me.Label29)
        Me.GroupBox4.Controls.Add(Me.TextBox3_2)
        Me.GroupBox4.Controls.Add(Me.HScrollBar3_2)
        Me.GroupBox4.Controls.Add(Me.Label30)
        Me.GroupBox4.Controls.Add(Me.TextBox3_1)
        Me.GroupBox4.Controls.Add(Me.HScrollBar3_1)
        Me.GroupBox4.Controls.Add(Me.Label31)
        Me.GroupBox4.Controls.Add(Me.TextBox3_0)
        Me.GroupBox4.Controls.Add(Me.HScrollBar3_0)
        Me.GroupBox4.Controls.Add(Me.Label32)
        Me.GroupBox4.Location = New System.Drawing.Point(6, 0)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(495, 338)
        Me.GroupBox4.TabIndex = 2
        Me.GroupBox4.TabStop = False
        '
        'Label39
        '
        Me.Label39.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.DarkRed
        Me.Label39.Location = New System.Drawing.Point(358, 267)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(118, 14)
        Me.Label39.TabIndex = 295
        Me.Label39.Tag = "33"
        Me.Label39.Text = "Fine 4"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label40
        '
        Me.Label40.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.DarkRed
        Me.Label40.Location = New System.Drawing.Point(358, 201)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(118, 14)
        Me.Label40.TabIndex = 294
        Me.Label40.Tag = "32"
        Me.Label40.Text = "Inizio 4"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBoxx3_7
        '
        Me.TextBoxx3_7.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxx3_7.Location = New System.Drawing.Point(361, 308)
        Me.TextBoxx3_7.Name = "TextBoxx3_7"
        Me.TextBoxx3_7.Size = New System.Drawing.Size(59, 21)
        Me.TextBoxx3_7.TabIndex = 293
        Me.TextBoxx3_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HScrollBarr3_7
        '
        Me.HScrollBarr3_7.LargeChange = 1
        Me.HScrollBarr3_7.Location = New System.Drawing.Point(427, 308)
        Me.HScrollBarr3_7.Maximum = 59
        Me.HScrollBarr3_7.Name = "HScrollBarr3_7"
        Me.HScrollBarr3_7.Size = New System.Drawing.Size(49, 21)
        Me.HScrollBarr3_7.TabIndex = 292
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(286, 314)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(44, 14)
        Me.Label41.TabIndex = 291
        Me.Label41.Tag = "7"
        Me.Label41.Text = "Minuti"
        '
        'TextBoxx3_6
        '
        Me.TextBoxx3_6.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxx3_6.Location = New System.Drawing.Point(361, 283)
        Me.TextBoxx3_6.Name = "TextBoxx3_6"
        Me.TextBoxx3_6.Size = New System.Drawing.Size(59, 21)
        Me.TextBoxx3_6.TabIndex = 290
        Me.TextBoxx3_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HScrollBarr3_6
        '
        Me.HScrollBarr3_6.LargeChange = 1
        Me.HScrollBarr3_6.Location = New System.Drawing.Point(427, 283)
        Me.HScrollBarr3_6.Maximum = 23
        Me.HScrollBarr3_6.Name = "HScrollBarr3_6"
        Me.HScrollBarr3_6.Size = New System.Drawing.Size(49, 21)
        Me.HScrollBarr3_6.TabIndex = 289
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(286, 291)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(30, 14)
        Me.Label42.TabIndex = 288
        Me.Label42.Tag = "6"
        Me.Label42.Text = "Ore"
        '
        'TextBoxx3_5
        '
        Me.TextBoxx3_5.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxx3_5.Location = New System.Drawing.Point(361, 242)
        Me.TextBoxx3_5.Name = "TextBoxx3_5"
        Me.TextBoxx3_5.Size = New System.Drawing.Size(59, 21)
        Me.TextBoxx3_5.TabIndex = 287
        Me.TextBoxx3_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HScrollBarr3_5
        '
        Me.HScrollBarr3_5.LargeChange = 1
        Me.HScrollBarr3_5.Location = New System.Drawing.Point(427, 242)
        Me.HScrollBarr3_5.Maximum = 59
        Me.HScrollBarr3_5.Name = "HScrollBarr3_5"
        Me.HScrollBarr3_5.Size = New System.Drawing.Size(49, 21)
        Me.HScrollBarr3_5.TabIndex = 286
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(286, 248)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(44, 14)
        Me.Label43.TabIndex = 285
        Me.Label43.Tag = "7"
        Me.Label43.Text = "Minuti"
        '
        'TextBoxx3_4
        '
        Me.TextBoxx3_4.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxx3_4.Location = New System.Drawing.Point(361, 217)
        Me.TextBoxx3_4.Name = "TextBoxx3_4"
        Me.TextBoxx3_4.Size = New System.Drawing.Size(59, 21)
        Me.TextBoxx3_4.TabIndex = 284
        Me.TextBoxx3_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HScrollBarr3_4
        '
        Me.HScrollBarr3_4.LargeChange = 1
        Me.HScrollBarr3_4.Location = New System.Drawing.Point(427, 217)
        Me.HScrollBarr3_4.Maximum = 23
        Me.HScrollBarr3_4.Name = "HScrollBarr3_4"
        Me.HScrollBarr3_4.Size = New System.Drawing.Size(49, 21)
        Me.HScrollBarr3_4.TabIndex = 283
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(286, 225)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(30, 14)
        Me.Label44.TabIndex = 282
        Me.Label44.Tag = "6"
        Me.Label44.Text = "Ore"
        '
        'Label33
        '
        Me.Label33.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.DarkRed
        Me.Label33.Location = New System.Drawing.Point(88, 267)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(118, 14)
        Me.Label33.TabIndex = 281
        Me.Label33.Tag = "31"
        Me.Label33.Text = "Fine 3"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label34
        '
        Me.Label34.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.DarkRed
        Me.Label34.Location = New System.Drawing.Point(88, 201)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(118, 14)
        Me.Label34.TabIndex = 280
        Me.Label34.Tag = "30"
        Me.Label34.Text = "Inizio 3"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBoxx3_3
        '
        Me.TextBoxx3_3.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxx3_3.Location = New System.Drawing.Point(91, 308)
        Me.TextBoxx3_3.Name = "TextBoxx3_3"
        Me.TextBoxx3_3.Size = New System.Drawing.Size(59, 21)
        Me.TextBoxx3_3.TabIndex = 279
        Me.TextBoxx3_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HScrollBarr3_3
        '
        Me.HScrollBarr3_3.LargeChange = 1
        Me.HScrollBarr3_3.Location = New System.Drawing.Point(157, 308)
        Me.HScrollBarr3_3.Maximum = 59
        Me.HScrollBarr3_3.Name = "HScrollBarr3_3"
        Me.HScrollBarr3_3.Size = New System.Drawing.Size(49, 21)
        Me.HScrollBarr3_3.TabIndex = 278
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(16, 314)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(44, 14)
        Me.Label35.TabIndex = 277
        Me.Label35.Tag = "7"
        Me.Label35.Text = "Minuti"
        '
        'TextBoxx3_2
        '
        Me.TextBoxx3_2.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxx3_2.Location = New System.Drawing.Point(91, 283)
        Me.TextBoxx3_2.Name = "TextBoxx3_2"
        Me.TextBoxx3_2.Size = New System.Drawing.Size(59, 21)
        Me.TextBoxx3_2.TabIndex = 276
        Me.TextBoxx3_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HScrollBarr3_2
        '
        Me.HScrollBarr3_2.LargeChange = 1
        Me.HScrollBarr3_2.Location = New System.Drawing.Point(157, 283)
        Me.HScrollBarr3_2.Maximum = 23
        Me.HScrollBarr3_2.Name = "HScrollBarr3_2"
        Me.HScrollBarr3_2.Size = New System.Drawing.Size(49, 21)
        Me.HScrollBarr3_2.TabIndex = 275
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(16, 291)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(30, 14)
        Me.Label36.TabIndex = 274
        Me.Label36.Tag = "6"
        Me.Label36.Text = "Ore"
        '
        'TextBoxx3_1
        '
        Me.TextBoxx3_1.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxx3_1.Location = New System.Drawing.Point(91, 242)
        Me.TextBoxx3_1.Name = "TextBoxx3_1"
        Me.TextBoxx3_1.Size = New System.Drawing.Size(59, 21)
        Me.TextBoxx3_1.TabIndex = 273
        Me.TextBoxx3_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HScrollBarr3_1
        '
        Me.HScrollBarr3_1.LargeChange = 1
        Me.HScrollBarr3_1.Location = New System.Drawing.Point(157, 242)
        Me.HScrollBarr3_1.Maximum = 59
        Me.HScrollBarr3_1.Name = "HScrollBarr3_1"
        Me.HScrollBarr3_1.Size = New System.Drawing.Size(49, 21)
        Me.HScrollBarr3_1.TabIndex = 272
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(16, 248)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(44, 14)
        Me.Label37.TabIndex = 271
        Me.Label37.Tag = "7"
        Me.Label37.Text = "Minuti"
        '
        'TextBoxx3_0
        '
        Me.TextBoxx3_0.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxx3_0.Location = New System.Drawing.Point(91, 217)
        Me.TextBoxx3_0.Name = "TextBoxx3_0"
        Me.TextBoxx3_0.Size = New System.Drawing.Size(59, 21)
        Me.TextBoxx3_0.TabIndex = 270
        Me.TextBoxx3_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HScrollBarr3_0
        '
        Me.HScrollBarr3_0.LargeChange = 1
        Me.HScrollBarr3_0.Location = New System.Drawing.Point(157, 217)
        Me.HScrollBarr3_0.Maximum = 23
        Me.HScrollBarr3_0.Name = "HScrollBarr3_0"
        Me.HScrollBarr3_0.Size = New System.Drawing.Size(49, 21)
        Me.HScrollBarr3_0.TabIndex = 269
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(16, 225)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(30, 14)
        Me.Label38.TabIndex = 268
        Me.Label38.Tag = "6"
        Me.Label38.Text = "Ore"
        '
        'ENABL_0
        '
        Me.ENABL_0.BackColor = System.Drawing.Color.White
        Me.ENABL_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ENABL_0.Location = New System.Drawing.Point(277, 17)
        Me.ENABL_0.Name = "ENABL_0"
        Me.ENABL_0.Size = New System.Drawing.Size(42, 20)
        Me.ENABL_0.TabIndex = 267
        Me.ENABL_0.Text = "Off"
        Me.ENABL_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ENAB_0
        '
        Me.ENAB_0.Location = New System.Drawing.Point(277, 17)
        Me.ENAB_0.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ENAB_0.Name = "ENAB_0"
        Me.ENAB_0.Size = New System.Drawing.Size(59, 21)
        Me.ENAB_0.TabIndex = 266
        '
        'Label2_1
        '
        Me.Label2_1.AutoSize = True
        Me.Label2_1.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2_1.Location = New System.Drawing.Point(190, 19)
        Me.Label2_1.Name = "Label2_1"
        Me.Label2_1.Size = New System.Drawing.Size(56, 16)
        Me.Label2_1.TabIndex = 247
        Me.Label2_1.Tag = "13"
        Me.Label2_1.Text = "D.A.Off"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(286, 159)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(44, 14)
        Me.Label25.TabIndex = 88
        Me.Label25.Tag = "7"
        Me.Label25.Text = "Minuti"
        '
        'TextBox3_6
        '
        Me.TextBox3_6.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox3_6.Location = New System.Drawing.Point(361, 128)
        Me.TextBox3_6.Name = "TextBox3_6"
        Me.TextBox3_6.Size = New System.Drawing.Size(59, 21)
        Me.TextBox3_6.TabIndex = 87
        Me.TextBox3_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HScrollBar3_6
        '
        Me.HScrollBar3_6.LargeChange = 1
        Me.HScrollBar3_6.Location = New System.Drawing.Point(427, 128)
        Me.HScrollBar3_6.Maximum = 23
        Me.HScrollBar3_6.Name = "HScrollBar3_6"
        Me.HScrollBar3_6.Size = New System.Drawing.Size(49, 21)
        Me.HScrollBar3_6.TabIndex = 86
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(286, 136)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(30, 14)
        Me.Label26.TabIndex = 85
        Me.Label26.Tag = "6"
        Me.Label26.Text = "Ore"
        '
        'TextBox3_5
        '
        Me.TextBox3_5.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox3_5.Location = New System.Drawing.Point(361, 87)
        Me.TextBox3_5.Name = "TextBox3_5"
        Me.TextBox3_5.Size = New System.Drawing.Size(59, 21)
        Me.TextBox3_5.TabIndex = 84
        Me.TextBox3_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HScrollBar3_5
        '
        Me.HScrollBar3_5.LargeChange = 1
        Me.HScrollBar3_5.Location = New System.Drawing.Point(427, 87)
        Me.HScrollBar3_5.Maximum = 59
        Me.HScrollBar3_5.Name = "HScrollBar3_5"
        Me.HScrollBar3_5.Size = New System.Drawing.Size(49, 21)
        Me.HScrollBar3_5.TabIndex = 83
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(286, 93)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(44, 14)
        Me.Label27.TabIndex = 82
        Me.Label27.Tag = "7"
        Me.Label27.Text = "Minuti"
        '
        'TextBox3_4
        '
        Me.TextBox3_4.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox3_4.Location = New System.Drawing.Point(361, 62)
        Me.TextBox3_4.Name = "TextBox3_4"
        Me.TextBox3_4.Size = New System.Drawing.Size(59, 21)
        Me.TextBox3_4.TabIndex = 81
        Me.TextBox3_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HScrollBar3_4
        '
        Me.HScrollBar3_4.LargeChange = 1
        Me.HScrollBar3_4.Location = New System.Drawing.Point(427, 62)
        Me.HScrollBar3_4.Maximum = 23
        Me.HScrollBar3_4.Name = "HScrollBar3_4"
        Me.HScrollBar3_4.Size = New System.Drawing.Size(49, 21)
        Me.HScrollBar3_4.TabIndex = 80
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(286, 70)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(30, 14)
        Me.Label28.TabIndex = 79
        Me.Label28.Tag = "6"
        Me.Label28.Text = "Ore"
        '
        'TextBox3_3
        '
        Me.TextBox3_3.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox3_3.Location = New System.Drawing.Point(91, 153)
        Me.TextBox3_3.Name = "TextBox3_3"
        Me.TextBox3_3.Size = New System.Drawing.Size(59, 21)
        Me.TextBox3_3.TabIndex = 78
        Me.TextBox3_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HScrollBar3_3
        '
        Me.HScrollBar3_3.LargeChange = 1
        Me.HScrollBar3_3.Location = New System.Drawing.Point(157, 153)
        Me.HScrollBar3_3.Maximum = 59
        Me.HScrollBar3_3.Name = "HScrollBar3_3"
        Me.HScrollBar3_3.Size = New System.Drawing.Size(49, 21)
        Me.HScrollBar3_3.TabIndex = 77
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(16, 159)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(44, 14)
        Me.Label29.TabIndex = 76
        Me.Label29.Tag = "7"
        Me.Label29.Text = "Minuti"
        '
        'TextBox3_2
        '
        Me.TextBox3_2.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox3_2.Location = New System.Drawing.Point(91, 128)
        Me.TextBox3_2.Name = "TextBox3_2"
        Me.TextBox3_2.Size = New System.Drawing.Size(59, 21)
        Me.TextBox3_2.TabIndex = 75
        Me.TextBox3_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HScrollBar3_2
        '
        Me.HScrollBar3_2.LargeChange = 1
        Me.HScrollBar3_2.Location = New System.Drawing.Point(157, 128)
        Me.HScrollBar3_2.Maximum = 23
        Me.HScrollBar3_2.Name = "HScrollBar3_2"
        Me.HScrollBar3_2.Size = New System.Drawing.Size(49, 21)
        Me.HScrollBar3_2.TabIndex = 74
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(16, 136)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(30, 14)
        Me.Label30.TabIndex = 73
        Me.Label30.Tag = "6"
        Me.Label30.Text = "Ore"
        '
        'TextBox3_1
        '
        Me.TextBox3_1.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox3_1.Location = New System.Drawing.Point(91, 87)
        Me.TextBox3_1.Name = "TextBox3_1"
        Me.TextBox3_1.Size = New System.Drawing.Size(59, 21)
        Me.TextBox3_1.TabIndex = 72
        Me.TextBox3_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HScrollBar3_1
        '
        Me.HScrollBar3_1.LargeChange = 1
        Me.HScrollBar3_1.Location = New System.Drawing.Point(157, 87)
        Me.HScrollBar3_1.Maximum = 59
        Me.HScrollBar3_1.Name = "HScrollBar3_1"
        Me.HScrollBar3_1.Size = New System.Drawing.Size(49, 21)
        Me.HScrollBar3_1.TabIndex = 71
        '
        'FrmOrologio
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(538, 389)
        Me.Controls.Add(Me.Slabel1)
        Me.Controls.Add(Me.Slabel0)
        Me.Controls.Add(Me.TabControl1)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "FrmOrologio"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = "1"
        Me.Text = "Orologio"
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.ENAB_0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
