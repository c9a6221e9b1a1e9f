Partial Class FrmConfCaldo
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmConfCaldo))
        Me.Slabel0 = New System.Windows.Forms.Label
        Me.Slabel1 = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.HScrollBar1_3 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar1_2 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar1_1 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar1_0 = New System.Windows.Forms.HScrollBar
        Me.TextBox1_0 = New System.Windows.Forms.TextBox
        Me.TextBox1_1 = New System.Windows.Forms.TextBox
        Me.TextBox1_2 = New System.Windows.Forms.TextBox
        Me.TextBox1_3 = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.RadioButton4 = New System.Windows.Forms.RadioButton
        Me.RadioButton3 = New System.Windows.Forms.RadioButton
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.RadioButton7 = New System.Windows.Forms.RadioButton
        Me.RadioButton6 = New System.Windows.Forms.RadioButton
        Me.RadioButton5 = New System.Windows.Forms.RadioButton
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.TextBox2_7 = New System.Windows.Forms.TextBox
        Me.TextBox2_6 = New System.Windows.Forms.TextBox
        Me.TextBox2_5 = New System.Windows.Forms.TextBox
        Me.TextBox2_4 = New System.Windows.Forms.TextBox
        Me.TextBox2_3 = New System.Windows.Forms.TextBox
        Me.TextBox2_2 = New System.Windows.Forms.TextBox
        Me.TextBox2_1 = New System.Windows.Forms.TextBox
        Me.TextBox2_0 = New System.Windows.Forms.TextBox
        Me.HScrollBar2_7 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar2_6 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar2_5 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar2_4 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar2_3 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar2_2 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar2_1 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar2_0 = New System.Windows.Forms.HScrollBar
        Me.Label2_7 = New System.Windows.Forms.Label
        Me.Label2_6 = New System.Windows.Forms.Label
        Me.Label2_5 = New System.Windows.Forms.Label
        Me.Label2_4 = New System.Windows.Forms.Label
        Me.Label2_3 = New System.Windows.Forms.Label
        Me.Label2_2 = New System.Windows.Forms.Label
        Me.Label2_1 = New System.Windows.Forms.Label
        Me.Label2_0 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.TextBox3_7 = New System.Windows.Forms.TextBox
        Me.TextBox3_6 = New System.Windows.Forms.TextBox
        Me.TextBox3_5 = New System.Windows.Forms.TextBox
        Me.TextBox3_4 = New System.Windows.Forms.TextBox
        Me.TextBox3_3 = New System.Windows.Forms.TextBox
        Me.TextBox3_2 = New System.Windows.Forms.TextBox
        Me.TextBox3_1 = New System.Windows.Forms.TextBox
        Me.TextBox3_0 = New System.Windows.Forms.TextBox
        Me.HScrollBar3_7 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar3_6 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar3_5 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar3_4 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar3_3 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar3_2 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar3_1 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar3_0 = New System.Windows.Forms.HScrollBar
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.TextBox4_7 = New System.Windows.Forms.TextBox
        Me.TextBox4_6 = New System.Windows.Forms.TextBox
        Me.TextBox4_5 = New System.Windows.Forms.TextBox
        Me.TextBox4_4 = New System.Windows.Forms.TextBox
        Me.TextBox4_3 = New System.Windows.Forms.TextBox
        Me.TextBox4_2 = New System.Windows.Forms.TextBox
        Me.TextBox4_1 = New System.Windows.Forms.TextBox
        Me.TextBox4_0 = New System.Windows.Forms.TextBox
        Me.HScrollBar4_7 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar4_6 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar4_5 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar4_4 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar4_3 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar4_2 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar4_1 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar4_0 = New System.Windows.Forms.HScrollBar
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.TextBox5_7 = New System.Windows.Forms.TextBox
        Me.TextBox5_6 = New System.Windows.Forms.TextBox
        Me.TextBox5_5 = New System.Windows.Forms.TextBox
        Me.TextBox5_4 = New System.Windows.Forms.TextBox
        Me.TextBox5_3 = New System.Windows.Forms.TextBox
        Me.TextBox5_2 = New System.Windows.Forms.TextBox
        Me.TextBox5_1 = New System.Windows.Forms.TextBox
        Me.TextBox5_0 = New System.Windows.Forms.TextBox
        Me.HScrollBar5_7 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar5_6 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar5_5 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar5_4 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar5_3 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar5_2 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar5_1 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar5_0 = New System.Windows.Forms.HScrollBar
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.AxiSwitchToggleX2_3 = New AxisDigitalLibrary.AxiSwitchToggleX
        Me.AxiSwitchToggleX2_2 = New AxisDigitalLibrary.AxiSwitchToggleX
        Me.Label3_7 = New System.Windows.Forms.Label
        Me.AxiSwitchToggleX2_7 = New AxisDigitalLibrary.AxiSwitchToggleX
        Me.Label3_6 = New System.Windows.Forms.Label
        Me.AxiSwitchToggleX2_6 = New AxisDigitalLibrary.AxiSwitchToggleX
        Me.Label3_5 = New System.Windows.Forms.Label
        Me.AxiSwitchToggleX2_5 = New AxisDigitalLibrary.AxiSwitchToggleX
        Me.Label3_4 = New System.Windows.Forms.Label
        Me.AxiSwitchToggleX2_4 = New AxisDigitalLibrary.AxiSwitchToggleX
        Me.Label3_3 = New System.Windows.Forms.Label
        Me.Label3_2 = New System.Windows.Forms.Label
        Me.Label3_1 = New System.Windows.Forms.Label
        Me.Label3_0 = New System.Windows.Forms.Label
        Me.AxiSwitchToggleX2_1 = New AxisDigitalLibrary.AxiSwitchToggleX
        Me.AxiSwitchToggleX2_0 = New AxisDigitalLibrary.AxiSwitchToggleX
        Me.TextBox8_0 = New System.Windows.Forms.TextBox
        Me.HScrollBar8_0 = New System.Windows.Forms.HScrollBar
        Me.TextBox8_1 = New System.Windows.Forms.TextBox
        Me.HScrollBar8_1 = New System.Windows.Forms.HScrollBar
        Me.Label1_15 = New System.Windows.Forms.Label
        Me.Label1_16 = New System.Windows.Forms.Label
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.TextBox6_11 = New System.Windows.Forms.TextBox
        Me.HScrollBar6_11 = New System.Windows.Forms.HScrollBar
        Me.TextBox6_10 = New System.Windows.Forms.TextBox
        Me.HScrollBar6_10 = New System.Windows.Forms.HScrollBar
        Me.TextBox6_9 = New System.Windows.Forms.TextBox
        Me.HScrollBar6_9 = New System.Windows.Forms.HScrollBar
        Me.TextBox6_8 = New System.Windows.Forms.TextBox
        Me.HScrollBar6_8 = New System.Windows.Forms.HScrollBar
        Me.TextBox6_7 = New System.Windows.Forms.TextBox
        Me.TextBox6_6 = New System.Windows.Forms.TextBox
        Me.TextBox6_5 = New System.Windows.Forms.TextBox
        Me.TextBox6_4 = New System.Windows.Forms.TextBox
        Me.TextBox6_3 = New System.Windows.Forms.TextBox
        Me.TextBox6_2 = New System.Windows.Forms.TextBox
        Me.TextBox6_1 = New System.Windows.Forms.TextBox
        Me.TextBox6_0 = New System.Windows.Forms.TextBox
        Me.HScrollBar6_7 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar6_6 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar6_5 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar6_4 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar6_3 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar6_2 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar6_1 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar6_0 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar7 = New System.Windows.Forms.HScrollBar
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.TextBox7_7 = New System.Windows.Forms.TextBox
        Me.TextBox7_6 = New System.Windows.Forms.TextBox
        Me.TextBox7_5 = New System.Windows.Forms.TextBox
        Me.TextBox7_4 = New System.Windows.Forms.TextBox
        Me.TextBox7_3 = New System.Windows.Forms.TextBox
        Me.TextBox7_2 = New System.Windows.Forms.TextBox
        Me.TextBox7_1 = New System.Windows.Forms.TextBox
        Me.TextBox7_0 = New System.Windows.Forms.TextBox
        Me.HScrollBar7_7 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar7_6 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar7_5 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar7_4 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar7_3 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar7_2 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar7_1 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar7_0 = New System.Windows.Forms.HScrollBar
        Me.GroupBox1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        CType(Me.AxiSwitchToggleX2_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxiSwitchToggleX2_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxiSwitchToggleX2_7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxiSwitchToggleX2_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxiSwitchToggleX2_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxiSwitchToggleX2_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxiSwitchToggleX2_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxiSwitchToggleX2_0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.SuspendLayout()
        '
        'Slabel0
        '
        Me.Slabel0.BackColor = System.Drawing.Color.Red
        Me.Slabel0.Location = New System.Drawing.Point(96, 652)
        Me.Slabel0.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Slabel0.Name = "Slabel0"
        Me.Slabel0.Size = New System.Drawing.Size(61, 17)
        Me.Slabel0.TabIndex = 182
        Me.Slabel0.Visible = False
        '
        'Slabel1
        '
        Me.Slabel1.BackColor = System.Drawing.Color.Red
        Me.Slabel1.Location = New System.Drawing.Point(19, 652)
        Me.Slabel1.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Slabel1.Name = "Slabel1"
        Me.Slabel1.Size = New System.Drawing.Size(61, 17)
        Me.Slabel1.TabIndex = 183
        Me.Slabel1.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_3)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_2)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_1)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_0)
        Me.GroupBox1.Controls.Add(Me.TextBox1_0)
        Me.GroupBox1.Controls.Add(Me.TextBox1_1)
        Me.GroupBox1.Controls.Add(Me.TextBox1_2)
        Me.GroupBox1.Controls.Add(Me.TextBox1_3)
        Me.GroupBox1.Controls.Add(Me.Label21)
        Me.GroupBox1.Controls.Add(Me.Label20)
        Me.GroupBox1.Controls.Add(Me.Label19)
        Me.GroupBox1.Controls.Add(Me.Label18)
        Me.GroupBox1.Location = New System.Drawing.Point(433, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(293, 137)
        Me.GroupBox1.TabIndex = 196
        Me.GroupBox1.TabStop = False
        '
        'HScrollBar1_3
        '
        Me.HScrollBar1_3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar1_3.LargeChange = 1
        Me.HScrollBar1_3.Location = New System.Drawing.Point(163, 109)
        Me.HScrollBar1_3.Maximum = 9
        Me.HScrollBar1_3.Name = "HScrollBar1_3"
        Me.HScrollBar1_3.Size = New System.Drawing.Size(55, 21)
        Me.HScrollBar1_3.TabIndex = 207
        '
        'HScrollBar1_2
        '
        Me.HScrollBar1_2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar1_2.LargeChange = 1
        Me.HScrollBar1_2.Location = New System.Drawing.Point(163, 82)
        Me.HScrollBar1_2.Maximum = 8
        Me.HScrollBar1_2.Minimum = 1
        Me.HScrollBar1_2.Name = "HScrollBar1_2"
        Me.HScrollBar1_2.Size = New System.Drawing.Size(55, 21)
        Me.HScrollBar1_2.TabIndex = 206
        Me.HScrollBar1_2.Value = 1
        '
        'HScrollBar1_1
        '
        Me.HScrollBar1_1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar1_1.LargeChange = 1
        Me.HScrollBar1_1.Location = New System.Drawing.Point(163, 51)
        Me.HScrollBar1_1.Maximum = 8
        Me.HScrollBar1_1.Name = "HScrollBar1_1"
        Me.HScrollBar1_1.Size = New System.Drawing.Size(55, 21)
        Me.HScrollBar1_1.TabIndex = 205
        '
        'HScrollBar1_0
        '
        Me.HScrollBar1_0.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar1_0.LargeChange = 1
        Me.HScrollBar1_0.Location = New System.Drawing.Point(163, 24)
        Me.HScrollBar1_0.Maximum = 8
        Me.HScrollBar1_0.Minimum = 1
        Me.HScrollBar1_0.Name = "HScrollBar1_0"
        Me.HScrollBar1_0.Size = New System.Drawing.Size(55, 21)
        Me.HScrollBar1_0.TabIndex = 204
        Me.HScrollBar1_0.Value = 1
        '
        'TextBox1_0
        '
        Me.TextBox1_0.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1_0.Location = New System.Drawing.Point(223, 24)
        Me.TextBox1_0.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox1_0.Name = "TextBox1_0"
        Me.TextBox1_0.ReadOnly = True
        Me.TextBox1_0.Size = New System.Drawing.Size(51, 21)
        Me.TextBox1_0.TabIndex = 203
        Me.TextBox1_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1_1
        '
        Me.TextBox1_1.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1_1.Location = New System.Drawing.Point(223, 52)
        Me.TextBox1_1.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox1_1.Name = "TextBox1_1"
        Me.TextBox1_1.ReadOnly = True
        Me.TextBox1_1.Size = New System.Drawing.Size(51, 21)
        Me.TextBox1_1.TabIndex = 202
        Me.TextBox1_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1_2
        '
        Me.TextBox1_2.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1_2.Location = New System.Drawing.Point(223, 81)
        Me.TextBox1_2.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox1_2.Name = "TextBox1_2"
        Me.TextBox1_2.ReadOnly = True
        Me.TextBox1_2.Size = New System.Drawing.Size(51, 21)
        Me.TextBox1_2.TabIndex = 201
        Me.TextBox1_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1_3
        '
        Me.TextBox1_3.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1_3.Location = New System.Drawing.Point(223, 109)
        Me.TextBox1_3.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox1_3.Name = "TextBox1_3"
        Me.TextBox1_3.ReadOnly = True
        Me.TextBox1_3.Size = New System.Drawing.Size(51, 21)
        Me.TextBox1_3.TabIndex = 200
        Me.TextBox1_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label21
        '
        Me.Label21.AutoEllipsis = True
        Me.Label21.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label21.Location = New System.Drawing.Point(16, 113)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(127, 17)
        Me.Label21.TabIndex = 199
        Me.Label21.Text = "N° Scatola Zucchero"
        '
        'Label20
        '
        Me.Label20.AutoEllipsis = True
        Me.Label20.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label20.Location = New System.Drawing.Point(16, 86)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(127, 13)
        Me.Label20.TabIndex = 198
        Me.Label20.Text = "N° Max Scatole"
        '
        'Label19
        '
        Me.Label19.AutoEllipsis = True
        Me.Label19.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label19.Location = New System.Drawing.Point(16, 55)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(127, 17)
        Me.Label19.TabIndex = 197
        Me.Label19.Text = "N° Max Mixer"
        '
        'Label18
        '
        Me.Label18.AutoEllipsis = True
        Me.Label18.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label18.Location = New System.Drawing.Point(16, 28)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(144, 18)
        Me.Label18.TabIndex = 196
        Me.Label18.Text = "N° Max Elettrovalvole"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(722, 425)
        Me.TabControl1.Multiline = True
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(193, 141)
        Me.TabControl1.TabIndex = 197
        Me.TabControl1.Visible = False
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.RadioButton4)
        Me.TabPage1.Controls.Add(Me.RadioButton3)
        Me.TabPage1.Controls.Add(Me.RadioButton2)
        Me.TabPage1.Controls.Add(Me.RadioButton1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(4)
        Me.TabPage1.Size = New System.Drawing.Size(185, 115)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Caldaia 1"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoEllipsis = True
        Me.RadioButton4.Location = New System.Drawing.Point(17, 83)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(150, 17)
        Me.RadioButton4.TabIndex = 205
        Me.RadioButton4.TabStop = True
        Me.RadioButton4.Text = "Solubile Polisulfone"
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoEllipsis = True
        Me.RadioButton3.Location = New System.Drawing.Point(17, 60)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(101, 17)
        Me.RadioButton3.TabIndex = 204
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.Text = "Solubile Inox"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoEllipsis = True
        Me.RadioButton2.Location = New System.Drawing.Point(17, 37)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(101, 17)
        Me.RadioButton2.TabIndex = 203
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "Espresso"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(18, 15)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(73, 17)
        Me.RadioButton1.TabIndex = 202
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Nessuna"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.RadioButton7)
        Me.TabPage2.Controls.Add(Me.RadioButton6)
        Me.TabPage2.Controls.Add(Me.RadioButton5)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(185, 115)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Caldaia 2"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'RadioButton7
        '
        Me.RadioButton7.AutoEllipsis = True
        Me.RadioButton7.Location = New System.Drawing.Point(17, 72)
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.Size = New System.Drawing.Size(151, 17)
        Me.RadioButton7.TabIndex = 203
        Me.RadioButton7.TabStop = True
        Me.RadioButton7.Text = "Solubile Polisulfone"
        Me.RadioButton7.UseVisualStyleBackColor = True
        '
        'RadioButton6
        '
        Me.RadioButton6.AutoEllipsis = True
        Me.RadioButton6.Location = New System.Drawing.Point(17, 49)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(101, 17)
        Me.RadioButton6.TabIndex = 202
        Me.RadioButton6.TabStop = True
        Me.RadioButton6.Text = "Solubile Inox"
        Me.RadioButton6.UseVisualStyleBackColor = True
        '
        'RadioButton5
        '
        Me.RadioButton5.AutoEllipsis = True
        Me.RadioButton5.Location = New System.Drawing.Point(17, 26)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(101, 17)
        Me.RadioButton5.TabIndex = 201
        Me.RadioButton5.TabStop = True
        Me.RadioButton5.Text = "Nessuna"
        Me.RadioButton5.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.TextBox2_7)
        Me.GroupBox2.Controls.Add(Me.TextBox2_6)
        Me.GroupBox2.Controls.Add(Me.TextBox2_5)
        Me.GroupBox2.Controls.Add(Me.TextBox2_4)
        Me.GroupBox2.Controls.Add(Me.TextBox2_3)
        Me.GroupBox2.Controls.Add(Me.TextBox2_2)
        Me.GroupBox2.Controls.Add(Me.TextBox2_1)
        Me.GroupBox2.Controls.Add(Me.TextBox2_0)
        Me.GroupBox2.Controls.Add(Me.HScrollBar2_7)
        Me.GroupBox2.Controls.Add(Me.HScrollBar2_6)
        Me.GroupBox2.Controls.Add(Me.HScrollBar2_5)
        Me.GroupBox2.Controls.Add(Me.HScrollBar2_4)
        Me.GroupBox2.Controls.Add(Me.HScrollBar2_3)
        Me.GroupBox2.Controls.Add(Me.HScrollBar2_2)
        Me.GroupBox2.Controls.Add(Me.HScrollBar2_1)
        Me.GroupBox2.Controls.Add(Me.HScrollBar2_0)
        Me.GroupBox2.Location = New System.Drawing.Point(22, 155)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.GroupBox2.Size = New System.Drawing.Size(134, 248)
        Me.GroupBox2.TabIndex = 199
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "EV - 1° Polvere"
        '
        'TextBox2_7
        '
        Me.TextBox2_7.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox2_7.Location = New System.Drawing.Point(72, 214)
        Me.TextBox2_7.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox2_7.Name = "TextBox2_7"
        Me.TextBox2_7.ReadOnly = True
        Me.TextBox2_7.Size = New System.Drawing.Size(51, 21)
        Me.TextBox2_7.TabIndex = 201
        Me.TextBox2_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2_6
        '
        Me.TextBox2_6.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox2_6.Location = New System.Drawing.Point(72, 186)
        Me.TextBox2_6.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox2_6.Name = "TextBox2_6"
        Me.TextBox2_6.ReadOnly = True
        Me.TextBox2_6.Size = New System.Drawing.Size(51, 21)
        Me.TextBox2_6.TabIndex = 200
        Me.TextBox2_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2_5
        '
        Me.TextBox2_5.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox2_5.Location = New System.Drawing.Point(72, 158)
        Me.TextBox2_5.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox2_5.Name = "TextBox2_5"
        Me.TextBox2_5.ReadOnly = True
        Me.TextBox2_5.Size = New System.Drawing.Size(51, 21)
        Me.TextBox2_5.TabIndex = 199
        Me.TextBox2_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2_4
        '
        Me.TextBox2_4.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox2_4.Location = New System.Drawing.Point(72, 130)
        Me.TextBox2_4.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox2_4.Name = "TextBox2_4"
        Me.TextBox2_4.ReadOnly = True
        Me.TextBox2_4.Size = New System.Drawing.Size(51, 21)
        Me.TextBox2_4.TabIndex = 198
        Me.TextBox2_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2_3
        '
        Me.TextBox2_3.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox2_3.Location = New System.Drawing.Point(72, 102)
        Me.TextBox2_3.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox2_3.Name = "TextBox2_3"
        Me.TextBox2_3.ReadOnly = True
        Me.TextBox2_3.Size = New System.Drawing.Size(51, 21)
        Me.TextBox2_3.TabIndex = 197
        Me.TextBox2_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2_2
        '
        Me.TextBox2_2.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox2_2.Location = New System.Drawing.Point(72, 74)
        Me.TextBox2_2.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox2_2.Name = "TextBox2_2"
        Me.TextBox2_2.ReadOnly = True
        Me.TextBox2_2.Size = New System.Drawing.Size(51, 21)
        Me.TextBox2_2.TabIndex = 196
        Me.TextBox2_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2_1
        '
        Me.TextBox2_1.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox2_1.Location = New System.Drawing.Point(72, 46)
        Me.TextBox2_1.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox2_1.Name = "TextBox2_1"
        Me.TextBox2_1.ReadOnly = True
        Me.TextBox2_1.Size = New System.Drawing.Size(51, 21)
        Me.TextBox2_1.TabIndex = 195
        Me.TextBox2_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2_0
        '
        Me.TextBox2_0.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox2_0.Location = New System.Drawing.Point(72, 18)
        Me.TextBox2_0.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox2_0.Name = "TextBox2_0"
        Me.TextBox2_0.ReadOnly = True
        Me.TextBox2_0.Size = New System.Drawing.Size(51, 21)
        Me.TextBox2_0.TabIndex = 194
        Me.TextBox2_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HScrollBar2_7
        '
        Me.HScrollBar2_7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar2_7.LargeChange = 1
        Me.HScrollBar2_7.Location = New System.Drawing.Point(11, 215)
        Me.HScrollBar2_7.Name = "HScrollBar2_7"
        Me.HScrollBar2_7.Size = New System.Drawing.Size(55, 21)
        Me.HScrollBar2_7.TabIndex = 193
        '
        'HScrollBar2_6
        '
        Me.HScrollBar2_6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar2_6.LargeChange = 1
        Me.HScrollBar2_6.Location = New System.Drawing.Point(11, 187)
        Me.HScrollBar2_6.Name = "HScrollBar2_6"
        Me.HScrollBar2_6.Size = New System.Drawing.Size(55, 21)
        Me.HScrollBar2_6.TabIndex = 192
        '
        'HScrollBar2_5
        '
        Me.HScrollBar2_5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar2_5.LargeChange = 1
        Me.HScrollBar2_5.Location = New System.Drawing.Point(12, 159)
        Me.HScrollBar2_5.Name = "HScrollBar2_5"
        Me.HScrollBar2_5.Size = New System.Drawing.Size(55, 21)
        Me.HScrollBar2_5.TabIndex = 191
        '
        'HScrollBar2_4
        '
        Me.HScrollBar2_4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar2_4.LargeChange = 1
        Me.HScrollBar2_4.Location = New System.Drawing.Point(12, 131)
        Me.HScrollBar2_4.Name = "HScrollBar2_4"
        Me.HScrollBar2_4.Size = New System.Drawing.Size(55, 21)
        Me.HScrollBar2_4.TabIndex = 180
        '
        'HScrollBar2_3
        '
        Me.HScrollBar2_3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar2_3.LargeChange = 1
        Me.HScrollBar2_3.Location = New System.Drawing.Point(12, 103)
        Me.HScrollBar2_3.Name = "HScrollBar2_3"
        Me.HScrollBar2_3.Size = New System.Drawing.Size(55, 21)
        Me.HScrollBar2_3.TabIndex = 190
        '
        'HScrollBar2_2
        '
        Me.HScrollBar2_2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar2_2.LargeChange = 1
        Me.HScrollBar2_2.Location = New System.Drawing.Point(12, 75)
        Me.HScrollBar2_2.Name = "HScrollBar2_2"
        Me.HScrollBar2_2.Size = New System.Drawing.Size(55, 21)
        Me.HScrollBar2_2.TabIndex = 189
        '
        'HScrollBar2_1
        '
        Me.HScrollBar2_1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar2_1.LargeChange = 1
        Me.HScrollBar2_1.Location = New System.Drawing.Point(11, 45)
        Me.HScrollBar2_1.Name = "HScrollBar2_1"
        Me.HScrollBar2_1.Size = New System.Drawing.Size(55, 21)
        Me.HScrollBar2_1.TabIndex = 188
        '
        'HScrollBar2_0
        '
        Me.HScrollBar2_0.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar2_0.LargeChange = 1
        Me.HScrollBar2_0.Location = New System.Drawing.Point(12, 18)
        Me.HScrollBar2_0.Name = "HScrollBar2_0"
        Me.HScrollBar2_0.Size = New System.Drawing.Size(55, 21)
        Me.HScrollBar2_0.TabIndex = 187
        '
        'Label2_7
        '
        Me.Label2_7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2_7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2_7.Location = New System.Drawing.Point(5, 377)
        Me.Label2_7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2_7.Name = "Label2_7"
        Me.Label2_7.Size = New System.Drawing.Size(13, 13)
        Me.Label2_7.TabIndex = 207
        Me.Label2_7.Text = "8"
        '
        'Label2_6
        '
        Me.Label2_6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2_6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2_6.Location = New System.Drawing.Point(5, 349)
        Me.Label2_6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2_6.Name = "Label2_6"
        Me.Label2_6.Size = New System.Drawing.Size(13, 13)
        Me.Label2_6.TabIndex = 206
        Me.Label2_6.Text = "7"
        '
        'Label2_5
        '
        Me.Label2_5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2_5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2_5.Location = New System.Drawing.Point(5, 321)
        Me.Label2_5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2_5.Name = "Label2_5"
        Me.Label2_5.Size = New System.Drawing.Size(13, 13)
        Me.Label2_5.TabIndex = 205
        Me.Label2_5.Text = "6"
        '
        'Label2_4
        '
        Me.Label2_4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2_4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2_4.Location = New System.Drawing.Point(5, 293)
        Me.Label2_4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2_4.Name = "Label2_4"
        Me.Label2_4.Size = New System.Drawing.Size(13, 13)
        Me.Label2_4.TabIndex = 204
        Me.Label2_4.Text = "5"
        '
        'Label2_3
        '
        Me.Label2_3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2_3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2_3.Location = New System.Drawing.Point(5, 265)
        Me.Label2_3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2_3.Name = "Label2_3"
        Me.Label2_3.Size = New System.Drawing.Size(13, 13)
        Me.Label2_3.TabIndex = 203
        Me.Label2_3.Text = "4"
        '
        'Label2_2
        '
        Me.Label2_2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2_2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2_2.Location = New System.Drawing.Point(5, 237)
        Me.Label2_2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2_2.Name = "Label2_2"
        Me.Label2_2.Size = New System.Drawing.Size(13, 13)
        Me.Label2_2.TabIndex = 202
        Me.Label2_2.Text = "3"
        '
        'Label2_1
        '
        Me.Label2_1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2_1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2_1.Location = New System.Drawing.Point(5, 207)
        Me.Label2_1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2_1.Name = "Label2_1"
        Me.Label2_1.Size = New System.Drawing.Size(13, 13)
        Me.Label2_1.TabIndex = 201
        Me.Label2_1.Text = "2"
        '
        'Label2_0
        '
        Me.Label2_0.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2_0.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2_0.Location = New System.Drawing.Point(5, 181)
        Me.Label2_0.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2_0.Name = "Label2_0"
        Me.Label2_0.Size = New System.Drawing.Size(13, 13)
        Me.Label2_0.TabIndex = 200
        Me.Label2_0.Text = "1"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.TextBox3_7)
        Me.GroupBox3.Controls.Add(Me.TextBox3_6)
        Me.GroupBox3.Controls.Add(Me.TextBox3_5)
        Me.GroupBox3.Controls.Add(Me.TextBox3_4)
        Me.GroupBox3.Controls.Add(Me.TextBox3_3)
        Me.GroupBox3.Controls.Add(Me.TextBox3_2)
        Me.GroupBox3.Controls.Add(Me.TextBox3_1)
        Me.GroupBox3.Controls.Add(Me.TextBox3_0)
        Me.GroupBox3.Controls.Add(Me.HScrollBar3_7)
        Me.GroupBox3.Controls.Add(Me.HScrollBar3_6)
        Me.GroupBox3.Controls.Add(Me.HScrollBar3_5)
        Me.GroupBox3.Controls.Add(Me.HScrollBar3_4)
        Me.GroupBox3.Controls.Add(Me.HScrollBar3_3)
        Me.GroupBox3.Controls.Add(Me.HScrollBar3_2)
        Me.GroupBox3.Controls.Add(Me.HScrollBar3_1)
        Me.GroupBox3.Controls.Add(Me.HScrollBar3_0)
        Me.GroupBox3.Location = New System.Drawing.Point(164, 155)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.GroupBox3.Size = New System.Drawing.Size(134, 248)
        Me.GroupBox3.TabIndex = 208
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "EV - 2° Polvere"
        '
        'TextBox3_7
        '
        Me.TextBox3_7.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox3_7.Location = New System.Drawing.Point(72, 214)
        Me.TextBox3_7.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox3_7.Name = "TextBox3_7"
        Me.TextBox3_7.ReadOnly = True
        Me.TextBox3_7.Size = New System.Drawing.Size(51, 21)
        Me.TextBox3_7.TabIndex = 201
        Me.TextBox3_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3_6
        '
        Me.TextBox3_6.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox3_6.Location = New System.Drawing.Point(72, 186)
        Me.TextBox3_6.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox3_6.Name = "TextBox3_6"
        Me.TextBox3_6.ReadOnly = True
        Me.TextBox3_6.Size = New System.Drawing.Size(51, 21)
        Me.TextBox3_6.TabIndex = 200
        Me.TextBox3_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3_5
        '
        Me.TextBox3_5.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox3_5.Location = New System.Drawing.Point(72, 158)
        Me.TextBox3_5.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox3_5.Name = "TextBox3_5"
        Me.TextBox3_5.ReadOnly = True
        Me.TextBox3_5.Size = New System.Drawing.Size(51, 21)
        Me.TextBox3_5.TabIndex = 199
        Me.TextBox3_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3_4
        '
        Me.TextBox3_4.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox3_4.Location = New System.Drawing.Point(72, 130)
        Me.TextBox3_4.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox3_4.Name = "TextBox3_4"
        Me.TextBox3_4.ReadOnly = True
        Me.TextBox3_4.Size = New System.Drawing.Size(51, 21)
        Me.TextBox3_4.TabIndex = 198
        Me.TextBox3_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3_3
        '
        Me.TextBox3_3.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox3_3.Location = New System.Drawing.Point(72, 102)
        Me.TextBox3_3.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox3_3.Name = "TextBox3_3"
        Me.TextBox3_3.ReadOnly = True
        Me.TextBox3_3.Size = New System.Drawing.Size(51, 21)
        Me.TextBox3_3.TabIndex = 197
        Me.TextBox3_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3_2
        '
        Me.TextBox3_2.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox3_2.Location = New System.Drawing.Point(72, 74)
        Me.TextBox3_2.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox3_2.Name = "TextBox3_2"
        Me.TextBox3_2.ReadOnly = True
        Me.TextBox3_2.Size = New System.Drawing.Size(51, 21)
        Me.TextBox3_2.TabIndex = 196
        Me.TextBox3_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3_1
        '
        Me.TextBox3_1.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox3_1.Location = New System.Drawing.Point(72, 46)
        Me.TextBox3_1.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox3_1.Name = "TextBox3_1"
        Me.TextBox3_1.ReadOnly = True
        Me.TextBox3_1.Size = New System.Drawing.Size(51, 21)
        Me.TextBox3_1.TabIndex = 195
        Me.TextBox3_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3_0
        '
        Me.TextBox3_0.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox3_0.Location = New System.Drawing.Point(72, 18)
        Me.TextBox3_0.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox3_0.Name = "TextBox3_0"
        Me.TextBox3_0.ReadOnly = True
        Me.TextBox3_0.Size = New System.Drawing.Size(51, 21)
        Me.TextBox3_0.TabIndex = 194
        Me.TextBox3_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HScrollBar3_7
        '
        Me.HScrollBar3_7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar3_7.LargeChange = 1
        Me.HScrollBar3_7.Location = New System.Drawing.Point(11, 215)
        Me.HScrollBar3_7.Name = "HScrollBar3_7"
        Me.HScrollBar3_7.Size = New System.Drawing.Size(55, 21)
        Me.HScrollBar3_7.TabIndex = 193
        '
        'HScrollBar3_6
        '
        Me.HScrollBar3_6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar3_6.LargeChange = 1
        Me.HScrollBar3_6.Location = New System.Drawing.Point(11, 187)
        Me.HScrollBar3_6.Name = "HScrollBar3_6"
        Me.HScrollBar3_6.Size = New System.Drawing.Size(55, 21)
        Me.HScrollBar3_6.TabIndex = 192
        '
        'HScrollBar3_5
        '
        Me.HScrollBar3_5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar3_5.LargeChange = 1
        Me.HScrollBar3_5.Location = New System.Drawing.Point(12, 159)
        Me.HScrollBar3_5.Name = "HScrollBar3_5"
        Me.HScrollBar3_5.Size = New System.Drawing.Size(55, 21)
        Me.HScrollBar3_5.TabIndex = 191
        '
        'HScrollBar3_4
        '
        Me.HScrollBar3_4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar3_4.LargeChange = 1
        Me.HScrollBar3_4.Location = New System.Drawing.Point(12, 131)
        Me.HScrollBar3_4.Name = "HScrollBar3_4"
        Me.HScrollBar3_4.Size = New System.Drawing.Size(55, 21)
        Me.HScrollBar3_4.TabIndex = 180
        '
        'HScrollBar3_3
        '
        Me.HScrollBar3_3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar3_3.LargeChange = 1
        Me.HScrollBar3_3.Location = New System.Drawing.Point(12, 103)
        Me.HScrollBar3_3.Name = "HScrollBar3_3"
        Me.HScrollBar3_3.Size = New System.Drawing.Size(55, 21)
        Me.HScrollBar3_3.TabIndex = 190
        '
        'HScrollBar3_2
        '
        Me.HScrollBar3_2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar3_2.LargeChange = 1
        Me.HScrollBar3_2.Location = New System.Drawing.Point(12, 75)
        Me.HScrollBar3_2.Name = "HScrollBar3_2"
        Me.HScrollBar3_2.Size = New System.Drawing.Size(55, 21)
        Me.HScrollBar3_2.TabIndex = 189
        '
        'HScrollBar3_1
        '
        Me.HScrollBar3_1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar3_1.LargeChange = 1
        Me.HScrollBar3_1.Location = New System.Drawing.Point(11, 45)
        Me.HScrollBar3_1.Name = "HScrollBar3_1"
        Me.HScrollBar3_1.Size = New System.Drawing.Size(55, 21)
        Me.HScrollBar3_1.TabIndex = 188
        '
        'HScrollBar3_0
        '
        Me.HScrollBar3_0.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar3_0.LargeChange = 1
        Me.HScrollBar3_0.Location = New System.Drawing.Point(12, 18)
        Me.HScrollBar3_0.Name = "HScrollBar3_0"
        Me.HScrollBar3_0.Size = New System.Drawing.Size(55, 21)
        Me.HScrollBar3_0.TabIndex = 187
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.TextBox4_7)
        Me.GroupBox4.Controls.Add(Me.TextBox4_6)
        Me.GroupBox4.Controls.Add(Me.TextBox4_5)
        Me.GroupBox4.Controls.Add(Me.TextBox4_4)
        Me.GroupBox4.Controls.Add(Me.TextBox4_3)
        Me.GroupBox4.Controls.Add(Me.TextBox4_2)
        Me.GroupBox4.Controls.Add(Me.TextBox4_1)
        Me.GroupBox4.Controls.Add(Me.TextBox4_0)
        Me.GroupBox4.Controls.Add(Me.HScrollBar4_7)
        Me.GroupBox4.Controls.Add(Me.HScrollBar4_6)
        Me.GroupBox4.Controls.Add(Me.HScrollBar4_5)
        Me.GroupBox4.Controls.Add(Me.HScrollBar4_4)
        Me.GroupBox4.Controls.Add(Me.HScrollBar4_3)
        Me.GroupBox4.Controls.Add(Me.HScrollBar4_2)
        Me.GroupBox4.Controls.Add(Me.HScrollBar4_1)
        Me.GroupBox4.Controls.Add(Me.HScrollBar4_0)
        Me.GroupBox4.Location = New System.Drawing.Point(306, 155)
        Me.GroupBox4.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Padding = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.GroupBox4.Size = New System.Drawing.Size(134, 248)
        Me.GroupBox4.TabIndex = 209
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "EV - 3° Polvere"
        '
        'TextBox4_7
        '
        Me.TextBox4_7.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox4_7.Location = New System.Drawing.Point(72, 214)
        Me.TextBox4_7.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox4_7.Name = "TextBox4_7"
        Me.TextBox4_7.ReadOnly = True
        Me.TextBox4_7.Size = New System.Drawing.Size(51, 21)
        Me.TextBox4_7.TabIndex = 201
        Me.TextBox4_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox4_6
        '
        Me.TextBox4_6.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox4_6.Location = New System.Drawing.Point(72, 186)
        Me.TextBox4_6.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox4_6.Name = "TextBox4_6"
        Me.TextBox4_6.ReadOnly = True
        Me.TextBox4_6.Size = New System.Drawing.Size(51, 21)
        Me.TextBox4_6.TabIndex = 200
        Me.TextBox4_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox4_5
        '
        Me.TextBox4_5.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox4_5.Location = New System.Drawing.Point(72, 158)
        Me.TextBox4_5.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox4_5.Name = "TextBox4_5"
        Me.TextBox4_5.ReadOnly = True
        Me.TextBox4_5.Size = New System.Drawing.Size(51, 21)
        Me.TextBox4_5.TabIndex = 199
        Me.TextBox4_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox4_4
        '
        Me.TextBox4_4.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox4_4.Location = New System.Drawing.Point(72, 130)
        Me.TextBox4_4.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox4_4.Name = "TextBox4_4"
        Me.TextBox4_4.ReadOnly = True
        Me.TextBox4_4.Size = New System.Drawing.Size(51, 21)
        Me.TextBox4_4.TabIndex = 198
        Me.TextBox4_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox4_3
        '
        Me.TextBox4_3.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox4_3.Location = New System.Drawing.Point(72, 102)
        Me.TextBox4_3.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox4_3.Name = "TextBox4_3"
        Me.TextBox4_3.ReadOnly = True
        Me.TextBox4_3.Size = New System.Drawing.Size(51, 21)
        Me.TextBox4_3.TabIndex = 197
        Me.TextBox4_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox4_2
        '
        Me.TextBox4_2.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox4_2.Location = New System.Drawing.Point(72, 74)
        Me.TextBox4_2.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox4_2.Name = "TextBox4_2"
        Me.TextBox4_2.ReadOnly = True
        Me.TextBox4_2.Size = New System.Drawing.Size(51, 21)
        Me.TextBox4_2.TabIndex = 196
        Me.TextBox4_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox4_1
        '
        Me.TextBox4_1.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox4_1.Location = New System.Drawing.Point(72, 46)
        Me.TextBox4_1.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox4_1.Name = "TextBox4_1"
        Me.TextBox4_1.ReadOnly = True
        Me.TextBox4_1.Size = New System.Drawing.Size(51, 21)
        Me.TextBox4_1.TabIndex = 195
        Me.TextBox4_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox4_0
        '
        Me.TextBox4_0.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox4_0.Location = New System.Drawing.Point(72, 18)
        Me.TextBox4_0.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox4_0.Name = "TextBox4_0"
        Me.TextBox4_0.ReadOnly = True
        Me.TextBox4_0.Size = New System.Drawing.Size(51, 21)
        Me.TextBox4_0.TabIndex = 194
        Me.TextBox4_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HScrollBar4_7
        '
        Me.HScrollBar4_7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar4_7.LargeChange = 1
        Me.HScrollBar4_7.Location = New System.Drawing.Point(11, 215)
        Me.HScrollBar4_7.Name = "HScrollBar4_7"
        Me.HScrollBar4_7.Size = New System.Drawing.Size(55, 21)
        Me.HScrollBar4_7.TabIndex = 193
        '
        'HScrollBar4_6
        '
        Me.HScrollBar4_6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar4_6.LargeChange = 1
        Me.HScrollBar4_6.Location = New System.Drawing.Point(11, 187)
        Me.HScrollBar4_6.Name = "HScrollBar4_6"
        Me.HScrollBar4_6.Size = New System.Drawing.Size(55, 21)
        Me.HScrollBar4_6.TabIndex = 192
        '
        'HScrollBar4_5
        '
        Me.HScrollBar4_5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar4_5.LargeChange = 1
        Me.HScrollBar4_5.Location = New System.Drawing.Point(12, 159)
        Me.HScrollBar4_5.Name = "HScrollBar4_5"
        Me.HScrollBar4_5.Size = New System.Drawing.Size(55, 21)
        Me.HScrollBar4_5.TabIndex = 191
        '
        'HScrollBar4_4
        '
        Me.HScrollBar4_4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar4_4.LargeChange = 1
        Me.HScrollBar4_4.Location = New System.Drawing.Point(12, 131)
        Me.HScrollBar4_4.Name = "HScrollBar4_4"
        Me.HScrollBar4_4.Size = New System.Drawing.Size(55, 21)
        Me.HScrollBar4_4.TabIndex = 180
        '
        'HScrollBar4_3
        '
        Me.HScrollBar4_3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar4_3.LargeChange = 1
        Me.HScrollBar4_3.Location = New System.Drawing.Point(12, 103)
        Me.HScrollBar4_3.Name = "HScrollBar4_3"
        Me.HScrollBar4_3.Size = New System.Drawing.Size(55, 21)
        Me.HScrollBar4_3.TabIndex = 190
        '
        'HScrollBar4_2
        '
        Me.HScrollBar4_2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar4_2.LargeChange = 1
        Me.HScrollBar4_2.Location = New System.Drawing.Point(12, 75)
        Me.HScrollBar4_2.Name = "HScrollBar4_2"
        Me.HScrollBar4_2.Size = New System.Drawing.Size(55, 21)
        Me.HScrollBar4_2.TabIndex = 189
        '
        'HScrollBar4_1
        '
        Me.HScrollBar4_1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar4_1.LargeChange = 1
        Me.HScrollBar4_1.Location = New System.Drawing.Point(11, 45)
        Me.HScrollBar4_1.Name = "HScrollBar4_1"
        Me.HScrollBar4_1.Size = New System.Drawing.Size(55, 21)
        Me.HScrollBar4_1.TabIndex = 188
        '
        'HScrollBar4_0
        '
        Me.HScrollBar4_0.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar4_0.LargeChange = 1
        Me.HScrollBar4_0.Location = New System.Drawing.Point(12, 18)
        Me.HScrollBar4_0.Name = "HScrollBar4_0"
        Me.HScrollBar4_0.Size = New System.Drawing.Size(55, 21)
        Me.HScrollBar4_0.TabIndex = 187
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.TextBox5_7)
        Me.GroupBox5.Controls.Add(Me.TextBox5_6)
        Me.GroupBox5.Controls.Add(Me.TextBox5_5)
        Me.GroupBox5.Controls.Add(Me.TextBox5_4)
        Me.GroupBox5.Controls.Add(Me.TextBox5_3)
        Me.GroupBox5.Controls.Add(Me.TextBox5_2)
        Me.GroupBox5.Controls.Add(Me.TextBox5_1)
        Me.GroupBox5.Controls.Add(Me.TextBox5_0)
        Me.GroupBox5.Controls.Add(Me.HScrollBar5_7)
        Me.GroupBox5.Controls.Add(Me.HScrollBar5_6)
        Me.GroupBox5.Controls.Add(Me.HScrollBar5_5)
        Me.GroupBox5.Controls.Add(Me.HScrollBar5_4)
        Me.GroupBox5.Controls.Add(Me.HScrollBar5_3)
        Me.GroupBox5.Controls.Add(Me.HScrollBar5_2)
        Me.GroupBox5.Controls.Add(Me.HScrollBar5_1)
        Me.GroupBox5.Controls.Add(Me.HScrollBar5_0)
        Me.GroupBox5.Location = New System.Drawing.Point(448, 155)
        Me.GroupBox5.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Padding = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.GroupBox5.Size = New System.Drawing.Size(134, 248)
        Me.GroupBox5.TabIndex = 210
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "EV-Mixer"
        '
        'TextBox5_7
        '
        Me.TextBox5_7.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox5_7.Location = New System.Drawing.Point(72, 214)
        Me.TextBox5_7.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox5_7.Name = "TextBox5_7"
        Me.TextBox5_7.ReadOnly = True
        Me.TextBox5_7.Size = New System.Drawing.Size(51, 21)
        Me.TextBox5_7.TabIndex = 201
        Me.TextBox5_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox5_6
        '
        Me.TextBox5_6.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox5_6.Location = New System.Drawing.Point(72, 186)
        Me.TextBox5_6.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox5_6.Name = "TextBox5_6"
        Me.TextBox5_6.ReadOnly = True
        Me.TextBox5_6.Size = New System.Drawing.Size(51, 21)
        Me.TextBox5_6.TabIndex = 200
        Me.TextBox5_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox5_5
        '
        Me.TextBox5_5.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox5_5.Location = New System.Drawing.Point(72, 158)
        Me.TextBox5_5.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox5_5.Name = "TextBox5_5"
        Me.TextBox5_5.ReadOnly = True
        Me.TextBox5_5.Size = New System.Drawing.Size(51, 21)
        Me.TextBox5_5.TabIndex = 199
        Me.TextBox5_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox5_4
        '
        Me.TextBox5_4.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox5_4.Location = New System.Drawing.Point(72, 130)
        Me.TextBox5_4.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox5_4.Name = "TextBox5_4"
        Me.TextBox5_4.ReadOnly = True
        Me.TextBox5_4.Size = New System.Drawing.Size(51, 21)
        Me.TextBox5_4.TabIndex = 198
        Me.TextBox5_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox5_3
        '
        Me.TextBox5_3.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox5_3.Location = New System.Drawing.Point(72, 102)
        Me.TextBox5_3.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox5_3.Name = "TextBox5_3"
        Me.TextBox5_3.ReadOnly = True
        Me.TextBox5_3.Size = New System.Drawing.Size(51, 21)
        Me.TextBox5_3.TabIndex = 197
        Me.TextBox5_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox5_2
        '
        Me.TextBox5_2.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox5_2.Location = New System.Drawing.Point(72, 74)
        Me.TextBox5_2.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox5_2.Name = "TextBox5_2"
        Me.TextBox5_2.ReadOnly = True
        Me.TextBox5_2.Size = New System.Drawing.Size(51, 21)
        Me.TextBox5_2.TabIndex = 196
        Me.TextBox5_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox5_1
        '
        Me.TextBox5_1.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox5_1.Location = New System.Drawing.Point(72, 46)
        Me.TextBox5_1.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox5_1.Name = "TextBox5_1"
        Me.TextBox5_1.ReadOnly = True
        Me.TextBox5_1.Size = New System.Drawing.Size(51, 21)
        Me.TextBox5_1.TabIndex = 195
        Me.TextBox5_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox5_0
        '
        Me.TextBox5_0.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox5_0.Location = New System.Drawing.Point(72, 18)
        Me.TextBox5_0.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox5_0.Name = "TextBox5_0"
        Me.TextBox5_0.ReadOnly = True
        Me.TextBox5_0.Size = New System.Drawing.Size(51, 21)
        Me.TextBox5_0.TabIndex = 194
        Me.TextBox5_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HScrollBar5_7
        '
        Me.HScrollBar5_7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar5_7.LargeChange = 1
        Me.HScrollBar5_7.Location = New System.Drawing.Point(11, 215)
        Me.HScrollBar5_7.Name = "HScrollBar5_7"
        Me.HScrollBar5_7.Size = New System.Drawing.Size(55, 21)
        Me.HScrollBar5_7.TabIndex = 193
        '
        'HScrollBar5_6
        '
        Me.HScrollBar5_6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar5_6.LargeChange = 1
        Me.HScrollBar5_6.Location = New System.Drawing.Point(11, 187)
        Me.HScrollBar5_6.Name = "HScrollBar5_6"
        Me.HScrollBar5_6.Size = New System.Drawing.Size(55, 21)
        Me.HScrollBar5_6.TabIndex = 192
        '
        'HScrollBar5_5
        '
        Me.HScrollBar5_5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar5_5.LargeChange = 1
        Me.HScrollBar5_5.Location = New System.Drawing.Point(12, 159)
        Me.HScrollBar5_5.Name = "HScrollBar5_5"
        Me.HScrollBar5_5.Size = New System.Drawing.Size(55, 21)
        Me.HScrollBar5_5.TabIndex = 191
        '
        'HScrollBar5_4
        '
        Me.HScrollBar5_4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar5_4.LargeChange = 1
        Me.HScrollBar5_4.Location = New System.Drawing.Point(12, 131)
        Me.HScrollBar5_4.Name = "HScrollBar5_4"
        Me.HScrollBar5_4.Size = New System.Drawing.Size(55, 21)
        Me.HScrollBar5_4.TabIndex = 180
        '
        'HScrollBar5_3
        '
        Me.HScrollBar5_3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar5_3.LargeChange = 1
        Me.HScrollBar5_3.Location = New System.Drawing.Point(12, 103)
        Me.HScrollBar5_3.Name = "HScrollBar5_3"
        Me.HScrollBar5_3.Size = New System.Drawing.Size(55, 21)
        Me.HScrollBar5_3.TabIndex = 190
        '
        'HScrollBar5_2
        '
        Me.HScrollBar5_2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar5_2.LargeChange = 1
        Me.HScrollBar5_2.Location = New System.Drawing.Point(12, 75)
        Me.HScrollBar5_2.Name = "HScrollBar5_2"
        Me.HScrollBar5_2.Size = New System.Drawing.Size(55, 21)
        Me.HScrollBar5_2.TabIndex = 189
        '
        'HScrollBar5_1
        '
        Me.HScrollBar5_1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar5_1.LargeChange = 1
        Me.HScrollBar5_1.Location = New System.Drawing.Point(11, 45)
        Me.HScrollBar5_1.Name = "HScrollBar5_1"
        Me.HScrollBar5_1.Size = New System.Drawing.Size(55, 21)
        Me.HScrollBar5_1.TabIndex = 188
        '
        'HScrollBar5_0
        '
        Me.HScrollBar5_0.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar5_0.LargeChange = 1
        Me.HScrollBar5_0.Location = New System.Drawing.Point(12, 18)
        Me.HScrollBar5_0.Name = "HScrollBar5_0"
        Me.HScrollBar5_0.Size = New System.Drawing.Size(55, 21)
        Me.HScrollBar5_0.TabIndex = 187
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Label1)
        Me.GroupBox8.Controls.Add(Me.Label2)
        Me.GroupBox8.Controls.Add(Me.Label9)
        Me.GroupBox8.Controls.Add(Me.Label10)
        Me.GroupBox8.Controls.Add(Me.AxiSwitchToggleX2_3)
        Me.GroupBox8.Controls.Add(Me.AxiSwitchToggleX2_2)
        Me.GroupBox8.Controls.Add(Me.Label3_7)
        Me.GroupBox8.Controls.Add(Me.AxiSwitchToggleX2_7)
        Me.GroupBox8.Controls.Add(Me.Label3_6)
        Me.GroupBox8.Controls.Add(Me.AxiSwitchToggleX2_6)
        Me.GroupBox8.Controls.Add(Me.Label3_5)
        Me.GroupBox8.Controls.Add(Me.AxiSwitchToggleX2_5)
        Me.GroupBox8.Controls.Add(Me.Label3_4)
        Me.GroupBox8.Controls.Add(Me.AxiSwitchToggleX2_4)
        Me.GroupBox8.Controls.Add(Me.Label3_3)
        Me.GroupBox8.Controls.Add(Me.Label3_2)
        Me.GroupBox8.Controls.Add(Me.Label3_1)
        Me.GroupBox8.Controls.Add(Me.Label3_0)
        Me.GroupBox8.Controls.Add(Me.AxiSwitchToggleX2_1)
        Me.GroupBox8.Controls.Add(Me.AxiSwitchToggleX2_0)
        Me.GroupBox8.Location = New System.Drawing.Point(9, 12)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(418, 137)
        Me.GroupBox8.TabIndex = 213
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Abilitazioni"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(164, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(26, 15)
        Me.Label1.TabIndex = 111
        Me.Label1.Text = "On"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(142, 11)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(28, 14)
        Me.Label2.TabIndex = 110
        Me.Label2.Text = "Off"
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(379, 11)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(26, 15)
        Me.Label9.TabIndex = 109
        Me.Label9.Text = "On"
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(357, 12)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(28, 14)
        Me.Label10.TabIndex = 108
        Me.Label10.Text = "Off"
        '
        'AxiSwitchToggleX2_3
        '
        Me.AxiSwitchToggleX2_3.CausesValidation = False
        Me.AxiSwitchToggleX2_3.Location = New System.Drawing.Point(146, 109)
        Me.AxiSwitchToggleX2_3.Name = "AxiSwitchToggleX2_3"
        Me.AxiSwitchToggleX2_3.OcxState = CType(resources.GetObject("AxiSwitchToggleX2_3.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxiSwitchToggleX2_3.Size = New System.Drawing.Size(36, 21)
        Me.AxiSwitchToggleX2_3.TabIndex = 58
        '
        'AxiSwitchToggleX2_2
        '
        Me.AxiSwitchToggleX2_2.CausesValidation = False
        Me.AxiSwitchToggleX2_2.Location = New System.Drawing.Point(146, 82)
        Me.AxiSwitchToggleX2_2.Name = "AxiSwitchToggleX2_2"
        Me.AxiSwitchToggleX2_2.OcxState = CType(resources.GetObject("AxiSwitchToggleX2_2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxiSwitchToggleX2_2.Size = New System.Drawing.Size(36, 21)
        Me.AxiSwitchToggleX2_2.TabIndex = 57
        '
        'Label3_7
        '
        Me.Label3_7.AutoEllipsis = True
        Me.Label3_7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3_7.Location = New System.Drawing.Point(223, 113)
        Me.Label3_7.Name = "Label3_7"
        Me.Label3_7.Size = New System.Drawing.Size(117, 15)
        Me.Label3_7.TabIndex = 52
        Me.Label3_7.Text = "Braccio in Erog"
        '
        'AxiSwitchToggleX2_7
        '
        Me.AxiSwitchToggleX2_7.CausesValidation = False
        Me.AxiSwitchToggleX2_7.Location = New System.Drawing.Point(361, 109)
        Me.AxiSwitchToggleX2_7.Name = "AxiSwitchToggleX2_7"
        Me.AxiSwitchToggleX2_7.OcxState = CType(resources.GetObject("AxiSwitchToggleX2_7.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxiSwitchToggleX2_7.Size = New System.Drawing.Size(36, 21)
        Me.AxiSwitchToggleX2_7.TabIndex = 51
        '
        'Label3_6
        '
        Me.Label3_6.AutoEllipsis = True
        Me.Label3_6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3_6.Location = New System.Drawing.Point(222, 86)
        Me.Label3_6.Name = "Label3_6"
        Me.Label3_6.Size = New System.Drawing.Size(132, 15)
        Me.Label3_6.TabIndex = 50
        Me.Label3_6.Text = "Gestione Braccio"
        '
        'AxiSwitchToggleX2_6
        '
        Me.AxiSwitchToggleX2_6.CausesValidation = False
        Me.AxiSwitchToggleX2_6.Location = New System.Drawing.Point(361, 82)
        Me.AxiSwitchToggleX2_6.Name = "AxiSwitchToggleX2_6"
        Me.AxiSwitchToggleX2_6.OcxState = CType(resources.GetObject("AxiSwitchToggleX2_6.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxiSwitchToggleX2_6.Size = New System.Drawing.Size(36, 21)
        Me.AxiSwitchToggleX2_6.TabIndex = 49
        '
        'Label3_5
        '
        Me.Label3_5.AutoEllipsis = True
        Me.Label3_5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3_5.Location = New System.Drawing.Point(223, 60)
        Me.Label3_5.Name = "Label3_5"
        Me.Label3_5.Size = New System.Drawing.Size(118, 15)
        Me.Label3_5.TabIndex = 48
        Me.Label3_5.Text = "Sempre Paletta"
        '
        'AxiSwitchToggleX2_5
        '
        Me.AxiSwitchToggleX2_5.CausesValidation = False
        Me.AxiSwitchToggleX2_5.Location = New System.Drawing.Point(361, 55)
        Me.AxiSwitchToggleX2_5.Name = "AxiSwitchToggleX2_5"
        Me.AxiSwitchToggleX2_5.OcxState = CType(resources.GetObject("AxiSwitchToggleX2_5.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxiSwitchToggleX2_5.Size = New System.Drawing.Size(36, 21)
        Me.AxiSwitchToggleX2_5.TabIndex = 47
        '
        'Label3_4
        '
        Me.Label3_4.AutoEllipsis = True
        Me.Label3_4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3_4.Location = New System.Drawing.Point(223, 31)
        Me.Label3_4.Name = "Label3_4"
        Me.Label3_4.Size = New System.Drawing.Size(132, 15)
        Me.Label3_4.TabIndex = 46
        Me.Label3_4.Text = "Gestione Paletta"
        '
        'AxiSwitchToggleX2_4
        '
        Me.AxiSwitchToggleX2_4.CausesValidation = False
        Me.AxiSwitchToggleX2_4.Location = New System.Drawing.Point(361, 28)
        Me.AxiSwitchToggleX2_4.Name = "AxiSwitchToggleX2_4"
        Me.AxiSwitchToggleX2_4.OcxState = CType(resources.GetObject("AxiSwitchToggleX2_4.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxiSwitchToggleX2_4.Size = New System.Drawing.Size(36, 21)
        Me.AxiSwitchToggleX2_4.TabIndex = 45
        '
        'Label3_3
        '
        Me.Label3_3.AutoEllipsis = True
        Me.Label3_3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3_3.Location = New System.Drawing.Point(10, 113)
        Me.Label3_3.Name = "Label3_3"
        Me.Label3_3.Size = New System.Drawing.Size(120, 15)
        Me.Label3_3.TabIndex = 44
        Me.Label3_3.Text = "Sempre Bicchiere"
        '
        'Label3_2
        '
        Me.Label3_2.AutoEllipsis = True
        Me.Label3_2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3_2.Location = New System.Drawing.Point(9, 86)
        Me.Label3_2.Name = "Label3_2"
        Me.Label3_2.Size = New System.Drawing.Size(120, 15)
        Me.Label3_2.TabIndex = 42
        Me.Label3_2.Text = "Gestione Bicchieri"
        '
        'Label3_1
        '
        Me.Label3_1.AutoEllipsis = True
        Me.Label3_1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3_1.Location = New System.Drawing.Point(8, 60)
        Me.Label3_1.Name = "Label3_1"
        Me.Label3_1.Size = New System.Drawing.Size(95, 15)
        Me.Label3_1.TabIndex = 40
        Me.Label3_1.Text = "Paletta Dopo"
        '
        'Label3_0
        '
        Me.Label3_0.AutoEllipsis = True
        Me.Label3_0.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3_0.Location = New System.Drawing.Point(7, 31)
        Me.Label3_0.Name = "Label3_0"
        Me.Label3_0.Size = New System.Drawing.Size(95, 15)
        Me.Label3_0.TabIndex = 39
        Me.Label3_0.Text = "Cooling Unit"
        '
        'AxiSwitchToggleX2_1
        '
        Me.AxiSwitchToggleX2_1.CausesValidation = False
        Me.AxiSwitchToggleX2_1.Location = New System.Drawing.Point(146, 55)
        Me.AxiSwitchToggleX2_1.Name = "AxiSwitchToggleX2_1"
        Me.AxiSwitchToggleX2_1.OcxState = CType(resources.GetObject("AxiSwitchToggleX2_1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxiSwitchToggleX2_1.Size = New System.Drawing.Size(36, 21)
        Me.AxiSwitchToggleX2_1.TabIndex = 4
        '
        'AxiSwitchToggleX2_0
        '
        Me.AxiSwitchToggleX2_0.CausesValidation = False
        Me.AxiSwitchToggleX2_0.Location = New System.Drawing.Point(146, 28)
        Me.AxiSwitchToggleX2_0.Name = "AxiSwitchToggleX2_0"
        Me.AxiSwitchToggleX2_0.OcxState = CType(resources.GetObject("AxiSwitchToggleX2_0.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxiSwitchToggleX2_0.Size = New System.Drawing.Size(36, 21)
        Me.AxiSwitchToggleX2_0.TabIndex = 3
        '
        'TextBox8_0
        '
        Me.TextBox8_0.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox8_0.Location = New System.Drawing.Point(662, 425)
        Me.TextBox8_0.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox8_0.Name = "TextBox8_0"
        Me.TextBox8_0.ReadOnly = True
        Me.TextBox8_0.Size = New System.Drawing.Size(51, 21)
        Me.TextBox8_0.TabIndex = 215
        Me.TextBox8_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HScrollBar8_0
        '
        Me.HScrollBar8_0.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar8_0.LargeChange = 1
        Me.HScrollBar8_0.Location = New System.Drawing.Point(601, 425)
        Me.HScrollBar8_0.Maximum = 80
        Me.HScrollBar8_0.Name = "HScrollBar8_0"
        Me.HScrollBar8_0.Size = New System.Drawing.Size(56, 21)
        Me.HScrollBar8_0.TabIndex = 214
        '
        'TextBox8_1
        '
        Me.TextBox8_1.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox8_1.Location = New System.Drawing.Point(236, 422)
        Me.TextBox8_1.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox8_1.Name = "TextBox8_1"
        Me.TextBox8_1.ReadOnly = True
        Me.TextBox8_1.Size = New System.Drawing.Size(51, 21)
        Me.TextBox8_1.TabIndex = 217
        Me.TextBox8_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HScrollBar8_1
        '
        Me.HScrollBar8_1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar8_1.LargeChange = 1
        Me.HScrollBar8_1.Location = New System.Drawing.Point(175, 422)
        Me.HScrollBar8_1.Maximum = 80
        Me.HScrollBar8_1.Name = "HScrollBar8_1"
        Me.HScrollBar8_1.Size = New System.Drawing.Size(56, 21)
        Me.HScrollBar8_1.TabIndex = 216
        '
        'Label1_15
        '
        Me.Label1_15.AutoEllipsis = True
        Me.Label1_15.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1_15.Location = New System.Drawing.Point(434, 428)
        Me.Label1_15.Name = "Label1_15"
        Me.Label1_15.Size = New System.Drawing.Size(148, 15)
        Me.Label1_15.TabIndex = 218
        Me.Label1_15.Text = "Tempo START Pompa "
        '
        'Label1_16
        '
        Me.Label1_16.AutoEllipsis = True
        Me.Label1_16.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1_16.Location = New System.Drawing.Point(30, 425)
        Me.Label1_16.Name = "Label1_16"
        Me.Label1_16.Size = New System.Drawing.Size(137, 15)
        Me.Label1_16.TabIndex = 219
        Me.Label1_16.Text = "Tempo OFF Pompa "
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Label17)
        Me.GroupBox6.Controls.Add(Me.Label16)
        Me.GroupBox6.Controls.Add(Me.Label15)
        Me.GroupBox6.Controls.Add(Me.Label14)
        Me.GroupBox6.Controls.Add(Me.Label5)
        Me.GroupBox6.Controls.Add(Me.Label6)
        Me.GroupBox6.Controls.Add(Me.Label7)
        Me.GroupBox6.Controls.Add(Me.Label8)
        Me.GroupBox6.Controls.Add(Me.Label11)
        Me.GroupBox6.Controls.Add(Me.Label12)
        Me.GroupBox6.Controls.Add(Me.Label13)
        Me.GroupBox6.Controls.Add(Me.Label4)
        Me.GroupBox6.Controls.Add(Me.TextBox6_11)
        Me.GroupBox6.Controls.Add(Me.HScrollBar6_11)
        Me.GroupBox6.Controls.Add(Me.TextBox6_10)
        Me.GroupBox6.Controls.Add(Me.HScrollBar6_10)
        Me.GroupBox6.Controls.Add(Me.TextBox6_9)
        Me.GroupBox6.Controls.Add(Me.HScrollBar6_9)
        Me.GroupBox6.Controls.Add(Me.TextBox6_8)
        Me.GroupBox6.Controls.Add(Me.HScrollBar6_8)
        Me.GroupBox6.Controls.Add(Me.TextBox6_7)
        Me.GroupBox6.Controls.Add(Me.TextBox6_6)
        Me.GroupBox6.Controls.Add(Me.TextBox6_5)
        Me.GroupBox6.Controls.Add(Me.TextBox6_4)
        Me.GroupBox6.Controls.Add(Me.TextBox6_3)
        Me.GroupBox6.Controls.Add(Me.TextBox6_2)
        Me.GroupBox6.Controls.Add(Me.TextBox6_1)
        Me.GroupBox6.Controls.Add(Me.TextBox6_0)
        Me.GroupBox6.Controls.Add(Me.HScrollBar6_7)
        Me.GroupBox6.Controls.Add(Me.HScrollBar6_6)
        Me.GroupBox6.Controls.Add(Me.HScrollBar6_5)
        Me.GroupBox6.Controls.Add(Me.HScrollBar6_4)
        Me.GroupBox6.Controls.Add(Me.HScrollBar6_3)
        Me.GroupBox6.Controls.Add(Me.HScrollBar6_2)
        Me.GroupBox6.Controls.Add(Me.HScrollBar6_1)
        Me.GroupBox6.Controls.Add(Me.HScrollBar6_0)
        Me.GroupBox6.Location = New System.Drawing.Point(794, 12)
        Me.GroupBox6.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Padding = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.GroupBox6.Size = New System.Drawing.Size(305, 160)
        Me.GroupBox6.TabIndex = 220
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Tubo X -Cialda"
        Me.GroupBox6.Visible = False
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label17.Location = New System.Drawing.Point(158, 136)
        Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(25, 13)
        Me.Label17.TabIndex = 221
        Me.Label17.Text = "12"
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label16.Location = New System.Drawing.Point(158, 114)
        Me.Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(25, 13)
        Me.Label16.TabIndex = 220
        Me.Label16.Text = "11"
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label15.Location = New System.Drawing.Point(158, 92)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(25, 13)
        Me.Label15.TabIndex = 219
        Me.Label15.Text = "10"
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label14.Location = New System.Drawing.Point(159, 69)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(13, 13)
        Me.Label14.TabIndex = 218
        Me.Label14.Text = "9"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label5.Location = New System.Drawing.Point(158, 47)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(13, 13)
        Me.Label5.TabIndex = 217
        Me.Label5.Text = "8"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label6.Location = New System.Drawing.Point(158, 24)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(13, 13)
        Me.Label6.TabIndex = 216
        Me.Label6.Text = "7"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label7.Location = New System.Drawing.Point(8, 136)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(13, 13)
        Me.Label7.TabIndex = 215
        Me.Label7.Text = "6"
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label8.Location = New System.Drawing.Point(8, 114)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(13, 13)
        Me.Label8.TabIndex = 214
        Me.Label8.Text = "5"
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label11.Location = New System.Drawing.Point(8, 92)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(13, 13)
        Me.Label11.TabIndex = 213
        Me.Label11.Text = "4"
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label12.Location = New System.Drawing.Point(8, 69)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(13, 13)
        Me.Label12.TabIndex = 212
        Me.Label12.Text = "3"
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label13.Location = New System.Drawing.Point(8, 47)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(13, 13)
        Me.Label13.TabIndex = 211
        Me.Label13.Text = "2"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label4.Location = New System.Drawing.Point(8, 24)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(13, 13)
        Me.Label4.TabIndex = 210
        Me.Label4.Text = "1"
        '
        'TextBox6_11
        '
        Me.TextBox6_11.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox6_11.Location = New System.Drawing.Point(249, 130)
        Me.TextBox6_11.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox6_11.Name = "TextBox6_11"
        Me.TextBox6_11.ReadOnly = True
        Me.TextBox6_11.Size = New System.Drawing.Size(51, 21)
        Me.TextBox6_11.TabIndex = 209
        Me.TextBox6_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HScrollBar6_11
        '
        Me.HScrollBar6_11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar6_11.LargeChange = 1
        Me.HScrollBar6_11.Location = New System.Drawing.Point(188, 130)
        Me.HScrollBar6_11.Name = "HScrollBar6_11"
        Me.HScrollBar6_11.Size = New System.Drawing.Size(55, 21)
        Me.HScrollBar6_11.TabIndex = 208
        '
        'TextBox6_10
        '
        Me.TextBox6_10.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox6_10.Location = New System.Drawing.Point(249, 108)
        Me.TextBox6_10.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox6_10.Name = "TextBox6_10"
        Me.TextBox6_10.ReadOnly = True
        Me.TextBox6_10.Size = New System.Drawing.Size(51, 21)
        Me.TextBox6_10.TabIndex = 207
        Me.TextBox6_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HScrollBar6_10
        '
        Me.HScrollBar6_10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar6_10.LargeChange = 1
        Me.HScrollBar6_10.Location = New System.Drawing.Point(188, 108)
        Me.HScrollBar6_10.Name = "HScrollBar6_10"
        Me.HScrollBar6_10.Size = New System.Drawing.Size(55, 21)
        Me.HScrollBar6_10.TabIndex = 206
        '
        'TextBox6_9
        '
        Me.TextBox6_9.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox6_9.Location = New System.Drawing.Point(249, 86)
        Me.TextBox6_9.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox6_9.Name = "TextBox6_9"
        Me.TextBox6_9.ReadOnly = True
        Me.TextBox6_9.Size = New System.Drawing.Size(51, 21)
        Me.TextBox6_9.TabIndex = 205
        Me.TextBox6_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HScrollBar6_9
        '
        Me.HScrollBar6_9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar6_9.LargeChange = 1
        Me.HScrollBar6_9.Location = New System.Drawing.Point(188, 86)
        Me.HScrollBar6_9.Name = "HScrollBar6_9"
        Me.HScrollBar6_9.Size = New System.Drawing.Size(55, 21)
        Me.HScrollBar6_9.TabIndex = 204
        '
        'TextBox6_8
        '
        Me.TextBox6_8.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox6_8.Location = New System.Drawing.Point(249, 63)
        Me.TextBox6_8.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox6_8.Name = "TextBox6_8"
        Me.TextBox6_8.ReadOnly = True
        Me.TextBox6_8.Size = New System.Drawing.Size(51, 21)
        Me.TextBox6_8.TabIndex = 203
        Me.TextBox6_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HScrollBar6_8
        '
        Me.HScrollBar6_8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar6_8.LargeChange = 1
        Me.HScrollBar6_8.Location = New System.Drawing.Point(188, 63)
        Me.HScrollBar6_8.Name = "HScrollBar6_8"
        Me.HScrollBar6_8.Size = New System.Drawing.Size(55, 21)
        Me.HScrollBar6_8.TabIndex = 202
        '
        'TextBox6_7
        '
        Me.TextBox6_7.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox6_7.Location = New System.Drawing.Point(249, 41)
        Me.TextBox6_7.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox6_7.Name = "TextBox6_7"
        Me.TextBox6_7.ReadOnly = True
        Me.TextBox6_7.Size = New System.Drawing.Size(51, 21)
        Me.TextBox6_7.TabIndex = 201
        Me.TextBox6_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox6_6
        '
        Me.TextBox6_6.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox6_6.Location = New System.Drawing.Point(249, 18)
        Me.TextBox6_6.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox6_6.Name = "TextBox6_6"
        Me.TextBox6_6.ReadOnly = True
        Me.TextBox6_6.Size = New System.Drawing.Size(51, 21)
        Me.TextBox6_6.TabIndex = 200
        Me.TextBox6_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox6_5
        '
        Me.TextBox6_5.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox6_5.Location = New System.Drawing.Point(99, 130)
        Me.TextBox6_5.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox6_5.Name = "TextBox6_5"
        Me.TextBox6_5.ReadOnly = True
        Me.TextBox6_5.Size = New System.Drawing.Size(51, 21)
        Me.TextBox6_5.TabIndex = 199
        Me.TextBox6_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox6_4
        '
        Me.TextBox6_4.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox6_4.Location = New System.Drawing.Point(99, 108)
        Me.TextBox6_4.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox6_4.Name = "TextBox6_4"
        Me.TextBox6_4.ReadOnly = True
        Me.TextBox6_4.Size = New System.Drawing.Size(51, 21)
        Me.TextBox6_4.TabIndex = 198
        Me.TextBox6_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox6_3
        '
        Me.TextBox6_3.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox6_3.Location = New System.Drawing.Point(99, 86)
        Me.TextBox6_3.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox6_3.Name = "TextBox6_3"
        Me.TextBox6_3.ReadOnly = True
        Me.TextBox6_3.Size = New System.Drawing.Size(51, 21)
        Me.TextBox6_3.TabIndex = 197
        Me.TextBox6_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox6_2
        '
        Me.TextBox6_2.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox6_2.Location = New System.Drawing.Point(99, 63)
        Me.TextBox6_2.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox6_2.Name = "TextBox6_2"
        Me.TextBox6_2.ReadOnly = True
        Me.TextBox6_2.Size = New System.Drawing.Size(51, 21)
        Me.TextBox6_2.TabIndex = 196
        Me.TextBox6_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox6_1
        '
        Me.TextBox6_1.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox6_1.Location = New System.Drawing.Point(99, 41)
        Me.TextBox6_1.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox6_1.Name = "TextBox6_1"
        Me.TextBox6_1.ReadOnly = True
        Me.TextBox6_1.Size = New System.Drawing.Size(51, 21)
        Me.TextBox6_1.TabIndex = 195
        Me.TextBox6_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox6_0
        '
        Me.TextBox6_0.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox6_0.Location = New System.Drawing.Point(99, 18)
        Me.TextBox6_0.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox6_0.Name = "TextBox6_0"
        Me.TextBox6_0.ReadOnly = True
        Me.TextBox6_0.Size = New System.Drawing.Size(51, 21)
        Me.TextBox6_0.TabIndex = 194
        Me.TextBox6_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HScrollBar6_7
        '
        Me.HScrollBar6_7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar6_7.LargeChange = 1
        Me.HScrollBar6_7.Location = New System.Drawing.Point(188, 41)
        Me.HScrollBar6_7.Name = "HScrollBar6_7"
        Me.HScrollBar6_7.Size = New System.Drawing.Size(55, 21)
        Me.HScrollBar6_7.TabIndex = 193
        '
        'HScrollBar6_6
        '
        Me.HScrollBar6_6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar6_6.LargeChange = 1
        Me.HScrollBar6_6.Location = New System.Drawing.Point(188, 18)
        Me.HScrollBar6_6.Name = "HScrollBar6_6"
        Me.HScrollBar6_6.Size = New System.Drawing.Size(55, 21)
        Me.HScrollBar6_6.TabIndex = 192
        '
        'HScrollBar6_5
        '
        Me.HScrollBar6_5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar6_5.LargeChange = 1
        Me.HScrollBar6_5.Location = New System.Drawing.Point(38, 130)
        Me.HScrollBar6_5.Name = "HScrollBar6_5"
        Me.HScrollBar6_5.Size = New System.Drawing.Size(55, 21)
        Me.HScrollBar6_5.TabIndex = 191
        '
        'HScrollBar6_4
        '
        Me.HScrollBar6_4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar6_4.LargeChange = 1
        Me.HScrollBar6_4.Location = New System.Drawing.Point(38, 108)
        Me.HScrollBar6_4.Name = "HScrollBar6_4"
        Me.HScrollBar6_4.Size = New System.Drawing.Size(55, 21)
        Me.HScrollBar6_4.TabIndex = 180
        '
        'HScrollBar6_3
        '
        Me.HScrollBar6_3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar6_3.LargeChange = 1
        Me.HScrollBar6_3.Location = New System.Drawing.Point(38, 86)
        Me.HScrollBar6_3.Name = "HScrollBar6_3"
        Me.HScrollBar6_3.Size = New System.Drawing.Size(55, 21)
        Me.HScrollBar6_3.TabIndex = 190
        '
        'HScrollBar6_2
        '
        Me.HScrollBar6_2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar6_2.LargeChange = 1
        Me.HScrollBar6_2.Location = New System.Drawing.Point(39, 63)
        Me.HScrollBar6_2.Name = "HScrollBar6_2"
        Me.HScrollBar6_2.Size = New System.Drawing.Size(55, 21)
        Me.HScrollBar6_2.TabIndex = 189
        '
        'HScrollBar6_1
        '
        Me.HScrollBar6_1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar6_1.LargeChange = 1
        Me.HScrollBar6_1.Location = New System.Drawing.Point(38, 41)
        Me.HScrollBar6_1.Name = "HScrollBar6_1"
        Me.HScrollBar6_1.Size = New System.Drawing.Size(55, 21)
        Me.HScrollBar6_1.TabIndex = 188
        '
        'HScrollBar6_0
        '
        Me.HScrollBar6_0.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar6_0.LargeChange = 1
        Me.HScrollBar6_0.Location = New System.Drawing.Point(39, 18)
        Me.HScrollBar6_0.Name = "HScrollBar6_0"
        Me.HScrollBar6_0.Size = New System.Drawing.Size(55, 21)
        Me.HScrollBar6_0.TabIndex = 187
        '
        'HScrollBar7
        '
        Me.HScrollBar7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar7.LargeChange = 1
        Me.HScrollBar7.Location = New System.Drawing.Point(823, 247)
        Me.HScrollBar7.Maximum = 12
        Me.HScrollBar7.Name = "HScrollBar7"
        Me.HScrollBar7.Size = New System.Drawing.Size(55, 21)
        Me.HScrollBar7.TabIndex = 223
        Me.HScrollBar7.Visible = False
        '
        'TextBox7
        '
        Me.TextBox7.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox7.Location = New System.Drawing.Point(823, 222)
        Me.TextBox7.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.ReadOnly = True
        Me.TextBox7.Size = New System.Drawing.Size(55, 21)
        Me.TextBox7.TabIndex = 222
        Me.TextBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox7.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoEllipsis = True
        Me.Label3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label3.Location = New System.Drawing.Point(794, 206)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(114, 13)
        Me.Label3.TabIndex = 221
        Me.Label3.Text = "Quantità Cialde"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label3.Visible = False
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.TextBox7_7)
        Me.GroupBox7.Controls.Add(Me.TextBox7_6)
        Me.GroupBox7.Controls.Add(Me.TextBox7_5)
        Me.GroupBox7.Controls.Add(Me.TextBox7_4)
        Me.GroupBox7.Controls.Add(Me.TextBox7_3)
        Me.GroupBox7.Controls.Add(Me.TextBox7_2)
        Me.GroupBox7.Controls.Add(Me.TextBox7_1)
        Me.GroupBox7.Controls.Add(Me.TextBox7_0)
        Me.GroupBox7.Controls.Add(Me.HScrollBar7_7)
        Me.GroupBox7.Controls.Add(Me.HScrollBar7_6)
        Me.GroupBox7.Controls.Add(Me.HScrollBar7_5)
        Me.GroupBox7.Controls.Add(Me.HScrollBar7_4)
        Me.GroupBox7.Controls.Add(Me.HScrollBar7_3)
        Me.GroupBox7.Controls.Add(Me.HScrollBar7_2)
        Me.GroupBox7.Controls.Add(Me.HScrollBar7_1)
        Me.GroupBox7.Controls.Add(Me.HScrollBar7_0)
        Me.GroupBox7.Location = New System.Drawing.Point(590, 155)
        Me.GroupBox7.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Padding = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.GroupBox7.Size = New System.Drawing.Size(134, 248)
        Me.GroupBox7.TabIndex = 224
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Tempo Pausa F. "
        '
        'TextBox7_7
        '
        Me.TextBox7_7.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox7_7.Location = New System.Drawing.Point(72, 214)
        Me.TextBox7_7.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox7_7.Name = "TextBox7_7"
        Me.TextBox7_7.ReadOnly = True
        Me.TextBox7_7.Size = New System.Drawing.Size(51, 21)
        Me.TextBox7_7.TabIndex = 201
        Me.TextBox7_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox7_6
        '
        Me.TextBox7_6.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox7_6.Location = New System.Drawing.Point(72, 186)
        Me.TextBox7_6.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox7_6.Name = "TextBox7_6"
        Me.TextBox7_6.ReadOnly = True
        Me.TextBox7_6.Size = New System.Drawing.Size(51, 21)
        Me.TextBox7_6.TabIndex = 200
        Me.TextBox7_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox7_5
        '
        Me.TextBox7_5.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox7_5.Location = New System.Drawing.Point(72, 158)
        Me.TextBox7_5.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox7_5.Name = "TextBox7_5"
        Me.TextBox7_5.ReadOnly = True
        Me.TextBox7_5.Size = New System.Drawing.Size(51, 21)
        Me.TextBox7_5.TabIndex = 199
        Me.TextBox7_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox7_4
        '
        Me.TextBox7_4.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox7_4.Location = New System.Drawing.Point(72, 130)
        Me.TextBox7_4.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox7_4.Name = "TextBox7_4"
        Me.TextBox7_4.ReadOnly = True
        Me.TextBox7_4.Size = New System.Drawing.Size(51, 21)
        Me.TextBox7_4.TabIndex = 198
        Me.TextBox7_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox7_3
        '
        Me.TextBox7_3.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox7_3.Location = New System.Drawing.Point(72, 102)
        Me.TextBox7_3.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox7_3.Name = "TextBox7_3"
        Me.TextBox7_3.ReadOnly = True
        Me.TextBox7_3.Size = New System.Drawing.Size(51, 21)
        Me.TextBox7_3.TabIndex = 197
        Me.TextBox7_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox7_2
        '
        Me.TextBox7_2.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox7_2.Location = New System.Drawing.Point(72, 74)
        Me.TextBox7_2.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox7_2.Name = "TextBox7_2"
        Me.TextBox7_2.ReadOnly = True
        Me.TextBox7_2.Size = New System.Drawing.Size(51, 21)
        Me.TextBox7_2.TabIndex = 196
        Me.TextBox7_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox7_1
        '
        Me.TextBox7_1.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox7_1.Location = New System.Drawing.Point(72, 46)
        Me.TextBox7_1.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox7_1.Name = "TextBox7_1"
        Me.TextBox7_1.ReadOnly = True
        Me.TextBox7_1.Size = New System.Drawing.Size(51, 21)
        Me.TextBox7_1.TabIndex = 195
        Me.TextBox7_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox7_0
        '
        Me.TextBox7_0.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox7_0.Location = New System.Drawing.Point(72, 18)
        Me.TextBox7_0.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox7_0.Name = "TextBox7_0"
        Me.TextBox7_0.ReadOnly = True
        Me.TextBox7_0.Size = New System.Drawing.Size(51, 21)
        Me.TextBox7_0.TabIndex = 194
        Me.TextBox7_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HScrollBar7_7
        '
        Me.HScrollBar7_7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar7_7.LargeChange = 1
        Me.HScrollBar7_7.Location = New System.Drawing.Point(11, 215)
        Me.HScrollBar7_7.Maximum = 255
        Me.HScrollBar7_7.Name = "HScrollBar7_7"
        Me.HScrollBar7_7.Size = New System.Drawing.Size(55, 21)
        Me.HScrollBar7_7.TabIndex = 193
        '
        'HScrollBar7_6
        '
        Me.HScrollBar7_6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar7_6.LargeChange = 1
        Me.HScrollBar7_6.Location = New System.Drawing.Point(11, 187)
        Me.HScrollBar7_6.Maximum = 255
        Me.HScrollBar7_6.Name = "HScrollBar7_6"
        Me.HScrollBar7_6.Size = New System.Drawing.Size(55, 21)
        Me.HScrollBar7_6.TabIndex = 192
        '
        'HScrollBar7_5
        '
        Me.HScrollBar7_5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar7_5.LargeChange = 1
        Me.HScrollBar7_5.Location = New System.Drawing.Point(12, 159)
        Me.HScrollBar7_5.Maximum = 255
        Me.HScrollBar7_5.Name = "HScrollBar7_5"
        Me.HScrollBar7_5.Size = New System.Drawing.Size(55, 21)
        Me.HScrollBar7_5.TabIndex = 191
        '
        'HScrollBar7_4
        '
        Me.HScrollBar7_4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar7_4.LargeChange = 1
        Me.HScrollBar7_4.Location = New System.Drawing.Point(12, 131)
        Me.HScrollBar7_4.Maximum = 255
        Me.HScrollBar7_4.Name = "HScrollBar7_4"
        Me.HScrollBar7_4.Size = New System.Drawing.Size(55, 21)
        Me.HScrollBar7_4.TabIndex = 180
        '
        'HScrollBar7_3
        '
        Me.HScrollBar7_3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar7_3.LargeChange = 1
        Me.HScrollBar7_3.Location = New System.Drawing.Point(12, 103)
        Me.HScrollBar7_3.Maximum = 255
        Me.HScrollBar7_3.Name = "HScrollBar7_3"
        Me.HScrollBar7_3.Size = New System.Drawing.Size(55, 21)
        Me.HScrollBar7_3.TabIndex = 190
        '
        'HScrollBar7_2
        '
        Me.HScrollBar7_2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar7_2.LargeChange = 1
        Me.HScrollBar7_2.Location = New System.Drawing.Point(12, 75)
        Me.HScrollBar7_2.Maximum = 255
        Me.HScrollBar7_2.Name = "HScrollBar7_2"
        Me.HScrollBar7_2.Size = New System.Drawing.Size(55, 21)
        Me.HScrollBar7_2.TabIndex = 189
        '
        'HScrollBar7_1
        '
        Me.HScrollBar7_1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar7_1.LargeChange = 1
        Me.HScrollBar7_1.Location = New System.Drawing.Point(11, 45)
        Me.HScrollBar7_1.Maximum = 255
        Me.HScrollBar7_1.Name = "HScrollBar7_1"
        Me.HScrollBar7_1.Size = New System.Drawing.Size(55, 21)
        Me.HScrollBar7_1.TabIndex = 188
        '
        'HScrollBar7_0
        '
        Me.HScrollBar7_0.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar7_0.LargeChange = 1
        Me.HScrollBar7_0.Location = New System.Drawing.Point(12, 18)
        Me.HScrollBar7_0.Maximum = 255
        Me.HScrollBar7_0.Name = "HScrollBar7_0"
        Me.HScrollBar7_0.Size = New System.Drawing.Size(55, 21)
        Me.HScrollBar7_0.TabIndex = 187
        '
        'FrmConfCaldo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(732, 458)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.HScrollBar7)
        Me.Controls.Add(Me.TextBox7)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.Label1_16)
        Me.Controls.Add(Me.Label1_15)
        Me.Controls.Add(Me.TextBox8_1)
        Me.Controls.Add(Me.HScrollBar8_1)
        Me.Controls.Add(Me.TextBox8_0)
        Me.Controls.Add(Me.HScrollBar8_0)
        Me.Controls.Add(Me.GroupBox8)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.Label2_7)
        Me.Controls.Add(Me.Label2_6)
        Me.Controls.Add(Me.Label2_5)
        Me.Controls.Add(Me.Label2_4)
        Me.Controls.Add(Me.Label2_3)
        Me.Controls.Add(Me.Label2_2)
        Me.Controls.Add(Me.Label2_1)
        Me.Controls.Add(Me.Label2_0)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Slabel0)
        Me.Controls.Add(Me.Slabel1)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "FrmConfCaldo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Configurazione  Macchina Caldo"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        CType(Me.AxiSwitchToggleX2_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxiSwitchToggleX2_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxiSwitchToggleX2_7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxiSwitchToggleX2_6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxiSwitchToggleX2_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxiSwitchToggleX2_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxiSwitchToggleX2_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxiSwitchToggleX2_0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
