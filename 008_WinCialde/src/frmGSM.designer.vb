Partial Class frmGSM
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form.
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmGSM))
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.ButtonOPEN = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ButtonSAVE = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ButtonWRITEALL = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.AxiSwitchSliderX0 = New AxisDigitalLibrary.AxiSwitchSliderX()
        Me.TextBox1_3 = New System.Windows.Forms.TextBox()
        Me.TextBox1_2 = New System.Windows.Forms.TextBox()
        Me.TextBox1_1 = New System.Windows.Forms.TextBox()
        Me.Label1_3 = New System.Windows.Forms.Label()
        Me.Label1_2 = New System.Windows.Forms.Label()
        Me.Label1_1 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton0 = New System.Windows.Forms.RadioButton()
        Me.Label4_2 = New System.Windows.Forms.Label()
        Me.Label4_1 = New System.Windows.Forms.Label()
        Me.TextBox4_2 = New System.Windows.Forms.TextBox()
        Me.TextBox4_1 = New System.Windows.Forms.TextBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.AxiSwitchSliderX2 = New AxisDigitalLibrary.AxiSwitchSliderX()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Label5_7 = New System.Windows.Forms.Label()
        Me.Label5_6 = New System.Windows.Forms.Label()
        Me.Label5_5 = New System.Windows.Forms.Label()
        Me.Label5_4 = New System.Windows.Forms.Label()
        Me.Label5_3 = New System.Windows.Forms.Label()
        Me.Label5_2 = New System.Windows.Forms.Label()
        Me.Label5_1 = New System.Windows.Forms.Label()
        Me.TextBox5_7 = New System.Windows.Forms.TextBox()
        Me.TextBox5_6 = New System.Windows.Forms.TextBox()
        Me.TextBox5_5 = New System.Windows.Forms.TextBox()
        Me.TextBox5_4 = New System.Windows.Forms.TextBox()
        Me.TextBox5_3 = New System.Windows.Forms.TextBox()
        Me.TextBox5_2 = New System.Windows.Forms.TextBox()
        Me.TextBox5_1 = New System.Windows.Forms.TextBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.AxiSwitchSliderX1 = New AxisDigitalLibrary.AxiSwitchSliderX()
        Me.HScrollBar1 = New System.Windows.Forms.HScrollBar()
        Me.Label3_3 = New System.Windows.Forms.Label()
        Me.Label3_2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBox3_2 = New System.Windows.Forms.TextBox()
        Me.TextBox3_1 = New System.Windows.Forms.TextBox()
        Me.Label3_1 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.HScrollBar0 = New System.Windows.Forms.HScrollBar()
        Me.Label2_3 = New System.Windows.Forms.Label()
        Me.Label2_2 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.TextBox2_2 = New System.Windows.Forms.TextBox()
        Me.TextBox2_1 = New System.Windows.Forms.TextBox()
        Me.Label2_1 = New System.Windows.Forms.Label()
        Me.Slabel0 = New System.Windows.Forms.Label()
        Me.Slabel1 = New System.Windows.Forms.Label()
        Me.ToolStrip1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.AxiSwitchSliderX0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.AxiSwitchSliderX2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.AxiSwitchSliderX1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.AutoSize = False
        Me.ToolStrip1.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStrip1.GripMargin = New System.Windows.Forms.Padding(3)
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSeparator4, Me.ButtonOPEN, Me.ToolStripSeparator1, Me.ButtonSAVE, Me.ToolStripSeparator2, Me.ButtonWRITEALL, Me.ToolStripSeparator3})
        Me.ToolStrip1.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.ToolStrip1.Location = New System.Drawing.Point(1, 1)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(655, 52)
        Me.ToolStrip1.TabIndex = 0
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 52)
        '
        'ButtonOPEN
        '
        Me.ButtonOPEN.AutoSize = False
        Me.ButtonOPEN.Image = CType(resources.GetObject("ButtonOPEN.Image"), System.Drawing.Image)
        Me.ButtonOPEN.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ButtonOPEN.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ButtonOPEN.Name = "ButtonOPEN"
        Me.ButtonOPEN.Size = New System.Drawing.Size(60, 50)
        Me.ButtonOPEN.Text = "Open"
        Me.ButtonOPEN.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 52)
        '
        'ButtonSAVE
        '
        Me.ButtonSAVE.AutoSize = False
        Me.ButtonSAVE.Image = CType(resources.GetObject("ButtonSAVE.Image"), System.Drawing.Image)
        Me.ButtonSAVE.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ButtonSAVE.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ButtonSAVE.Name = "ButtonSAVE"
        Me.ButtonSAVE.Size = New System.Drawing.Size(60, 50)
        Me.ButtonSAVE.Text = "Save"
        Me.ButtonSAVE.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 52)
        '
        'ButtonWRITEALL
        '
        Me.ButtonWRITEALL.AutoSize = False
        Me.ButtonWRITEALL.Image = CType(resources.GetObject("ButtonWRITEALL.Image"), System.Drawing.Image)
        Me.ButtonWRITEALL.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ButtonWRITEALL.Name = "ButtonWRITEALL"
        Me.ButtonWRITEALL.Size = New System.Drawing.Size(60, 50)
        Me.ButtonWRITEALL.Text = "Write All"
        Me.ButtonWRITEALL.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ButtonWRITEALL.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 52)
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ProgressBar1.BackColor = System.Drawing.SystemColors.ControlDark
        Me.ProgressBar1.ForeColor = System.Drawing.SystemColors.GrayText
        Me.ProgressBar1.Location = New System.Drawing.Point(1, 56)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(654, 17)
        Me.ProgressBar1.TabIndex = 1
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.AxiSwitchSliderX0)
        Me.GroupBox1.Controls.Add(Me.TextBox1_3)
        Me.GroupBox1.Controls.Add(Me.TextBox1_2)
        Me.GroupBox1.Controls.Add(Me.TextBox1_1)
        Me.GroupBox1.Controls.Add(Me.Label1_3)
        Me.GroupBox1.Controls.Add(Me.Label1_2)
        Me.GroupBox1.Controls.Add(Me.Label1_1)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 79)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(644, 100)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Audit"
        '
        'AxiSwitchSliderX0
        '
        Me.AxiSwitchSliderX0.Location = New System.Drawing.Point(529, 22)
        Me.AxiSwitchSliderX0.Name = "AxiSwitchSliderX0"
        Me.AxiSwitchSliderX0.OcxState = CType(resources.GetObject("AxiSwitchSliderX0.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxiSwitchSliderX0.Size = New System.Drawing.Size(109, 67)
        Me.AxiSwitchSliderX0.TabIndex = 205
        '
        'TextBox1_3
        '
        Me.TextBox1_3.Location = New System.Drawing.Point(163, 69)
        Me.TextBox1_3.MaxLength = 32
        Me.TextBox1_3.Name = "TextBox1_3"
        Me.TextBox1_3.Size = New System.Drawing.Size(304, 20)
        Me.TextBox1_3.TabIndex = 9
        '
        'TextBox1_2
        '
        Me.TextBox1_2.Location = New System.Drawing.Point(163, 44)
        Me.TextBox1_2.MaxLength = 48
        Me.TextBox1_2.Name = "TextBox1_2"
        Me.TextBox1_2.Size = New System.Drawing.Size(304, 20)
        Me.TextBox1_2.TabIndex = 8
        '
        'TextBox1_1
        '
        Me.TextBox1_1.Location = New System.Drawing.Point(163, 19)
        Me.TextBox1_1.MaxLength = 48
        Me.TextBox1_1.Name = "TextBox1_1"
        Me.TextBox1_1.Size = New System.Drawing.Size(304, 20)
        Me.TextBox1_1.TabIndex = 7
        '
        'Label1_3
        '
        Me.Label1_3.AutoSize = True
        Me.Label1_3.Location = New System.Drawing.Point(12, 72)
        Me.Label1_3.Name = "Label1_3"
        Me.Label1_3.Size = New System.Drawing.Size(45, 13)
        Me.Label1_3.TabIndex = 6
        Me.Label1_3.Text = "Oggetto"
        '
        'Label1_2
        '
        Me.Label1_2.AutoSize = True
        Me.Label1_2.Location = New System.Drawing.Point(12, 47)
        Me.Label1_2.Name = "Label1_2"
        Me.Label1_2.Size = New System.Drawing.Size(121, 13)
        Me.Label1_2.TabIndex = 5
        Me.Label1_2.Text = "Indirizzo EMAIL Mittente"
        '
        'Label1_1
        '
        Me.Label1_1.AutoSize = True
        Me.Label1_1.Location = New System.Drawing.Point(12, 22)
        Me.Label1_1.Name = "Label1_1"
        Me.Label1_1.Size = New System.Drawing.Size(139, 13)
        Me.Label1_1.TabIndex = 4
        Me.Label1_1.Text = "Indirizzo EMAIL Destinatario"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.RadioButton1)
        Me.GroupBox4.Controls.Add(Me.RadioButton0)
        Me.GroupBox4.Controls.Add(Me.Label4_2)
        Me.GroupBox4.Controls.Add(Me.Label4_1)
        Me.GroupBox4.Controls.Add(Me.TextBox4_2)
        Me.GroupBox4.Controls.Add(Me.TextBox4_1)
        Me.GroupBox4.Location = New System.Drawing.Point(6, 234)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(500, 81)
        Me.GroupBox4.TabIndex = 12
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Allarmi"
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(476, 50)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton1.TabIndex = 15
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'RadioButton0
        '
        Me.RadioButton0.AutoSize = True
        Me.RadioButton0.Location = New System.Drawing.Point(476, 23)
        Me.RadioButton0.Name = "RadioButton0"
        Me.RadioButton0.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton0.TabIndex = 14
        Me.RadioButton0.TabStop = True
        Me.RadioButton0.UseVisualStyleBackColor = True
        '
        'Label4_2
        '
        Me.Label4_2.AutoSize = True
        Me.Label4_2.Location = New System.Drawing.Point(11, 50)
        Me.Label4_2.Name = "Label4_2"
        Me.Label4_2.Size = New System.Drawing.Size(139, 13)
        Me.Label4_2.TabIndex = 13
        Me.Label4_2.Text = "Indirizzo EMAIL Destinatario"
        '
        'Label4_1
        '
        Me.Label4_1.AutoSize = True
        Me.Label4_1.Location = New System.Drawing.Point(11, 23)
        Me.Label4_1.Name = "Label4_1"
        Me.Label4_1.Size = New System.Drawing.Size(103, 13)
        Me.Label4_1.TabIndex = 12
        Me.Label4_1.Text = "N. Destinatario SMS"
        '
        'TextBox4_2
        '
        Me.TextBox4_2.Location = New System.Drawing.Point(166, 47)
        Me.TextBox4_2.MaxLength = 48
        Me.TextBox4_2.Name = "TextBox4_2"
        Me.TextBox4_2.Size = New System.Drawing.Size(301, 20)
        Me.TextBox4_2.TabIndex = 11
        '
        'TextBox4_1
        '
        Me.TextBox4_1.Location = New System.Drawing.Point(166, 20)
        Me.TextBox4_1.MaxLength = 16
        Me.TextBox4_1.Name = "TextBox4_1"
        Me.TextBox4_1.Size = New System.Drawing.Size(301, 20)
        Me.TextBox4_1.TabIndex = 10
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.AxiSwitchSliderX2)
        Me.GroupBox5.Controls.Add(Me.Label9)
        Me.GroupBox5.Location = New System.Drawing.Point(512, 234)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(138, 179)
        Me.GroupBox5.TabIndex = 13
        Me.GroupBox5.TabStop = False
        '
        'AxiSwitchSliderX2
        '
        Me.AxiSwitchSliderX2.Location = New System.Drawing.Point(23, 66)
        Me.AxiSwitchSliderX2.Name = "AxiSwitchSliderX2"
        Me.AxiSwitchSliderX2.OcxState = CType(resources.GetObject("AxiSwitchSliderX2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxiSwitchSliderX2.Size = New System.Drawing.Size(99, 78)
        Me.AxiSwitchSliderX2.TabIndex = 17
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.SystemColors.MenuBar
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label9.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label9.Location = New System.Drawing.Point(12, 16)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(110, 20)
        Me.Label9.TabIndex = 16
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Label5_7)
        Me.GroupBox6.Controls.Add(Me.Label5_6)
        Me.GroupBox6.Controls.Add(Me.Label5_5)
        Me.GroupBox6.Controls.Add(Me.Label5_4)
        Me.GroupBox6.Controls.Add(Me.Label5_3)
        Me.GroupBox6.Controls.Add(Me.Label5_2)
        Me.GroupBox6.Controls.Add(Me.Label5_1)
        Me.GroupBox6.Controls.Add(Me.TextBox5_7)
        Me.GroupBox6.Controls.Add(Me.TextBox5_6)
        Me.GroupBox6.Controls.Add(Me.TextBox5_5)
        Me.GroupBox6.Controls.Add(Me.TextBox5_4)
        Me.GroupBox6.Controls.Add(Me.TextBox5_3)
        Me.GroupBox6.Controls.Add(Me.TextBox5_2)
        Me.GroupBox6.Controls.Add(Me.TextBox5_1)
        Me.GroupBox6.Location = New System.Drawing.Point(6, 419)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(644, 122)
        Me.GroupBox6.TabIndex = 14
        Me.GroupBox6.TabStop = False
        '
        'Label5_7
        '
        Me.Label5_7.AutoSize = True
        Me.Label5_7.Location = New System.Drawing.Point(344, 94)
        Me.Label5_7.Name = "Label5_7"
        Me.Label5_7.Size = New System.Drawing.Size(61, 13)
        Me.Label5_7.TabIndex = 21
        Me.Label5_7.Text = "Codice PIN"
        '
        'Label5_6
        '
        Me.Label5_6.AutoSize = True
        Me.Label5_6.Location = New System.Drawing.Point(344, 71)
        Me.Label5_6.Name = "Label5_6"
        Me.Label5_6.Size = New System.Drawing.Size(86, 13)
        Me.Label5_6.TabIndex = 20
        Me.Label5_6.Text = "N. Centro Servizi"
        '
        'Label5_5
        '
        Me.Label5_5.AutoSize = True
        Me.Label5_5.Location = New System.Drawing.Point(344, 48)
        Me.Label5_5.Name = "Label5_5"
        Me.Label5_5.Size = New System.Drawing.Size(29, 13)
        Me.Label5_5.TabIndex = 19
        Me.Label5_5.Text = "APN"
        '
        'Label5_4
        '
        Me.Label5_4.AutoSize = True
        Me.Label5_4.Location = New System.Drawing.Point(12, 94)
        Me.Label5_4.Name = "Label5_4"
        Me.Label5_4.Size = New System.Drawing.Size(71, 13)
        Me.Label5_4.TabIndex = 18
        Me.Label5_4.Text = "Server SMTP"
        '
        'Label5_3
        '
        Me.Label5_3.AutoSize = True
        Me.Label5_3.Location = New System.Drawing.Point(12, 71)
        Me.Label5_3.Name = "Label5_3"
        Me.Label5_3.Size = New System.Drawing.Size(StartAddr, 13)
        Me.Label5_3.TabIndex = 17
        Me.Label5_3.Text = "Nome Dominio"
        '
        'Label5_2
        '
        Me.Label5_2.AutoSize = True
        Me.Label5_2.Location = New System.Drawing.Point(12, 48)
        Me.Label5_2.Name = "Label5_2"
        Me.Label5_2.Size = New System.Drawing.Size(86, 13)
        Me.Label5_2.TabIndex = 16
        Me.Label5_2.Text = "Password GPRS"
        '
        'Label5_1
        '
        Me.Label5_1.AutoSize = True
        Me.Label5_1.Location = New System.Drawing.Point(14, 25)
        Me.Label5_1.Name = "Label5_1"
        Me.Label5_1.Size = New System.Drawing.Size(43, 13)
        Me.Label5_1.TabIndex = 15
        Me.Label5_1.Text = "User ID"
        '
        'TextBox5_7
        '
        Me.TextBox5_7.Location = New System.Drawing.Point(439, 91)
        Me.TextBox5_7.MaxLength = 8
        Me.TextBox5_7.Name = "TextBox5_7"
        Me.TextBox5_7.Size = New System.Drawing.Size(189, 20)
        Me.TextBox5_7.TabIndex = 14
        '
        'TextBox5_6
        '
        Me.TextBox5_6.Location = New System.Drawing.Point(439, 68)
        Me.TextBox5_6.MaxLength = 16
        Me.TextBox5_6.Name = "TextBox5_6"
        Me.TextBox5_6.Size = New System.Drawing.Size(189, 20)
        Me.TextBox5_6.TabIndex = 13
        '
        'TextBox5_5
        '
        Me.TextBox5_5.Location = New System.Drawing.Point(439, 45)
        Me.TextBox5_5.MaxLength = 32
        Me.TextBox5_5.Name = "TextBox5_5"
        Me.TextBox5_5.Size = New System.Drawing.Size(189, 20)
        Me.TextBox5_5.TabIndex = 12
        '
        'TextBox5_4
        '
        Me.TextBox5_4.Location = New System.Drawing.Point(119, 91)
        Me.TextBox5_4.MaxLength = 32
        Me.TextBox5_4.Name = "TextBox5_4"
        Me.TextBox5_4.Size = New System.Drawing.Size(189, 20)
        Me.TextBox5_4.TabIndex = 11
        '
        'TextBox5_3
        '
        Me.TextBox5_3.Location = New System.Drawing.Point(119, 68)
        Me.TextBox5_3.MaxLength = 32
        Me.TextBox5_3.Name = "TextBox5_3"
        Me.TextBox5_3.Size = New System.Drawing.Size(189, 20)
        Me.TextBox5_3.TabIndex = 10
        '
        'TextBox5_2
        '
        Me.TextBox5_2.Location = New System.Drawing.Point(119, 45)
        Me.TextBox5_2.MaxLength = 16
        Me.TextBox5_2.Name = "TextBox5_2"
        Me.TextBox5_2.Size = New System.Drawing.Size(189, 20)
        Me.TextBox5_2.TabIndex = 9
        '
        'TextBox5_1
        '
        Me.TextBox5_1.Location = New System.Drawing.Point(119, 22)
        Me.TextBox5_1.MaxLength = 48
        Me.TextBox5_1.Name = "TextBox5_1"
        Me.TextBox5_1.Size = New System.Drawing.Size(304, 20)
        Me.TextBox5_1.TabIndex = 8
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.AxiSwitchSliderX1)
        Me.GroupBox3.Controls.Add(Me.HScrollBar1)
        Me.GroupBox3.Controls.Add(Me.Label3_3)
        Me.GroupBox3.Controls.Add(Me.Label3_2)
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Controls.Add(Me.TextBox3_2)
        Me.GroupBox3.Controls.Add(Me.TextBox3_1)
        Me.GroupBox3.Controls.Add(Me.Label3_1)
        Me.GroupBox3.Location = New System.Drawing.Point(6, 321)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(500, 92)
        Me.GroupBox3.TabIndex = 21
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Cancella Dati"
        '
        'AxiSwitchSliderX1
        '
        Me.AxiSwitchSliderX1.Location = New System.Drawing.Point(382, 17)
        Me.AxiSwitchSliderX1.Name = "AxiSwitchSliderX1"
        Me.AxiSwitchSliderX1.OcxState = CType(resources.GetObject("AxiSwitchSliderX1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxiSwitchSliderX1.Size = New System.Drawing.Size(108, 69)
        Me.AxiSwitchSliderX1.TabIndex = 206
        '
        'HScrollBar1
        '
        Me.HScrollBar1.LargeChange = 1
        Me.HScrollBar1.Location = New System.Drawing.Point(115, 53)
        Me.HScrollBar1.Maximum = 30
        Me.HScrollBar1.Minimum = 1
        Me.HScrollBar1.Name = "HScrollBar1"
        Me.HScrollBar1.Size = New System.Drawing.Size(89, 18)
        Me.HScrollBar1.TabIndex = 16
        Me.HScrollBar1.Value = 1
        '
        'Label3_3
        '
        Me.Label3_3.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label3_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label3_3.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label3_3.Location = New System.Drawing.Point(207, 51)
        Me.Label3_3.Name = "Label3_3"
        Me.Label3_3.Size = New System.Drawing.Size(111, 20)
        Me.Label3_3.TabIndex = 15
        Me.Label3_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3_2
        '
        Me.Label3_2.AutoSize = True
        Me.Label3_2.Location = New System.Drawing.Point(11, 56)
        Me.Label3_2.Name = "Label3_2"
        Me.Label3_2.Size = New System.Drawing.Size(38, 13)
        Me.Label3_2.TabIndex = 14
        Me.Label3_2.Text = "Giorno"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(258, 17)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(13, 17)
        Me.Label3.TabIndex = 13
        Me.Label3.Text = ":"
        '
        'TextBox3_2
        '
        Me.TextBox3_2.Location = New System.Drawing.Point(273, 19)
        Me.TextBox3_2.Name = "TextBox3_2"
        Me.TextBox3_2.Size = New System.Drawing.Size(45, 20)
        Me.TextBox3_2.TabIndex = 12
        '
        'TextBox3_1
        '
        Me.TextBox3_1.Location = New System.Drawing.Point(207, 19)
        Me.TextBox3_1.Name = "TextBox3_1"
        Me.TextBox3_1.Size = New System.Drawing.Size(45, 20)
        Me.TextBox3_1.TabIndex = 11
        '
        'Label3_1
        '
        Me.Label3_1.AutoSize = True
        Me.Label3_1.Location = New System.Drawing.Point(10, 23)
        Me.Label3_1.Name = "Label3_1"
        Me.Label3_1.Size = New System.Drawing.Size(95, 13)
        Me.Label3_1.TabIndex = 10
        Me.Label3_1.Text = "Orario invio EMAIL"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.HScrollBar0)
        Me.GroupBox2.Controls.Add(Me.Label2_3)
        Me.GroupBox2.Controls.Add(Me.Label2_2)
        Me.GroupBox2.Controls.Add(Me.Label16)
        Me.GroupBox2.Controls.Add(Me.TextBox2_2)
        Me.GroupBox2.Controls.Add(Me.TextBox2_1)
        Me.GroupBox2.Controls.Add(Me.Label2_1)
        Me.GroupBox2.Location = New System.Drawing.Point(6, 179)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(644, 49)
        Me.GroupBox2.TabIndex = 22
        Me.GroupBox2.TabStop = False
        '
        'HScrollBar0
        '
        Me.HScrollBar0.LargeChange = 1
        Me.HScrollBar0.Location = New System.Drawing.Point(426, 18)
        Me.HScrollBar0.Maximum = 30
        Me.HScrollBar0.Minimum = 1
        Me.HScrollBar0.Name = "HScrollBar0"
        Me.HScrollBar0.Size = New System.Drawing.Size(89, 18)
        Me.HScrollBar0.TabIndex = 16
        Me.HScrollBar0.Value = 1
        '
        'Label2_3
        '
        Me.Label2_3.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label2_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_3.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label2_3.Location = New System.Drawing.Point(518, 18)
        Me.Label2_3.Name = "Label2_3"
        Me.Label2_3.Size = New System.Drawing.Size(111, 20)
        Me.Label2_3.TabIndex = 15
        Me.Label2_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2_2
        '
        Me.Label2_2.AutoSize = True
        Me.Label2_2.Location = New System.Drawing.Point(367, 21)
        Me.Label2_2.Name = "Label2_2"
        Me.Label2_2.Size = New System.Drawing.Size(38, 13)
        Me.Label2_2.TabIndex = 14
        Me.Label2_2.Text = "Giorno"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(214, 15)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(13, 17)
        Me.Label16.TabIndex = 13
        Me.Label16.Text = ":"
        '
        'TextBox2_2
        '
        Me.TextBox2_2.Location = New System.Drawing.Point(229, 17)
        Me.TextBox2_2.Name = "TextBox2_2"
        Me.TextBox2_2.Size = New System.Drawing.Size(45, 20)
        Me.TextBox2_2.TabIndex = 12
        '
        'TextBox2_1
        '
        Me.TextBox2_1.Location = New System.Drawing.Point(163, 17)
        Me.TextBox2_1.Name = "TextBox2_1"
        Me.TextBox2_1.Size = New System.Drawing.Size(45, 20)
        Me.TextBox2_1.TabIndex = 11
        '
        'Label2_1
        '
        Me.Label2_1.AutoSize = True
        Me.Label2_1.Location = New System.Drawing.Point(14, 20)
        Me.Label2_1.Name = "Label2_1"
        Me.Label2_1.Size = New System.Drawing.Size(95, 13)
        Me.Label2_1.TabIndex = 10
        Me.Label2_1.Text = "Orario invio EMAIL"
        '
        'Slabel0
        '
        Me.Slabel0.BackColor = System.Drawing.Color.Red
        Me.Slabel0.Location = New System.Drawing.Point(476, -8)
        Me.Slabel0.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Slabel0.Name = "Slabel0"
        Me.Slabel0.Size = New System.Drawing.Size(23, 17)
        Me.Slabel0.TabIndex = 202
        Me.Slabel0.Visible = False
        '
        'Slabel1
        '
        Me.Slabel1.BackColor = System.Drawing.Color.Red
        Me.Slabel1.Location = New System.Drawing.Point(441, -8)
        Me.Slabel1.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Slabel1.Name = "Slabel1"
        Me.Slabel1.Size = New System.Drawing.Size(23, 17)
        Me.Slabel1.TabIndex = 203
        Me.Slabel1.Visible = False
        '
        'frmGSM
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(658, 548)
        Me.Controls.Add(Me.Slabel0)
        Me.Controls.Add(Me.Slabel1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmGSM"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Dati GSM"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.AxiSwitchSliderX0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        CType(Me.AxiSwitchSliderX2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.AxiSwitchSliderX1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
