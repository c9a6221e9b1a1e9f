Partial Class FrmMoneteBanconote
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form.
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmMoneteBanconote))
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.AxiSwitchToggleX2_15 = New AxisDigitalLibrary.AxiSwitchToggleX
        Me.AxiSwitchToggleX2_14 = New AxisDigitalLibrary.AxiSwitchToggleX
        Me.AxiSwitchToggleX2_13 = New AxisDigitalLibrary.AxiSwitchToggleX
        Me.AxiSwitchToggleX2_12 = New AxisDigitalLibrary.AxiSwitchToggleX
        Me.AxiSwitchToggleX2_11 = New AxisDigitalLibrary.AxiSwitchToggleX
        Me.AxiSwitchToggleX2_10 = New AxisDigitalLibrary.AxiSwitchToggleX
        Me.AxiSwitchToggleX2_9 = New AxisDigitalLibrary.AxiSwitchToggleX
        Me.AxiSwitchToggleX2_8 = New AxisDigitalLibrary.AxiSwitchToggleX
        Me.AxiSwitchToggleX2_7 = New AxisDigitalLibrary.AxiSwitchToggleX
        Me.AxiSwitchToggleX2_6 = New AxisDigitalLibrary.AxiSwitchToggleX
        Me.AxiSwitchToggleX2_5 = New AxisDigitalLibrary.AxiSwitchToggleX
        Me.AxiSwitchToggleX2_4 = New AxisDigitalLibrary.AxiSwitchToggleX
        Me.AxiSwitchToggleX2_3 = New AxisDigitalLibrary.AxiSwitchToggleX
        Me.AxiSwitchToggleX2_2 = New AxisDigitalLibrary.AxiSwitchToggleX
        Me.AxiSwitchToggleX2_1 = New AxisDigitalLibrary.AxiSwitchToggleX
        Me.AxiSwitchToggleX2_0 = New AxisDigitalLibrary.AxiSwitchToggleX
        Me.TextBox2_15 = New System.Windows.Forms.TextBox
        Me.TextBox2_14 = New System.Windows.Forms.TextBox
        Me.TextBox2_13 = New System.Windows.Forms.TextBox
        Me.TextBox2_12 = New System.Windows.Forms.TextBox
        Me.TextBox2_11 = New System.Windows.Forms.TextBox
        Me.TextBox2_10 = New System.Windows.Forms.TextBox
        Me.TextBox2_9 = New System.Windows.Forms.TextBox
        Me.TextBox2_8 = New System.Windows.Forms.TextBox
        Me.HScrollBar2_15 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar2_14 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar2_13 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar2_12 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar2_11 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar2_10 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar2_9 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar2_8 = New System.Windows.Forms.HScrollBar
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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.AxiSwitchToggleX1_15 = New AxisDigitalLibrary.AxiSwitchToggleX
        Me.AxiSwitchToggleX1_14 = New AxisDigitalLibrary.AxiSwitchToggleX
        Me.AxiSwitchToggleX1_13 = New AxisDigitalLibrary.AxiSwitchToggleX
        Me.AxiSwitchToggleX1_12 = New AxisDigitalLibrary.AxiSwitchToggleX
        Me.AxiSwitchToggleX1_11 = New AxisDigitalLibrary.AxiSwitchToggleX
        Me.AxiSwitchToggleX1_10 = New AxisDigitalLibrary.AxiSwitchToggleX
        Me.AxiSwitchToggleX1_9 = New AxisDigitalLibrary.AxiSwitchToggleX
        Me.AxiSwitchToggleX1_8 = New AxisDigitalLibrary.AxiSwitchToggleX
        Me.AxiSwitchToggleX1_7 = New AxisDigitalLibrary.AxiSwitchToggleX
        Me.AxiSwitchToggleX1_6 = New AxisDigitalLibrary.AxiSwitchToggleX
        Me.AxiSwitchToggleX1_5 = New AxisDigitalLibrary.AxiSwitchToggleX
        Me.AxiSwitchToggleX1_4 = New AxisDigitalLibrary.AxiSwitchToggleX
        Me.AxiSwitchToggleX1_3 = New AxisDigitalLibrary.AxiSwitchToggleX
        Me.AxiSwitchToggleX1_2 = New AxisDigitalLibrary.AxiSwitchToggleX
        Me.AxiSwitchToggleX1_1 = New AxisDigitalLibrary.AxiSwitchToggleX
        Me.AxiSwitchToggleX1_0 = New AxisDigitalLibrary.AxiSwitchToggleX
        Me.TextBox1_15 = New System.Windows.Forms.TextBox
        Me.TextBox1_14 = New System.Windows.Forms.TextBox
        Me.TextBox1_13 = New System.Windows.Forms.TextBox
        Me.TextBox1_12 = New System.Windows.Forms.TextBox
        Me.TextBox1_11 = New System.Windows.Forms.TextBox
        Me.TextBox1_10 = New System.Windows.Forms.TextBox
        Me.TextBox1_9 = New System.Windows.Forms.TextBox
        Me.TextBox1_8 = New System.Windows.Forms.TextBox
        Me.HScrollBar1_15 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar1_14 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar1_13 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar1_12 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar1_11 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar1_10 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar1_9 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar1_8 = New System.Windows.Forms.HScrollBar
        Me.TextBox1_7 = New System.Windows.Forms.TextBox
        Me.TextBox1_6 = New System.Windows.Forms.TextBox
        Me.TextBox1_5 = New System.Windows.Forms.TextBox
        Me.TextBox1_4 = New System.Windows.Forms.TextBox
        Me.TextBox1_3 = New System.Windows.Forms.TextBox
        Me.TextBox1_2 = New System.Windows.Forms.TextBox
        Me.TextBox1_1 = New System.Windows.Forms.TextBox
        Me.TextBox1_0 = New System.Windows.Forms.TextBox
        Me.HScrollBar1_7 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar1_6 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar1_5 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar1_4 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar1_3 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar1_2 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar1_1 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar1_0 = New System.Windows.Forms.HScrollBar
        Me.Slabel1 = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Slabel0 = New System.Windows.Forms.Label
        Me.TextBox3_0 = New System.Windows.Forms.TextBox
        Me.TextBox3_1 = New System.Windows.Forms.TextBox
        Me.TextBox3_2 = New System.Windows.Forms.TextBox
        Me.TextBox3_3 = New System.Windows.Forms.TextBox
        Me.TextBox3_4 = New System.Windows.Forms.TextBox
        Me.TextBox3_5 = New System.Windows.Forms.TextBox
        Me.TextBox3_6 = New System.Windows.Forms.TextBox
        Me.TextBox3_7 = New System.Windows.Forms.TextBox
        Me.TextBox3_8 = New System.Windows.Forms.TextBox
        Me.TextBox3_9 = New System.Windows.Forms.TextBox
        Me.TextBox3_10 = New System.Windows.Forms.TextBox
        Me.TextBox3_11 = New System.Windows.Forms.TextBox
        Me.TextBox3_12 = New System.Windows.Forms.TextBox
        Me.TextBox3_13 = New System.Windows.Forms.TextBox
        Me.TextBox3_14 = New System.Windows.Forms.TextBox
        Me.TextBox3_15 = New System.Windows.Forms.TextBox
        Me.TextBox4_15 = New System.Windows.Forms.TextBox
        Me.TextBox4_14 = New System.Windows.Forms.TextBox
        Me.TextBox4_13 = New System.Windows.Forms.TextBox
        Me.TextBox4_12 = New System.Windows.Forms.TextBox
        Me.TextBox4_11 = New System.Windows.Forms.TextBox
        Me.TextBox4_10 = New System.Windows.Forms.TextBox
        Me.TextBox4_9 = New System.Windows.Forms.TextBox
        Me.TextBox4_8 = New System.Windows.Forms.TextBox
        Me.TextBox4_7 = New System.Windows.Forms.TextBox
        Me.TextBox4_6 = New System.Windows.Forms.TextBox
        Me.TextBox4_5 = New System.Windows.Forms.TextBox
        Me.TextBox4_4 = New System.Windows.Forms.TextBox
        Me.TextBox4_3 = New System.Windows.Forms.TextBox
        Me.TextBox4_2 = New System.Windows.Forms.TextBox
        Me.TextBox4_1 = New System.Windows.Forms.TextBox
        Me.TextBox4_0 = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.GroupBox2.SuspendLayout()
        CType(Me.AxiSwitchToggleX2_15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxiSwitchToggleX2_14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxiSwitchToggleX2_13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxiSwitchToggleX2_12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxiSwitchToggleX2_11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxiSwitchToggleX2_10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxiSwitchToggleX2_9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxiSwitchToggleX2_8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxiSwitchToggleX2_7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxiSwitchToggleX2_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxiSwitchToggleX2_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxiSwitchToggleX2_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxiSwitchToggleX2_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxiSwitchToggleX2_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxiSwitchToggleX2_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxiSwitchToggleX2_0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.AxiSwitchToggleX1_15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxiSwitchToggleX1_14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxiSwitchToggleX1_13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxiSwitchToggleX1_12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxiSwitchToggleX1_11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxiSwitchToggleX1_10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxiSwitchToggleX1_9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxiSwitchToggleX1_8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxiSwitchToggleX1_7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxiSwitchToggleX1_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxiSwitchToggleX1_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxiSwitchToggleX1_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxiSwitchToggleX1_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxiSwitchToggleX1_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxiSwitchToggleX1_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxiSwitchToggleX1_0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.TextBox4_15)
        Me.GroupBox2.Controls.Add(Me.TextBox4_14)
        Me.GroupBox2.Controls.Add(Me.TextBox4_13)
        Me.GroupBox2.Controls.Add(Me.TextBox4_12)
        Me.GroupBox2.Controls.Add(Me.TextBox4_11)
        Me.GroupBox2.Controls.Add(Me.TextBox4_10)
        Me.GroupBox2.Controls.Add(Me.TextBox4_9)
        Me.GroupBox2.Controls.Add(Me.TextBox4_8)
        Me.GroupBox2.Controls.Add(Me.TextBox4_7)
        Me.GroupBox2.Controls.Add(Me.TextBox4_6)
        Me.GroupBox2.Controls.Add(Me.TextBox4_5)
        Me.GroupBox2.Controls.Add(Me.TextBox4_4)
        Me.GroupBox2.Controls.Add(Me.TextBox4_3)
        Me.GroupBox2.Controls.Add(Me.TextBox4_2)
        Me.GroupBox2.Controls.Add(Me.TextBox4_1)
        Me.GroupBox2.Controls.Add(Me.TextBox4_0)
        Me.GroupBox2.Controls.Add(Me.AxiSwitchToggleX2_15)
        Me.GroupBox2.Controls.Add(Me.AxiSwitchToggleX2_14)
        Me.GroupBox2.Controls.Add(Me.AxiSwitchToggleX2_13)
        Me.GroupBox2.Controls.Add(Me.AxiSwitchToggleX2_12)
        Me.GroupBox2.Controls.Add(Me.AxiSwitchToggleX2_11)
        Me.GroupBox2.Controls.Add(Me.AxiSwitchToggleX2_10)
        Me.GroupBox2.Controls.Add(Me.AxiSwitchToggleX2_9)
        Me.GroupBox2.Controls.Add(Me.AxiSwitchToggleX2_8)
        Me.GroupBox2.Controls.Add(Me.AxiSwitchToggleX2_7)
        Me.GroupBox2.Controls.Add(Me.AxiSwitchToggleX2_6)
        Me.GroupBox2.Controls.Add(Me.AxiSwitchToggleX2_5)
        Me.GroupBox2.Controls.Add(Me.AxiSwitchToggleX2_4)
        Me.GroupBox2.Controls.Add(Me.AxiSwitchToggleX2_3)
        Me.GroupBox2.Controls.Add(Me.AxiSwitchToggleX2_2)
        Me.GroupBox2.Controls.Add(Me.AxiSwitchToggleX2_1)
        Me.GroupBox2.Controls.Add(Me.AxiSwitchToggleX2_0)
        Me.GroupBox2.Controls.Add(Me.TextBox2_15)
        Me.GroupBox2.Controls.Add(Me.TextBox2_14)
        Me.GroupBox2.Controls.Add(Me.TextBox2_13)
        Me.GroupBox2.Controls.Add(Me.TextBox2_12)
        Me.GroupBox2.Controls.Add(Me.TextBox2_11)
        Me.GroupBox2.Controls.Add(Me.TextBox2_10)
        Me.GroupBox2.Controls.Add(Me.TextBox2_9)
        Me.GroupBox2.Controls.Add(Me.TextBox2_8)
        Me.GroupBox2.Controls.Add(Me.HScrollBar2_15)
        Me.GroupBox2.Controls.Add(Me.HScrollBar2_14)
        Me.GroupBox2.Controls.Add(Me.HScrollBar2_13)
        Me.GroupBox2.Controls.Add(Me.HScrollBar2_12)
        Me.GroupBox2.Controls.Add(Me.HScrollBar2_11)
        Me.GroupBox2.Controls.Add(Me.HScrollBar2_10)
        Me.GroupBox2.Controls.Add(Me.HScrollBar2_9)
        Me.GroupBox2.Controls.Add(Me.HScrollBar2_8)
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
        Me.GroupBox2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(271, 1)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.GroupBox2.Size = New System.Drawing.Size(256, 495)
        Me.GroupBox2.TabIndex = 200
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Banconota"
        '
        'AxiSwitchToggleX2_15
        '
        Me.AxiSwitchToggleX2_15.CausesValidation = False
        Me.AxiSwitchToggleX2_15.Location = New System.Drawing.Point(194, 463)
        Me.AxiSwitchToggleX2_15.Name = "AxiSwitchToggleX2_15"
        Me.AxiSwitchToggleX2_15.OcxState = CType(resources.GetObject("AxiSwitchToggleX2_15.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxiSwitchToggleX2_15.Size = New System.Drawing.Size(36, 21)
        Me.AxiSwitchToggleX2_15.TabIndex = 249
        '
        'AxiSwitchToggleX2_14
        '
        Me.AxiSwitchToggleX2_14.CausesValidation = False
        Me.AxiSwitchToggleX2_14.Location = New System.Drawing.Point(194, 435)
        Me.AxiSwitchToggleX2_14.Name = "AxiSwitchToggleX2_14"
        Me.AxiSwitchToggleX2_14.OcxState = CType(resources.GetObject("AxiSwitchToggleX2_14.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxiSwitchToggleX2_14.Size = New System.Drawing.Size(36, 21)
        Me.AxiSwitchToggleX2_14.TabIndex = 248
        '
        'AxiSwitchToggleX2_13
        '
        Me.AxiSwitchToggleX2_13.CausesValidation = False
        Me.AxiSwitchToggleX2_13.Location = New System.Drawing.Point(194, 407)
        Me.AxiSwitchToggleX2_13.Name = "AxiSwitchToggleX2_13"
        Me.AxiSwitchToggleX2_13.OcxState = CType(resources.GetObject("AxiSwitchToggleX2_13.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxiSwitchToggleX2_13.Size = New System.Drawing.Size(36, 21)
        Me.AxiSwitchToggleX2_13.TabIndex = 247
        '
        'AxiSwitchToggleX2_12
        '
        Me.AxiSwitchToggleX2_12.CausesValidation = False
        Me.AxiSwitchToggleX2_12.Location = New System.Drawing.Point(194, 380)
        Me.AxiSwitchToggleX2_12.Name = "AxiSwitchToggleX2_12"
        Me.AxiSwitchToggleX2_12.OcxState = CType(resources.GetObject("AxiSwitchToggleX2_12.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxiSwitchToggleX2_12.Size = New System.Drawing.Size(36, 21)
        Me.AxiSwitchToggleX2_12.TabIndex = 246
        '
        'AxiSwitchToggleX2_11
        '
        Me.AxiSwitchToggleX2_11.CausesValidation = False
        Me.AxiSwitchToggleX2_11.Location = New System.Drawing.Point(194, 351)
        Me.AxiSwitchToggleX2_11.Name = "AxiSwitchToggleX2_11"
        Me.AxiSwitchToggleX2_11.OcxState = CType(resources.GetObject("AxiSwitchToggleX2_11.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxiSwitchToggleX2_11.Size = New System.Drawing.Size(36, 21)
        Me.AxiSwitchToggleX2_11.TabIndex = 245
        '
        'AxiSwitchToggleX2_10
        '
        Me.AxiSwitchToggleX2_10.CausesValidation = False
        Me.AxiSwitchToggleX2_10.Location = New System.Drawing.Point(194, 323)
        Me.AxiSwitchToggleX2_10.Name = "AxiSwitchToggleX2_10"
        Me.AxiSwitchToggleX2_10.OcxState = CType(resources.GetObject("AxiSwitchToggleX2_10.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxiSwitchToggleX2_10.Size = New System.Drawing.Size(36, 21)
        Me.AxiSwitchToggleX2_10.TabIndex = 244
        '
        'AxiSwitchToggleX2_9
        '
        Me.AxiSwitchToggleX2_9.CausesValidation = False
        Me.AxiSwitchToggleX2_9.Location = New System.Drawing.Point(194, 295)
        Me.AxiSwitchToggleX2_9.Name = "AxiSwitchToggleX2_9"
        Me.AxiSwitchToggleX2_9.OcxState = CType(resources.GetObject("AxiSwitchToggleX2_9.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxiSwitchToggleX2_9.Size = New System.Drawing.Size(36, 21)
        Me.AxiSwitchToggleX2_9.TabIndex = 243
        '
        'AxiSwitchToggleX2_8
        '
        Me.AxiSwitchToggleX2_8.CausesValidation = False
        Me.AxiSwitchToggleX2_8.Location = New System.Drawing.Point(194, 268)
        Me.AxiSwitchToggleX2_8.Name = "AxiSwitchToggleX2_8"
        Me.AxiSwitchToggleX2_8.OcxState = CType(resources.GetObject("AxiSwitchToggleX2_8.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxiSwitchToggleX2_8.Size = New System.Drawing.Size(36, 21)
        Me.AxiSwitchToggleX2_8.TabIndex = 242
        '
        'AxiSwitchToggleX2_7
        '
        Me.AxiSwitchToggleX2_7.CausesValidation = False
        Me.AxiSwitchToggleX2_7.Location = New System.Drawing.Point(194, 240)
        Me.AxiSwitchToggleX2_7.Name = "AxiSwitchToggleX2_7"
        Me.AxiSwitchToggleX2_7.OcxState = CType(resources.GetObject("AxiSwitchToggleX2_7.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxiSwitchToggleX2_7.Size = New System.Drawing.Size(36, 21)
        Me.AxiSwitchToggleX2_7.TabIndex = 241
        '
        'AxiSwitchToggleX2_6
        '
        Me.AxiSwitchToggleX2_6.CausesValidation = False
        Me.AxiSwitchToggleX2_6.Location = New System.Drawing.Point(194, 212)
        Me.AxiSwitchToggleX2_6.Name = "AxiSwitchToggleX2_6"
        Me.AxiSwitchToggleX2_6.OcxState = CType(resources.GetObject("AxiSwitchToggleX2_6.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxiSwitchToggleX2_6.Size = New System.Drawing.Size(36, 21)
        Me.AxiSwitchToggleX2_6.TabIndex = 240
        '
        'AxiSwitchToggleX2_5
        '
        Me.AxiSwitchToggleX2_5.CausesValidation = False
        Me.AxiSwitchToggleX2_5.Location = New System.Drawing.Point(194, 183)
        Me.AxiSwitchToggleX2_5.Name = "AxiSwitchToggleX2_5"
        Me.AxiSwitchToggleX2_5.OcxState = CType(resources.GetObject("AxiSwitchToggleX2_5.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxiSwitchToggleX2_5.Size = New System.Drawing.Size(36, 21)
        Me.AxiSwitchToggleX2_5.TabIndex = 239
        '
        'AxiSwitchToggleX2_4
        '
        Me.AxiSwitchToggleX2_4.CausesValidation = False
        Me.AxiSwitchToggleX2_4.Location = New System.Drawing.Point(194, 153)
        Me.AxiSwitchToggleX2_4.Name = "AxiSwitchToggleX2_4"
        Me.AxiSwitchToggleX2_4.OcxState = CType(resources.GetObject("AxiSwitchToggleX2_4.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxiSwitchToggleX2_4.Size = New System.Drawing.Size(36, 21)
        Me.AxiSwitchToggleX2_4.TabIndex = 238
        '
        'AxiSwitchToggleX2_3
        '
        Me.AxiSwitchToggleX2_3.CausesValidation = False
        Me.AxiSwitchToggleX2_3.Location = New System.Drawing.Point(194, 126)
        Me.AxiSwitchToggleX2_3.Name = "AxiSwitchToggleX2_3"
        Me.AxiSwitchToggleX2_3.OcxState = CType(resources.GetObject("AxiSwitchToggleX2_3.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxiSwitchToggleX2_3.Size = New System.Drawing.Size(36, 21)
        Me.AxiSwitchToggleX2_3.TabIndex = 237
        '
        'AxiSwitchToggleX2_2
        '
        Me.AxiSwitchToggleX2_2.CausesValidation = False
        Me.AxiSwitchToggleX2_2.Location = New System.Drawing.Point(194, 99)
        Me.AxiSwitchToggleX2_2.Name = "AxiSwitchToggleX2_2"
        Me.AxiSwitchToggleX2_2.OcxState = CType(resources.GetObject("AxiSwitchToggleX2_2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxiSwitchToggleX2_2.Size = New System.Drawing.Size(36, 21)
        Me.AxiSwitchToggleX2_2.TabIndex = 236
        '
        'AxiSwitchToggleX2_1
        '
        Me.AxiSwitchToggleX2_1.CausesValidation = False
        Me.AxiSwitchToggleX2_1.Location = New System.Drawing.Point(194, 71)
        Me.AxiSwitchToggleX2_1.Name = "AxiSwitchToggleX2_1"
        Me.AxiSwitchToggleX2_1.OcxState = CType(resources.GetObject("AxiSwitchToggleX2_1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxiSwitchToggleX2_1.Size = New System.Drawing.Size(36, 21)
        Me.AxiSwitchToggleX2_1.TabIndex = 235
        '
        'AxiSwitchToggleX2_0
        '
        Me.AxiSwitchToggleX2_0.CausesValidation = False
        Me.AxiSwitchToggleX2_0.Location = New System.Drawing.Point(194, 43)
        Me.AxiSwitchToggleX2_0.Name = "AxiSwitchToggleX2_0"
        Me.AxiSwitchToggleX2_0.OcxState = CType(resources.GetObject("AxiSwitchToggleX2_0.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxiSwitchToggleX2_0.Size = New System.Drawing.Size(36, 21)
        Me.AxiSwitchToggleX2_0.TabIndex = 234
        '
        'TextBox2_15
        '
        Me.TextBox2_15.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox2_15.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2_15.Location = New System.Drawing.Point(126, 463)
        Me.TextBox2_15.Margin = New System.Windows.Forms.Padding(6, 3, 6, 3)
        Me.TextBox2_15.Name = "TextBox2_15"
        Me.TextBox2_15.ReadOnly = True
        Me.TextBox2_15.Size = New System.Drawing.Size(59, 21)
        Me.TextBox2_15.TabIndex = 217
        Me.TextBox2_15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2_14
        '
        Me.TextBox2_14.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox2_14.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2_14.Location = New System.Drawing.Point(126, 435)
        Me.TextBox2_14.Margin = New System.Windows.Forms.Padding(6, 3, 6, 3)
        Me.TextBox2_14.Name = "TextBox2_14"
        Me.TextBox2_14.ReadOnly = True
        Me.TextBox2_14.Size = New System.Drawing.Size(59, 21)
        Me.TextBox2_14.TabIndex = 216
        Me.TextBox2_14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2_13
        '
        Me.TextBox2_13.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox2_13.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2_13.Location = New System.Drawing.Point(126, 407)
        Me.TextBox2_13.Margin = New System.Windows.Forms.Padding(6, 3, 6, 3)
        Me.TextBox2_13.Name = "TextBox2_13"
        Me.TextBox2_13.ReadOnly = True
        Me.TextBox2_13.Size = New System.Drawing.Size(59, 21)
        Me.TextBox2_13.TabIndex = 215
        Me.TextBox2_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2_12
        '
        Me.TextBox2_12.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox2_12.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2_12.Location = New System.Drawing.Point(126, 379)
        Me.TextBox2_12.Margin = New System.Windows.Forms.Padding(6, 3, 6, 3)
        Me.TextBox2_12.Name = "TextBox2_12"
        Me.TextBox2_12.ReadOnly = True
        Me.TextBox2_12.Size = New System.Drawing.Size(59, 21)
        Me.TextBox2_12.TabIndex = 214
        Me.TextBox2_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2_11
        '
        Me.TextBox2_11.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox2_11.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2_11.Location = New System.Drawing.Point(126, 351)
        Me.TextBox2_11.Margin = New System.Windows.Forms.Padding(6, 3, 6, 3)
        Me.TextBox2_11.Name = "TextBox2_11"
        Me.TextBox2_11.ReadOnly = True
        Me.TextBox2_11.Size = New System.Drawing.Size(59, 21)
        Me.TextBox2_11.TabIndex = 213
        Me.TextBox2_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2_10
        '
        Me.TextBox2_10.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox2_10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2_10.Location = New System.Drawing.Point(126, 323)
        Me.TextBox2_10.Margin = New System.Windows.Forms.Padding(6, 3, 6, 3)
        Me.TextBox2_10.Name = "TextBox2_10"
        Me.TextBox2_10.ReadOnly = True
        Me.TextBox2_10.Size = New System.Drawing.Size(59, 21)
        Me.TextBox2_10.TabIndex = 212
        Me.TextBox2_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2_9
        '
        Me.TextBox2_9.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox2_9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2_9.Location = New System.Drawing.Point(126, 295)
        Me.TextBox2_9.Margin = New System.Windows.Forms.Padding(6, 3, 6, 3)
        Me.TextBox2_9.Name = "TextBox2_9"
        Me.TextBox2_9.ReadOnly = True
        Me.TextBox2_9.Size = New System.Drawing.Size(59, 21)
        Me.TextBox2_9.TabIndex = 211
        Me.TextBox2_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2_8
        '
        Me.TextBox2_8.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox2_8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2_8.Location = New System.Drawing.Point(126, 267)
        Me.TextBox2_8.Margin = New System.Windows.Forms.Padding(6, 3, 6, 3)
        Me.TextBox2_8.Name = "TextBox2_8"
        Me.TextBox2_8.ReadOnly = True
        Me.TextBox2_8.Size = New System.Drawing.Size(59, 21)
        Me.TextBox2_8.TabIndex = 210
        Me.TextBox2_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HScrollBar2_15
        '
        Me.HScrollBar2_15.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar2_15.LargeChange = 1
        Me.HScrollBar2_15.Location = New System.Drawing.Point(55, 463)
        Me.HScrollBar2_15.Maximum = 32767
        Me.HScrollBar2_15.Minimum = -32768
        Me.HScrollBar2_15.Name = "HScrollBar2_15"
        Me.HScrollBar2_15.Size = New System.Drawing.Size(64, 21)
        Me.HScrollBar2_15.TabIndex = 209
        '
        'HScrollBar2_14
        '
        Me.HScrollBar2_14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar2_14.LargeChange = 1
        Me.HScrollBar2_14.Location = New System.Drawing.Point(55, 435)
        Me.HScrollBar2_14.Maximum = 32767
        Me.HScrollBar2_14.Minimum = -32768
        Me.HScrollBar2_14.Name = "HScrollBar2_14"
        Me.HScrollBar2_14.Size = New System.Drawing.Size(64, 21)
        Me.HScrollBar2_14.TabIndex = 208
        '
        'HScrollBar2_13
        '
        Me.HScrollBar2_13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar2_13.LargeChange = 1
        Me.HScrollBar2_13.Location = New System.Drawing.Point(56, 407)
        Me.HScrollBar2_13.Maximum = 32767
        Me.HScrollBar2_13.Minimum = -32768
        Me.HScrollBar2_13.Name = "HScrollBar2_13"
        Me.HScrollBar2_13.Size = New System.Drawing.Size(64, 21)
        Me.HScrollBar2_13.TabIndex = 207
        '
        'HScrollBar2_12
        '
        Me.HScrollBar2_12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar2_12.LargeChange = 1
        Me.HScrollBar2_12.Location = New System.Drawing.Point(56, 379)
        Me.HScrollBar2_12.Maximum = 32767
        Me.HScrollBar2_12.Minimum = -32768
        Me.HScrollBar2_12.Name = "HScrollBar2_12"
        Me.HScrollBar2_12.Size = New System.Drawing.Size(64, 21)
        Me.HScrollBar2_12.TabIndex = 202
        '
        'HScrollBar2_11
        '
        Me.HScrollBar2_11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar2_11.LargeChange = 1
        Me.HScrollBar2_11.Location = New System.Drawing.Point(56, 351)
        Me.HScrollBar2_11.Maximum = 32767
        Me.HScrollBar2_11.Minimum = -32768
        Me.HScrollBar2_11.Name = "HScrollBar2_11"
        Me.HScrollBar2_11.Size = New System.Drawing.Size(64, 21)
        Me.HScrollBar2_11.TabIndex = 206
        '
        'HScrollBar2_10
        '
        Me.HScrollBar2_10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar2_10.LargeChange = 1
        Me.HScrollBar2_10.Location = New System.Drawing.Point(56, 323)
        Me.HScrollBar2_10.Maximum = 32767
        Me.HScrollBar2_10.Minimum = -32768
        Me.HScrollBar2_10.Name = "HScrollBar2_10"
        Me.HScrollBar2_10.Size = New System.Drawing.Size(64, 21)
        Me.HScrollBar2_10.TabIndex = 205
        '
        'HScrollBar2_9
        '
        Me.HScrollBar2_9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar2_9.LargeChange = 1
        Me.HScrollBar2_9.Location = New System.Drawing.Point(55, 295)
        Me.HScrollBar2_9.Maximum = 32767
        Me.HScrollBar2_9.Minimum = -32768
        Me.HScrollBar2_9.Name = "HScrollBar2_9"
        Me.HScrollBar2_9.Size = New System.Drawing.Size(64, 21)
        Me.HScrollBar2_9.TabIndex = 204
        '
        'HScrollBar2_8
        '
        Me.HScrollBar2_8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar2_8.LargeChange = 1
        Me.HScrollBar2_8.Location = New System.Drawing.Point(56, 267)
        Me.HScrollBar2_8.Maximum = 32767
        Me.HScrollBar2_8.Minimum = -32768
        Me.HScrollBar2_8.Name = "HScrollBar2_8"
        Me.HScrollBar2_8.Size = New System.Drawing.Size(64, 21)
        Me.HScrollBar2_8.TabIndex = 203
        '
        'TextBox2_7
        '
        Me.TextBox2_7.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox2_7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2_7.Location = New System.Drawing.Point(126, 239)
        Me.TextBox2_7.Margin = New System.Windows.Forms.Padding(6, 3, 6, 3)
        Me.TextBox2_7.Name = "TextBox2_7"
        Me.TextBox2_7.ReadOnly = True
        Me.TextBox2_7.Size = New System.Drawing.Size(59, 21)
        Me.TextBox2_7.TabIndex = 201
        Me.TextBox2_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2_6
        '
        Me.TextBox2_6.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox2_6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2_6.Location = New System.Drawing.Point(126, 211)
        Me.TextBox2_6.Margin = New System.Windows.Forms.Padding(6, 3, 6, 3)
        Me.TextBox2_6.Name = "TextBox2_6"
        Me.TextBox2_6.ReadOnly = True
        Me.TextBox2_6.Size = New System.Drawing.Size(59, 21)
        Me.TextBox2_6.TabIndex = 200
        Me.TextBox2_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2_5
        '
        Me.TextBox2_5.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox2_5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2_5.Location = New System.Drawing.Point(126, 183)
        Me.TextBox2_5.Margin = New System.Windows.Forms.Padding(6, 3, 6, 3)
        Me.TextBox2_5.Name = "TextBox2_5"
        Me.TextBox2_5.ReadOnly = True
        Me.TextBox2_5.Size = New System.Drawing.Size(59, 21)
        Me.TextBox2_5.TabIndex = 199
        Me.TextBox2_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2_4
        '
        Me.TextBox2_4.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox2_4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2_4.Location = New System.Drawing.Point(126, 155)
        Me.TextBox2_4.Margin = New System.Windows.Forms.Padding(6, 3, 6, 3)
        Me.TextBox2_4.Name = "TextBox2_4"
        Me.TextBox2_4.ReadOnly = True
        Me.TextBox2_4.Size = New System.Drawing.Size(59, 21)
        Me.TextBox2_4.TabIndex = 198
        Me.TextBox2_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2_3
        '
        Me.TextBox2_3.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox2_3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2_3.Location = New System.Drawing.Point(126, 127)
        Me.TextBox2_3.Margin = New System.Windows.Forms.Padding(6, 3, 6, 3)
        Me.TextBox2_3.Name = "TextBox2_3"
        Me.TextBox2_3.ReadOnly = True
        Me.TextBox2_3.Size = New System.Drawing.Size(59, 21)
        Me.TextBox2_3.TabIndex = 197
        Me.TextBox2_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2_2
        '
        Me.TextBox2_2.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox2_2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2_2.Location = New System.Drawing.Point(126, 99)
        Me.TextBox2_2.Margin = New System.Windows.Forms.Padding(6, 3, 6, 3)
        Me.TextBox2_2.Name = "TextBox2_2"
        Me.TextBox2_2.ReadOnly = True
        Me.TextBox2_2.Size = New System.Drawing.Size(59, 21)
        Me.TextBox2_2.TabIndex = 196
        Me.TextBox2_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2_1
        '
        Me.TextBox2_1.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox2_1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2_1.Location = New System.Drawing.Point(126, 71)
        Me.TextBox2_1.Margin = New System.Windows.Forms.Padding(6, 3, 6, 3)
        Me.TextBox2_1.Name = "TextBox2_1"
        Me.TextBox2_1.ReadOnly = True
        Me.TextBox2_1.Size = New System.Drawing.Size(59, 21)
        Me.TextBox2_1.TabIndex = 195
        Me.TextBox2_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2_0
        '
        Me.TextBox2_0.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox2_0.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2_0.Location = New System.Drawing.Point(126, 43)
        Me.TextBox2_0.Margin = New System.Windows.Forms.Padding(6, 3, 6, 3)
        Me.TextBox2_0.Name = "TextBox2_0"
        Me.TextBox2_0.ReadOnly = True
        Me.TextBox2_0.Size = New System.Drawing.Size(59, 21)
        Me.TextBox2_0.TabIndex = 194
        Me.TextBox2_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HScrollBar2_7
        '
        Me.HScrollBar2_7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar2_7.LargeChange = 1
        Me.HScrollBar2_7.Location = New System.Drawing.Point(55, 240)
        Me.HScrollBar2_7.Maximum = 32767
        Me.HScrollBar2_7.Minimum = -32768
        Me.HScrollBar2_7.Name = "HScrollBar2_7"
        Me.HScrollBar2_7.Size = New System.Drawing.Size(64, 21)
        Me.HScrollBar2_7.TabIndex = 193
        '
        'HScrollBar2_6
        '
        Me.HScrollBar2_6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar2_6.LargeChange = 1
        Me.HScrollBar2_6.Location = New System.Drawing.Point(55, 212)
        Me.HScrollBar2_6.Maximum = 32767
        Me.HScrollBar2_6.Minimum = -32768
        Me.HScrollBar2_6.Name = "HScrollBar2_6"
        Me.HScrollBar2_6.Size = New System.Drawing.Size(64, 21)
        Me.HScrollBar2_6.TabIndex = 192
        '
        'HScrollBar2_5
        '
        Me.HScrollBar2_5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar2_5.LargeChange = 1
        Me.HScrollBar2_5.Location = New System.Drawing.Point(56, 184)
        Me.HScrollBar2_5.Maximum = 32767
        Me.HScrollBar2_5.Minimum = -32768
        Me.HScrollBar2_5.Name = "HScrollBar2_5"
        Me.HScrollBar2_5.Size = New System.Drawing.Size(64, 21)
        Me.HScrollBar2_5.TabIndex = 191
        '
        'HScrollBar2_4
        '
        Me.HScrollBar2_4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar2_4.LargeChange = 1
        Me.HScrollBar2_4.Location = New System.Drawing.Point(56, 156)
        Me.HScrollBar2_4.Maximum = 32767
        Me.HScrollBar2_4.Minimum = -32768
        Me.HScrollBar2_4.Name = "HScrollBar2_4"
        Me.HScrollBar2_4.Size = New System.Drawing.Size(64, 21)
        Me.HScrollBar2_4.TabIndex = 180
        '
        'HScrollBar2_3
        '
        Me.HScrollBar2_3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar2_3.LargeChange = 1
        Me.HScrollBar2_3.Location = New System.Drawing.Point(56, 128)
        Me.HScrollBar2_3.Maximum = 32767
        Me.HScrollBar2_3.Minimum = -32768
        Me.HScrollBar2_3.Name = "HScrollBar2_3"
        Me.HScrollBar2_3.Size = New System.Drawing.Size(64, 21)
        Me.HScrollBar2_3.TabIndex = 190
        '
        'HScrollBar2_2
        '
        Me.HScrollBar2_2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar2_2.LargeChange = 1
        Me.HScrollBar2_2.Location = New System.Drawing.Point(56, 100)
        Me.HScrollBar2_2.Maximum = 32767
        Me.HScrollBar2_2.Minimum = -32768
        Me.HScrollBar2_2.Name = "HScrollBar2_2"
        Me.HScrollBar2_2.Size = New System.Drawing.Size(64, 21)
        Me.HScrollBar2_2.TabIndex = 189
        '
        'HScrollBar2_1
        '
        Me.HScrollBar2_1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar2_1.LargeChange = 1
        Me.HScrollBar2_1.Location = New System.Drawing.Point(55, 70)
        Me.HScrollBar2_1.Maximum = 32767
        Me.HScrollBar2_1.Minimum = -32768
        Me.HScrollBar2_1.Name = "HScrollBar2_1"
        Me.HScrollBar2_1.Size = New System.Drawing.Size(64, 21)
        Me.HScrollBar2_1.TabIndex = 188
        '
        'HScrollBar2_0
        '
        Me.HScrollBar2_0.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar2_0.LargeChange = 1
        Me.HScrollBar2_0.Location = New System.Drawing.Point(56, 43)
        Me.HScrollBar2_0.Maximum = 32767
        Me.HScrollBar2_0.Minimum = -32768
        Me.HScrollBar2_0.Name = "HScrollBar2_0"
        Me.HScrollBar2_0.Size = New System.Drawing.Size(64, 21)
        Me.HScrollBar2_0.TabIndex = 187
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.TextBox3_15)
        Me.GroupBox1.Controls.Add(Me.TextBox3_14)
        Me.GroupBox1.Controls.Add(Me.TextBox3_13)
        Me.GroupBox1.Controls.Add(Me.TextBox3_12)
        Me.GroupBox1.Controls.Add(Me.TextBox3_11)
        Me.GroupBox1.Controls.Add(Me.TextBox3_10)
        Me.GroupBox1.Controls.Add(Me.TextBox3_9)
        Me.GroupBox1.Controls.Add(Me.TextBox3_8)
        Me.GroupBox1.Controls.Add(Me.TextBox3_7)
        Me.GroupBox1.Controls.Add(Me.TextBox3_6)
        Me.GroupBox1.Controls.Add(Me.TextBox3_5)
        Me.GroupBox1.Controls.Add(Me.TextBox3_4)
        Me.GroupBox1.Controls.Add(Me.TextBox3_3)
        Me.GroupBox1.Controls.Add(Me.TextBox3_2)
        Me.GroupBox1.Controls.Add(Me.TextBox3_1)
        Me.GroupBox1.Controls.Add(Me.TextBox3_0)
        Me.GroupBox1.Controls.Add(Me.AxiSwitchToggleX1_15)
        Me.GroupBox1.Controls.Add(Me.AxiSwitchToggleX1_14)
        Me.GroupBox1.Controls.Add(Me.AxiSwitchToggleX1_13)
        Me.GroupBox1.Controls.Add(Me.AxiSwitchToggleX1_12)
        Me.GroupBox1.Controls.Add(Me.AxiSwitchToggleX1_11)
        Me.GroupBox1.Controls.Add(Me.AxiSwitchToggleX1_10)
        Me.GroupBox1.Controls.Add(Me.AxiSwitchToggleX1_9)
        Me.GroupBox1.Controls.Add(Me.AxiSwitchToggleX1_8)
        Me.GroupBox1.Controls.Add(Me.AxiSwitchToggleX1_7)
        Me.GroupBox1.Controls.Add(Me.AxiSwitchToggleX1_6)
        Me.GroupBox1.Controls.Add(Me.AxiSwitchToggleX1_5)
        Me.GroupBox1.Controls.Add(Me.AxiSwitchToggleX1_4)
        Me.GroupBox1.Controls.Add(Me.AxiSwitchToggleX1_3)
        Me.GroupBox1.Controls.Add(Me.AxiSwitchToggleX1_2)
        Me.GroupBox1.Controls.Add(Me.AxiSwitchToggleX1_1)
        Me.GroupBox1.Controls.Add(Me.AxiSwitchToggleX1_0)
        Me.GroupBox1.Controls.Add(Me.TextBox1_15)
        Me.GroupBox1.Controls.Add(Me.TextBox1_14)
        Me.GroupBox1.Controls.Add(Me.TextBox1_13)
        Me.GroupBox1.Controls.Add(Me.TextBox1_12)
        Me.GroupBox1.Controls.Add(Me.TextBox1_11)
        Me.GroupBox1.Controls.Add(Me.TextBox1_10)
        Me.GroupBox1.Controls.Add(Me.TextBox1_9)
        Me.GroupBox1.Controls.Add(Me.TextBox1_8)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_15)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_14)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_13)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_12)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_11)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_10)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_9)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_8)
        Me.GroupBox1.Controls.Add(Me.TextBox1_7)
        Me.GroupBox1.Controls.Add(Me.TextBox1_6)
        Me.GroupBox1.Controls.Add(Me.TextBox1_5)
        Me.GroupBox1.Controls.Add(Me.TextBox1_4)
        Me.GroupBox1.Controls.Add(Me.TextBox1_3)
        Me.GroupBox1.Controls.Add(Me.TextBox1_2)
        Me.GroupBox1.Controls.Add(Me.TextBox1_1)
        Me.GroupBox1.Controls.Add(Me.TextBox1_0)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_7)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_6)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_5)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_4)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_3)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_2)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_1)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_0)
        Me.GroupBox1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(5, 1)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.GroupBox1.Size = New System.Drawing.Size(256, 495)
        Me.GroupBox1.TabIndex = 201
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Moneta"
        '
        'AxiSwitchToggleX1_15
        '
        Me.AxiSwitchToggleX1_15.CausesValidation = False
        Me.AxiSwitchToggleX1_15.Location = New System.Drawing.Point(194, 463)
        Me.AxiSwitchToggleX1_15.Name = "AxiSwitchToggleX1_15"
        Me.AxiSwitchToggleX1_15.OcxState = CType(resources.GetObject("AxiSwitchToggleX1_15.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxiSwitchToggleX1_15.Size = New System.Drawing.Size(36, 21)
        Me.AxiSwitchToggleX1_15.TabIndex = 233
        '
        'AxiSwitchToggleX1_14
        '
        Me.AxiSwitchToggleX1_14.CausesValidation = False
        Me.AxiSwitchToggleX1_14.Location = New System.Drawing.Point(194, 435)
        Me.AxiSwitchToggleX1_14.Name = "AxiSwitchToggleX1_14"
        Me.AxiSwitchToggleX1_14.OcxState = CType(resources.GetObject("AxiSwitchToggleX1_14.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxiSwitchToggleX1_14.Size = New System.Drawing.Size(36, 21)
        Me.AxiSwitchToggleX1_14.TabIndex = 232
        '
        'AxiSwitchToggleX1_13
        '
        Me.AxiSwitchToggleX1_13.CausesValidation = False
        Me.AxiSwitchToggleX1_13.Location = New System.Drawing.Point(194, 407)
        Me.AxiSwitchToggleX1_13.Name = "AxiSwitchToggleX1_13"
        Me.AxiSwitchToggleX1_13.OcxState = CType(resources.GetObject("AxiSwitchToggleX1_13.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxiSwitchToggleX1_13.Size = New System.Drawing.Size(36, 21)
        Me.AxiSwitchToggleX1_13.TabIndex = 231
        '
        'AxiSwitchToggleX1_12
        '
        Me.AxiSwitchToggleX1_12.CausesValidation = False
        Me.AxiSwitchToggleX1_12.Location = New System.Drawing.Point(194, 380)
        Me.AxiSwitchToggleX1_12.Name = "AxiSwitchToggleX1_12"
        Me.AxiSwitchToggleX1_12.OcxState = CType(resources.GetObject("AxiSwitchToggleX1_12.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxiSwitchToggleX1_12.Size = New System.Drawing.Size(36, 21)
        Me.AxiSwitchToggleX1_12.TabIndex = 230
        '
        'AxiSwitchToggleX1_11
        '
        Me.AxiSwitchToggleX1_11.CausesValidation = False
        Me.AxiSwitchToggleX1_11.Location = New System.Drawing.Point(194, 351)
        Me.AxiSwitchToggleX1_11.Name = "AxiSwitchToggleX1_11"
        Me.AxiSwitchToggleX1_11.OcxState = CType(resources.GetObject("AxiSwitchToggleX1_11.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxiSwitchToggleX1_11.Size = New System.Drawing.Size(36, 21)
        Me.AxiSwitchToggleX1_11.TabIndex = 229
        '
        'AxiSwitchToggleX1_10
        '
        Me.AxiSwitchToggleX1_10.CausesValidation = False
        Me.AxiSwitchToggleX1_10.Location = New System.Drawing.Point(194, 323)
        Me.AxiSwitchToggleX1_10.Name = "AxiSwitchToggleX1_10"
        Me.AxiSwitchToggleX1_10.OcxState = CType(resources.GetObject("AxiSwitchToggleX1_10.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxiSwitchToggleX1_10.Size = New System.Drawing.Size(36, 21)
        Me.AxiSwitchToggleX1_10.TabIndex = 228
        '
        'AxiSwitchToggleX1_9
        '
        Me.AxiSwitchToggleX1_9.CausesValidation = False
        Me.AxiSwitchToggleX1_9.Location = New System.Drawing.Point(194, 295)
        Me.AxiSwitchToggleX1_9.Name = "AxiSwitchToggleX1_9"
        Me.AxiSwitchToggleX1_9.OcxState = CType(resources.GetObject("AxiSwitchToggleX1_9.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxiSwitchToggleX1_9.Size = New System.Drawing.Size(36, 21)
        Me.AxiSwitchToggleX1_9.TabIndex = 227
        '
        'AxiSwitchToggleX1_8
        '
        Me.AxiSwitchToggleX1_8.CausesValidation = False
        Me.AxiSwitchToggleX1_8.Location = New System.Drawing.Point(194, 268)
        Me.AxiSwitchToggleX1_8.Name = "AxiSwitchToggleX1_8"
        Me.AxiSwitchToggleX1_8.OcxState = CType(resources.GetObject("AxiSwitchToggleX1_8.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxiSwitchToggleX1_8.Size = New System.Drawing.Size(36, 21)
        Me.AxiSwitchToggleX1_8.TabIndex = 226
        '
        'AxiSwitchToggleX1_7
        '
        Me.AxiSwitchToggleX1_7.CausesValidation = False
        Me.AxiSwitchToggleX1_7.Location = New System.Drawing.Point(194, 240)
        Me.AxiSwitchToggleX1_7.Name = "AxiSwitchToggleX1_7"
        Me.AxiSwitchToggleX1_7.OcxState = CType(resources.GetObject("AxiSwitchToggleX1_7.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxiSwitchToggleX1_7.Size = New System.Drawing.Size(36, 21)
        Me.AxiSwitchToggleX1_7.TabIndex = 225
        '
        'AxiSwitchToggleX1_6
        '
        Me.AxiSwitchToggleX1_6.CausesValidation = False
        Me.AxiSwitchToggleX1_6.Location = New System.Drawing.Point(194, 212)
        Me.AxiSwitchToggleX1_6.Name = "AxiSwitchToggleX1_6"
        Me.AxiSwitchToggleX1_6.OcxState = CType(resources.GetObject("AxiSwitchToggleX1_6.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxiSwitchToggleX1_6.Size = New System.Drawing.Size(36, 21)
        Me.AxiSwitchToggleX1_6.TabIndex = 224
        '
        'AxiSwitchToggleX1_5
        '
        Me.AxiSwitchToggleX1_5.CausesValidation = False
        Me.AxiSwitchToggleX1_5.Location = New System.Drawing.Point(194, 183)
        Me.AxiSwitchToggleX1_5.Name = "AxiSwitchToggleX1_5"
        Me.AxiSwitchToggleX1_5.OcxState = CType(resources.GetObject("AxiSwitchToggleX1_5.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxiSwitchToggleX1_5.Size = New System.Drawing.Size(36, 21)
        Me.AxiSwitchToggleX1_5.TabIndex = 223
        '
        'AxiSwitchToggleX1_4
        '
        Me.AxiSwitchToggleX1_4.CausesValidation = False
        Me.AxiSwitchToggleX1_4.Location = New System.Drawing.Point(194, 153)
        Me.AxiSwitchToggleX1_4.Name = "AxiSwitchToggleX1_4"
        Me.AxiSwitchToggleX1_4.OcxState = CType(resources.GetObject("AxiSwitchToggleX1_4.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxiSwitchToggleX1_4.Size = New System.Drawing.Size(36, 21)
        Me.AxiSwitchToggleX1_4.TabIndex = 222
        '
        'AxiSwitchToggleX1_3
        '
        Me.AxiSwitchToggleX1_3.CausesValidation = False
        Me.AxiSwitchToggleX1_3.Location = New System.Drawing.Point(194, 126)
        Me.AxiSwitchToggleX1_3.Name = "AxiSwitchToggleX1_3"
        Me.AxiSwitchToggleX1_3.OcxState = CType(resources.GetObject("AxiSwitchToggleX1_3.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxiSwitchToggleX1_3.Size = New System.Drawing.Size(36, 21)
        Me.AxiSwitchToggleX1_3.TabIndex = 221
        '
        'AxiSwitchToggleX1_2
        '
        Me.AxiSwitchToggleX1_2.CausesValidation = False
        Me.AxiSwitchToggleX1_2.Location = New System.Drawing.Point(194, 99)
        Me.AxiSwitchToggleX1_2.Name = "AxiSwitchToggleX1_2"
        Me.AxiSwitchToggleX1_2.OcxState = CType(resources.GetObject("AxiSwitchToggleX1_2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxiSwitchToggleX1_2.Size = New System.Drawing.Size(36, 21)
        Me.AxiSwitchToggleX1_2.TabIndex = 220
        '
        'AxiSwitchToggleX1_1
        '
        Me.AxiSwitchToggleX1_1.CausesValidation = False
        Me.AxiSwitchToggleX1_1.Location = New System.Drawing.Point(194, 71)
        Me.AxiSwitchToggleX1_1.Name = "AxiSwitchToggleX1_1"
        Me.AxiSwitchToggleX1_1.OcxState = CType(resources.GetObject("AxiSwitchToggleX1_1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxiSwitchToggleX1_1.Size = New System.Drawing.Size(36, 21)
        Me.AxiSwitchToggleX1_1.TabIndex = 219
        '
        'AxiSwitchToggleX1_0
        '
        Me.AxiSwitchToggleX1_0.CausesValidation = False
        Me.AxiSwitchToggleX1_0.Location = New System.Drawing.Point(194, 43)
        Me.AxiSwitchToggleX1_0.Name = "AxiSwitchToggleX1_0"
        Me.AxiSwitchToggleX1_0.OcxState = CType(resources.GetObject("AxiSwitchToggleX1_0.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxiSwitchToggleX1_0.Size = New System.Drawing.Size(36, 21)
        Me.AxiSwitchToggleX1_0.TabIndex = 218
        '
        'TextBox1_15
        '
        Me.TextBox1_15.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1_15.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1_15.Location = New System.Drawing.Point(126, 463)
        Me.TextBox1_15.Margin = New System.Windows.Forms.Padding(6, 3, 6, 3)
        Me.TextBox1_15.Name = "TextBox1_15"
        Me.TextBox1_15.ReadOnly = True
        Me.TextBox1_15.Size = New System.Drawing.Size(59, 21)
        Me.TextBox1_15.TabIndex = 217
        Me.TextBox1_15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1_14
        '
        Me.TextBox1_14.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1_14.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1_14.Location = New System.Drawing.Point(126, 435)
        Me.TextBox1_14.Margin = New System.Windows.Forms.Padding(6, 3, 6, 3)
        Me.TextBox1_14.Name = "TextBox1_14"
        Me.TextBox1_14.ReadOnly = True
        Me.TextBox1_14.Size = New System.Drawing.Size(59, 21)
        Me.TextBox1_14.TabIndex = 216
        Me.TextBox1_14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1_13
        '
        Me.TextBox1_13.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1_13.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1_13.Location = New System.Drawing.Point(126, 407)
        Me.TextBox1_13.Margin = New System.Windows.Forms.Padding(6, 3, 6, 3)
        Me.TextBox1_13.Name = "TextBox1_13"
        Me.TextBox1_13.ReadOnly = True
        Me.TextBox1_13.Size = New System.Drawing.Size(59, 21)
        Me.TextBox1_13.TabIndex = 215
        Me.TextBox1_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1_12
        '
        Me.TextBox1_12.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1_12.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1_12.Location = New System.Drawing.Point(126, 379)
        Me.TextBox1_12.Margin = New System.Windows.Forms.Padding(6, 3, 6, 3)
        Me.TextBox1_12.Name = "TextBox1_12"
        Me.TextBox1_12.ReadOnly = True
        Me.TextBox1_12.Size = New System.Drawing.Size(59, 21)
        Me.TextBox1_12.TabIndex = 214
        Me.TextBox1_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1_11
        '
        Me.TextBox1_11.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1_11.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1_11.Location = New System.Drawing.Point(126, 351)
        Me.TextBox1_11.Margin = New System.Windows.Forms.Padding(6, 3, 6, 3)
        Me.TextBox1_11.Name = "TextBox1_11"
        Me.TextBox1_11.ReadOnly = True
        Me.TextBox1_11.Size = New System.Drawing.Size(59, 21)
        Me.TextBox1_11.TabIndex = 213
        Me.TextBox1_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1_10
        '
        Me.TextBox1_10.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1_10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1_10.Location = New System.Drawing.Point(126, 323)
        Me.TextBox1_10.Margin = New System.Windows.Forms.Padding(6, 3, 6, 3)
        Me.TextBox1_10.Name = "TextBox1_10"
        Me.TextBox1_10.ReadOnly = True
        Me.TextBox1_10.Size = New System.Drawing.Size(59, 21)
        Me.TextBox1_10.TabIndex = 212
        Me.TextBox1_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1_9
        '
        Me.TextBox1_9.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1_9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1_9.Location = New System.Drawing.Point(126, 295)
        Me.TextBox1_9.Margin = New System.Windows.Forms.Padding(6, 3, 6, 3)
        Me.TextBox1_9.Name = "TextBox1_9"
        Me.TextBox1_9.ReadOnly = True
        Me.TextBox1_9.Size = New System.Drawing.Size(59, 21)
        Me.TextBox1_9.TabIndex = 211
        Me.TextBox1_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1_8
        '
        Me.TextBox1_8.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1_8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1_8.Location = New System.Drawing.Point(126, 267)
        Me.TextBox1_8.Margin = New System.Windows.Forms.Padding(6, 3, 6, 3)
        Me.TextBox1_8.Name = "TextBox1_8"
        Me.TextBox1_8.ReadOnly = True
        Me.TextBox1_8.Size = New System.Drawing.Size(59, 21)
        Me.TextBox1_8.TabIndex = 210
        Me.TextBox1_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HScrollBar1_15
        '
        Me.HScrollBar1_15.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar1_15.LargeChange = 1
        Me.HScrollBar1_15.Location = New System.Drawing.Point(55, 464)
        Me.HScrollBar1_15.Maximum = 32767
        Me.HScrollBar1_15.Minimum = -32768
        Me.HScrollBar1_15.Name = "HScrollBar1_15"
        Me.HScrollBar1_15.Size = New System.Drawing.Size(64, 21)
        Me.HScrollBar1_15.TabIndex = 209
        '
        'HScrollBar1_14
        '
        Me.HScrollBar1_14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar1_14.LargeChange = 1
        Me.HScrollBar1_14.Location = New System.Drawing.Point(55, 436)
        Me.HScrollBar1_14.Maximum = 32767
        Me.HScrollBar1_14.Minimum = -32768
        Me.HScrollBar1_14.Name = "HScrollBar1_14"
        Me.HScrollBar1_14.Size = New System.Drawing.Size(64, 21)
        Me.HScrollBar1_14.TabIndex = 208
        '
        'HScrollBar1_13
        '
        Me.HScrollBar1_13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar1_13.LargeChange = 1
        Me.HScrollBar1_13.Location = New System.Drawing.Point(56, 408)
        Me.HScrollBar1_13.Maximum = 32767
        Me.HScrollBar1_13.Minimum = -32768
        Me.HScrollBar1_13.Name = "HScrollBar1_13"
        Me.HScrollBar1_13.Size = New System.Drawing.Size(64, 21)
        Me.HScrollBar1_13.TabIndex = 207
        '
        'HScrollBar1_12
        '
        Me.HScrollBar1_12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar1_12.LargeChange = 1
        Me.HScrollBar1_12.Location = New System.Drawing.Point(56, 380)
        Me.HScrollBar1_12.Maximum = 32767
        Me.HScrollBar1_12.Minimum = -32768
        Me.HScrollBar1_12.Name = "HScrollBar1_12"
        Me.HScrollBar1_12.Size = New System.Drawing.Size(64, 21)
        Me.HScrollBar1_12.TabIndex = 202
        '
        'HScrollBar1_11
        '
        Me.HScrollBar1_11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar1_11.LargeChange = 1
        Me.HScrollBar1_11.Location = New System.Drawing.Point(56, 352)
        Me.HScrollBar1_11.Maximum = 32767
        Me.HScrollBar1_11.Minimum = -32768
        Me.HScrollBar1_11.Name = "HScrollBar1_11"
        Me.HScrollBar1_11.Size = New System.Drawing.Size(64, 21)
        Me.HScrollBar1_11.TabIndex = 206
        '
        'HScrollBar1_10
        '
        Me.HScrollBar1_10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar1_10.LargeChange = 1
        Me.HScrollBar1_10.Location = New System.Drawing.Point(56, 324)
        Me.HScrollBar1_10.Maximum = 32767
        Me.HScrollBar1_10.Minimum = -32768
        Me.HScrollBar1_10.Name = "HScrollBar1_10"
        Me.HScrollBar1_10.Size = New System.Drawing.Size(64, 21)
        Me.HScrollBar1_10.TabIndex = 205
        '
        'HScrollBar1_9
        '
        Me.HScrollBar1_9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar1_9.LargeChange = 1
        Me.HScrollBar1_9.Location = New System.Drawing.Point(55, 294)
        Me.HScrollBar1_9.Maximum = 32767
        Me.HScrollBar1_9.Minimum = -32768
        Me.HScrollBar1_9.Name = "HScrollBar1_9"
        Me.HScrollBar1_9.Size = New System.Drawing.Size(64, 21)
        Me.HScrollBar1_9.TabIndex = 204
        '
        'HScrollBar1_8
        '
        Me.HScrollBar1_8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar1_8.LargeChange = 1
        Me.HScrollBar1_8.Location = New System.Drawing.Point(56, 267)
        Me.HScrollBar1_8.Maximum = 32767
        Me.HScrollBar1_8.Minimum = -32768
        Me.HScrollBar1_8.Name = "HScrollBar1_8"
        Me.HScrollBar1_8.Size = New System.Drawing.Size(64, 21)
        Me.HScrollBar1_8.TabIndex = 203
        '
        'TextBox1_7
        '
        Me.TextBox1_7.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1_7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1_7.Location = New System.Drawing.Point(126, 239)
        Me.TextBox1_7.Margin = New System.Windows.Forms.Padding(6, 3, 6, 3)
        Me.TextBox1_7.Name = "TextBox1_7"
        Me.TextBox1_7.ReadOnly = True
        Me.TextBox1_7.Size = New System.Drawing.Size(59, 21)
        Me.TextBox1_7.TabIndex = 201
        Me.TextBox1_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1_6
        '
        Me.TextBox1_6.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1_6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1_6.Location = New System.Drawing.Point(126, 211)
        Me.TextBox1_6.Margin = New System.Windows.Forms.Padding(6, 3, 6, 3)
        Me.TextBox1_6.Name = "TextBox1_6"
        Me.TextBox1_6.ReadOnly = True
        Me.TextBox1_6.Size = New System.Drawing.Size(59, 21)
        Me.TextBox1_6.TabIndex = 200
        Me.TextBox1_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1_5
        '
        Me.TextBox1_5.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1_5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1_5.Location = New System.Drawing.Point(126, 183)
        Me.TextBox1_5.Margin = New System.Windows.Forms.Padding(6, 3, 6, 3)
        Me.TextBox1_5.Name = "TextBox1_5"
        Me.TextBox1_5.ReadOnly = True
        Me.TextBox1_5.Size = New System.Drawing.Size(59, 21)
        Me.TextBox1_5.TabIndex = 199
        Me.TextBox1_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1_4
        '
        Me.TextBox1_4.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1_4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1_4.Location = New System.Drawing.Point(126, 155)
        Me.TextBox1_4.Margin = New System.Windows.Forms.Padding(6, 3, 6, 3)
        Me.TextBox1_4.Name = "TextBox1_4"
        Me.TextBox1_4.ReadOnly = True
        Me.TextBox1_4.Size = New System.Drawing.Size(59, 21)
        Me.TextBox1_4.TabIndex = 198
        Me.TextBox1_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1_3
        '
        Me.TextBox1_3.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1_3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1_3.Location = New System.Drawing.Point(126, 127)
        Me.TextBox1_3.Margin = New System.Windows.Forms.Padding(6, 3, 6, 3)
        Me.TextBox1_3.Name = "TextBox1_3"
        Me.TextBox1_3.ReadOnly = True
        Me.TextBox1_3.Size = New System.Drawing.Size(59, 21)
        Me.TextBox1_3.TabIndex = 197
        Me.TextBox1_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1_2
        '
        Me.TextBox1_2.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1_2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1_2.Location = New System.Drawing.Point(126, 99)
        Me.TextBox1_2.Margin = New System.Windows.Forms.Padding(6, 3, 6, 3)
        Me.TextBox1_2.Name = "TextBox1_2"
        Me.TextBox1_2.ReadOnly = True
        Me.TextBox1_2.Size = New System.Drawing.Size(59, 21)
        Me.TextBox1_2.TabIndex = 196
        Me.TextBox1_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1_1
        '
        Me.TextBox1_1.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1_1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1_1.Location = New System.Drawing.Point(126, 71)
        Me.TextBox1_1.Margin = New System.Windows.Forms.Padding(6, 3, 6, 3)
        Me.TextBox1_1.Name = "TextBox1_1"
        Me.TextBox1_1.ReadOnly = True
        Me.TextBox1_1.Size = New System.Drawing.Size(59, 21)
        Me.TextBox1_1.TabIndex = 195
        Me.TextBox1_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1_0
        '
        Me.TextBox1_0.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1_0.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1_0.Location = New System.Drawing.Point(126, 43)
        Me.TextBox1_0.Margin = New System.Windows.Forms.Padding(6, 3, 6, 3)
        Me.TextBox1_0.Name = "TextBox1_0"
        Me.TextBox1_0.ReadOnly = True
        Me.TextBox1_0.Size = New System.Drawing.Size(59, 21)
        Me.TextBox1_0.TabIndex = 194
        Me.TextBox1_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HScrollBar1_7
        '
        Me.HScrollBar1_7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar1_7.LargeChange = 1
        Me.HScrollBar1_7.Location = New System.Drawing.Point(55, 240)
        Me.HScrollBar1_7.Maximum = 32767
        Me.HScrollBar1_7.Minimum = -32768
        Me.HScrollBar1_7.Name = "HScrollBar1_7"
        Me.HScrollBar1_7.Size = New System.Drawing.Size(64, 21)
        Me.HScrollBar1_7.TabIndex = 193
        '
        'HScrollBar1_6
        '
        Me.HScrollBar1_6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar1_6.LargeChange = 1
        Me.HScrollBar1_6.Location = New System.Drawing.Point(55, 212)
        Me.HScrollBar1_6.Maximum = 32767
        Me.HScrollBar1_6.Minimum = -32768
        Me.HScrollBar1_6.Name = "HScrollBar1_6"
        Me.HScrollBar1_6.Size = New System.Drawing.Size(64, 21)
        Me.HScrollBar1_6.TabIndex = 192
        '
        'HScrollBar1_5
        '
        Me.HScrollBar1_5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar1_5.LargeChange = 1
        Me.HScrollBar1_5.Location = New System.Drawing.Point(56, 184)
        Me.HScrollBar1_5.Maximum = 32767
        Me.HScrollBar1_5.Minimum = -32768
        Me.HScrollBar1_5.Name = "HScrollBar1_5"
        Me.HScrollBar1_5.Size = New System.Drawing.Size(64, 21)
        Me.HScrollBar1_5.TabIndex = 191
        '
        'HScrollBar1_4
        '
        Me.HScrollBar1_4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar1_4.LargeChange = 1
        Me.HScrollBar1_4.Location = New System.Drawing.Point(56, 156)
        Me.HScrollBar1_4.Maximum = 32767
        Me.HScrollBar1_4.Minimum = -32768
        Me.HScrollBar1_4.Name = "HScrollBar1_4"
        Me.HScrollBar1_4.Size = New System.Drawing.Size(64, 21)
        Me.HScrollBar1_4.TabIndex = 180
        '
        'HScrollBar1_3
        '
        Me.HScrollBar1_3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar1_3.LargeChange = 1
        Me.HScrollBar1_3.Location = New System.Drawing.Point(56, 128)
        Me.HScrollBar1_3.Maximum = 32767
        Me.HScrollBar1_3.Minimum = -32768
        Me.HScrollBar1_3.Name = "HScrollBar1_3"
        Me.HScrollBar1_3.Size = New System.Drawing.Size(64, 21)
        Me.HScrollBar1_3.TabIndex = 190
        '
        'HScrollBar1_2
        '
        Me.HScrollBar1_2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar1_2.LargeChange = 1
        Me.HScrollBar1_2.Location = New System.Drawing.Point(56, 100)
        Me.HScrollBar1_2.Maximum = 32767
        Me.HScrollBar1_2.Minimum = -32768
        Me.HScrollBar1_2.Name = "HScrollBar1_2"
        Me.HScrollBar1_2.Size = New System.Drawing.Size(64, 21)
        Me.HScrollBar1_2.TabIndex = 189
        '
        'HScrollBar1_1
        '
        Me.HScrollBar1_1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar1_1.LargeChange = 1
        Me.HScrollBar1_1.Location = New System.Drawing.Point(55, 70)
        Me.HScrollBar1_1.Maximum = 32767
        Me.HScrollBar1_1.Minimum = -32768
        Me.HScrollBar1_1.Name = "HScrollBar1_1"
        Me.HScrollBar1_1.Size = New System.Drawing.Size(64, 21)
        Me.HScrollBar1_1.TabIndex = 188
        '
        'HScrollBar1_0
        '
        Me.HScrollBar1_0.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar1_0.LargeChange = 1
        Me.HScrollBar1_0.Location = New System.Drawing.Point(56, 43)
        Me.HScrollBar1_0.Maximum = 32767
        Me.HScrollBar1_0.Minimum = -32768
        Me.HScrollBar1_0.Name = "HScrollBar1_0"
        Me.HScrollBar1_0.Size = New System.Drawing.Size(64, 21)
        Me.HScrollBar1_0.TabIndex = 187
        '
        'Slabel1
        '
        Me.Slabel1.BackColor = System.Drawing.Color.Red
        Me.Slabel1.Location = New System.Drawing.Point(535, 9)
        Me.Slabel1.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Slabel1.Name = "Slabel1"
        Me.Slabel1.Size = New System.Drawing.Size(18, 17)
        Me.Slabel1.TabIndex = 229
        Me.Slabel1.Visible = False
        '
        'Timer1
        '
        '
        'Slabel0
        '
        Me.Slabel0.BackColor = System.Drawing.Color.Red
        Me.Slabel0.Location = New System.Drawing.Point(535, 30)
        Me.Slabel0.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Slabel0.Name = "Slabel0"
        Me.Slabel0.Size = New System.Drawing.Size(18, 17)
        Me.Slabel0.TabIndex = 228
        Me.Slabel0.Visible = False
        '
        'TextBox3_0
        '
        Me.TextBox3_0.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox3_0.Location = New System.Drawing.Point(29, 43)
        Me.TextBox3_0.Margin = New System.Windows.Forms.Padding(6, 3, 6, 3)
        Me.TextBox3_0.Name = "TextBox3_0"
        Me.TextBox3_0.ReadOnly = True
        Me.TextBox3_0.Size = New System.Drawing.Size(21, 21)
        Me.TextBox3_0.TabIndex = 234
        Me.TextBox3_0.Text = "1"
        Me.TextBox3_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3_1
        '
        Me.TextBox3_1.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox3_1.Location = New System.Drawing.Point(29, 71)
        Me.TextBox3_1.Margin = New System.Windows.Forms.Padding(6, 3, 6, 3)
        Me.TextBox3_1.Name = "TextBox3_1"
        Me.TextBox3_1.ReadOnly = True
        Me.TextBox3_1.Size = New System.Drawing.Size(21, 21)
        Me.TextBox3_1.TabIndex = 235
        Me.TextBox3_1.Text = "2"
        Me.TextBox3_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3_2
        '
        Me.TextBox3_2.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox3_2.Location = New System.Drawing.Point(29, 99)
        Me.TextBox3_2.Margin = New System.Windows.Forms.Padding(6, 3, 6, 3)
        Me.TextBox3_2.Name = "TextBox3_2"
        Me.TextBox3_2.ReadOnly = True
        Me.TextBox3_2.Size = New System.Drawing.Size(21, 21)
        Me.TextBox3_2.TabIndex = 236
        Me.TextBox3_2.Text = "3"
        Me.TextBox3_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3_3
        '
        Me.TextBox3_3.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox3_3.Location = New System.Drawing.Point(29, 127)
        Me.TextBox3_3.Margin = New System.Windows.Forms.Padding(6, 3, 6, 3)
        Me.TextBox3_3.Name = "TextBox3_3"
        Me.TextBox3_3.ReadOnly = True
        Me.TextBox3_3.Size = New System.Drawing.Size(21, 21)
        Me.TextBox3_3.TabIndex = 237
        Me.TextBox3_3.Text = "4"
        Me.TextBox3_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3_4
        '
        Me.TextBox3_4.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox3_4.Location = New System.Drawing.Point(29, 155)
        Me.TextBox3_4.Margin = New System.Windows.Forms.Padding(6, 3, 6, 3)
        Me.TextBox3_4.Name = "TextBox3_4"
        Me.TextBox3_4.ReadOnly = True
        Me.TextBox3_4.Size = New System.Drawing.Size(21, 21)
        Me.TextBox3_4.TabIndex = 238
        Me.TextBox3_4.Text = "5"
        Me.TextBox3_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3_5
        '
        Me.TextBox3_5.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox3_5.Location = New System.Drawing.Point(29, 183)
        Me.TextBox3_5.Margin = New System.Windows.Forms.Padding(6, 3, 6, 3)
        Me.TextBox3_5.Name = "TextBox3_5"
        Me.TextBox3_5.ReadOnly = True
        Me.TextBox3_5.Size = New System.Drawing.Size(21, 21)
        Me.TextBox3_5.TabIndex = 239
        Me.TextBox3_5.Text = "6"
        Me.TextBox3_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3_6
        '
        Me.TextBox3_6.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox3_6.Location = New System.Drawing.Point(29, 211)
        Me.TextBox3_6.Margin = New System.Windows.Forms.Padding(6, 3, 6, 3)
        Me.TextBox3_6.Name = "TextBox3_6"
        Me.TextBox3_6.ReadOnly = True
        Me.TextBox3_6.Size = New System.Drawing.Size(21, 21)
        Me.TextBox3_6.TabIndex = 240
        Me.TextBox3_6.Text = "7"
        Me.TextBox3_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3_7
        '
        Me.TextBox3_7.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox3_7.Location = New System.Drawing.Point(28, 239)
        Me.TextBox3_7.Margin = New System.Windows.Forms.Padding(6, 3, 6, 3)
        Me.TextBox3_7.Name = "TextBox3_7"
        Me.TextBox3_7.ReadOnly = True
        Me.TextBox3_7.Size = New System.Drawing.Size(21, 21)
        Me.TextBox3_7.TabIndex = 241
        Me.TextBox3_7.Text = "8"
        Me.TextBox3_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3_8
        '
        Me.TextBox3_8.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox3_8.Location = New System.Drawing.Point(29, 267)
        Me.TextBox3_8.Margin = New System.Windows.Forms.Padding(6, 3, 6, 3)
        Me.TextBox3_8.Name = "TextBox3_8"
        Me.TextBox3_8.ReadOnly = True
        Me.TextBox3_8.Size = New System.Drawing.Size(21, 21)
        Me.TextBox3_8.TabIndex = 242
        Me.TextBox3_8.Text = "9"
        Me.TextBox3_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3_9
        '
        Me.TextBox3_9.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox3_9.Location = New System.Drawing.Point(28, 295)
        Me.TextBox3_9.Margin = New System.Windows.Forms.Padding(6, 3, 6, 3)
        Me.TextBox3_9.Name = "TextBox3_9"
        Me.TextBox3_9.ReadOnly = True
        Me.TextBox3_9.Size = New System.Drawing.Size(21, 21)
        Me.TextBox3_9.TabIndex = 243
        Me.TextBox3_9.Text = "10"
        Me.TextBox3_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3_10
        '
        Me.TextBox3_10.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox3_10.Location = New System.Drawing.Point(29, 323)
        Me.TextBox3_10.Margin = New System.Windows.Forms.Padding(6, 3, 6, 3)
        Me.TextBox3_10.Name = "TextBox3_10"
        Me.TextBox3_10.ReadOnly = True
        Me.TextBox3_10.Size = New System.Drawing.Size(21, 21)
        Me.TextBox3_10.TabIndex = 244
        Me.TextBox3_10.Text = "11"
        Me.TextBox3_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3_11
        '
        Me.TextBox3_11.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox3_11.Location = New System.Drawing.Point(28, 351)
        Me.TextBox3_11.Margin = New System.Windows.Forms.Padding(6, 3, 6, 3)
        Me.TextBox3_11.Name = "TextBox3_11"
        Me.TextBox3_11.ReadOnly = True
        Me.TextBox3_11.Size = New System.Drawing.Size(21, 21)
        Me.TextBox3_11.TabIndex = 245
        Me.TextBox3_11.Text = "12"
        Me.TextBox3_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3_12
        '
        Me.TextBox3_12.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox3_12.Location = New System.Drawing.Point(28, 379)
        Me.TextBox3_12.Margin = New System.Windows.Forms.Padding(6, 3, 6, 3)
        Me.TextBox3_12.Name = "TextBox3_12"
        Me.TextBox3_12.ReadOnly = True
        Me.TextBox3_12.Size = New System.Drawing.Size(21, 21)
        Me.TextBox3_12.TabIndex = 246
        Me.TextBox3_12.Text = "13"
        Me.TextBox3_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3_13
        '
        Me.TextBox3_13.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox3_13.Location = New System.Drawing.Point(28, 407)
        Me.TextBox3_13.Margin = New System.Windows.Forms.Padding(6, 3, 6, 3)
        Me.TextBox3_13.Name = "TextBox3_13"
        Me.TextBox3_13.ReadOnly = True
        Me.TextBox3_13.Size = New System.Drawing.Size(21, 21)
        Me.TextBox3_13.TabIndex = 247
        Me.TextBox3_13.Text = "14"
        Me.TextBox3_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3_14
        '
        Me.TextBox3_14.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox3_14.Location = New System.Drawing.Point(28, 435)
        Me.TextBox3_14.Margin = New System.Windows.Forms.Padding(6, 3, 6, 3)
        Me.TextBox3_14.Name = "TextBox3_14"
        Me.TextBox3_14.ReadOnly = True
        Me.TextBox3_14.Size = New System.Drawing.Size(21, 21)
        Me.TextBox3_14.TabIndex = 248
        Me.TextBox3_14.Text = "15"
        Me.TextBox3_14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3_15
        '
        Me.TextBox3_15.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox3_15.Location = New System.Drawing.Point(28, 463)
        Me.TextBox3_15.Margin = New System.Windows.Forms.Padding(6, 3, 6, 3)
        Me.TextBox3_15.Name = "TextBox3_15"
        Me.TextBox3_15.ReadOnly = True
        Me.TextBox3_15.Size = New System.Drawing.Size(21, 21)
        Me.TextBox3_15.TabIndex = 249
        Me.TextBox3_15.Text = "16"
        Me.TextBox3_15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox4_15
        '
        Me.TextBox4_15.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox4_15.Location = New System.Drawing.Point(28, 463)
        Me.TextBox4_15.Margin = New System.Windows.Forms.Padding(6, 3, 6, 3)
        Me.TextBox4_15.Name = "TextBox4_15"
        Me.TextBox4_15.ReadOnly = True
        Me.TextBox4_15.Size = New System.Drawing.Size(21, 21)
        Me.TextBox4_15.TabIndex = 265
        Me.TextBox4_15.Text = "16"
        Me.TextBox4_15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox4_14
        '
        Me.TextBox4_14.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox4_14.Location = New System.Drawing.Point(28, 435)
        Me.TextBox4_14.Margin = New System.Windows.Forms.Padding(6, 3, 6, 3)
        Me.TextBox4_14.Name = "TextBox4_14"
        Me.TextBox4_14.ReadOnly = True
        Me.TextBox4_14.Size = New System.Drawing.Size(21, 21)
        Me.TextBox4_14.TabIndex = 264
        Me.TextBox4_14.Text = "15"
        Me.TextBox4_14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox4_13
        '
        Me.TextBox4_13.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox4_13.Location = New System.Drawing.Point(28, 407)
        Me.TextBox4_13.Margin = New System.Windows.Forms.Padding(6, 3, 6, 3)
        Me.TextBox4_13.Name = "TextBox4_13"
        Me.TextBox4_13.ReadOnly = True
        Me.TextBox4_13.Size = New System.Drawing.Size(21, 21)
        Me.TextBox4_13.TabIndex = 263
        Me.TextBox4_13.Text = "14"
        Me.TextBox4_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox4_12
        '
        Me.TextBox4_12.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox4_12.Location = New System.Drawing.Point(28, 379)
        Me.TextBox4_12.Margin = New System.Windows.Forms.Padding(6, 3, 6, 3)
        Me.TextBox4_12.Name = "TextBox4_12"
        Me.TextBox4_12.ReadOnly = True
        Me.TextBox4_12.Size = New System.Drawing.Size(21, 21)
        Me.TextBox4_12.TabIndex = 262
        Me.TextBox4_12.Text = "13"
        Me.TextBox4_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox4_11
        '
        Me.TextBox4_11.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox4_11.Location = New System.Drawing.Point(28, 351)
        Me.TextBox4_11.Margin = New System.Windows.Forms.Padding(6, 3, 6, 3)
        Me.TextBox4_11.Name = "TextBox4_11"
        Me.TextBox4_11.ReadOnly = True
        Me.TextBox4_11.Size = New System.Drawing.Size(21, 21)
        Me.TextBox4_11.TabIndex = 261
        Me.TextBox4_11.Text = "12"
        Me.TextBox4_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox4_10
        '
        Me.TextBox4_10.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox4_10.Location = New System.Drawing.Point(29, 323)
        Me.TextBox4_10.Margin = New System.Windows.Forms.Padding(6, 3, 6, 3)
        Me.TextBox4_10.Name = "TextBox4_10"
        Me.TextBox4_10.ReadOnly = True
        Me.TextBox4_10.Size = New System.Drawing.Size(21, 21)
        Me.TextBox4_10.TabIndex = 260
        Me.TextBox4_10.Text = "11"
        Me.TextBox4_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox4_9
        '
        Me.TextBox4_9.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox4_9.Location = New System.Drawing.Point(28, 295)
        Me.TextBox4_9.Margin = New System.Windows.Forms.Padding(6, 3, 6, 3)
        Me.TextBox4_9.Name = "TextBox4_9"
        Me.TextBox4_9.ReadOnly = True
        Me.TextBox4_9.Size = New System.Drawing.Size(21, 21)
        Me.TextBox4_9.TabIndex = 259
        Me.TextBox4_9.Text = "10"
        Me.TextBox4_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox4_8
        '
        Me.TextBox4_8.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox4_8.Location = New System.Drawing.Point(29, 267)
        Me.TextBox4_8.Margin = New System.Windows.Forms.Padding(6, 3, 6, 3)
        Me.TextBox4_8.Name = "TextBox4_8"
        Me.TextBox4_8.ReadOnly = True
        Me.TextBox4_8.Size = New System.Drawing.Size(21, 21)
        Me.TextBox4_8.TabIndex = 258
        Me.TextBox4_8.Text = "9"
        Me.TextBox4_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox4_7
        '
        Me.TextBox4_7.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox4_7.Location = New System.Drawing.Point(28, 239)
        Me.TextBox4_7.Margin = New System.Windows.Forms.Padding(6, 3, 6, 3)
        Me.TextBox4_7.Name = "TextBox4_7"
        Me.TextBox4_7.ReadOnly = True
        Me.TextBox4_7.Size = New System.Drawing.Size(21, 21)
        Me.TextBox4_7.TabIndex = 257
        Me.TextBox4_7.Text = "8"
        Me.TextBox4_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox4_6
        '
        Me.TextBox4_6.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox4_6.Location = New System.Drawing.Point(29, 211)
        Me.TextBox4_6.Margin = New System.Windows.Forms.Padding(6, 3, 6, 3)
        Me.TextBox4_6.Name = "TextBox4_6"
        Me.TextBox4_6.ReadOnly = True
        Me.TextBox4_6.Size = New System.Drawing.Size(21, 21)
        Me.TextBox4_6.TabIndex = 256
        Me.TextBox4_6.Text = "7"
        Me.TextBox4_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox4_5
        '
        Me.TextBox4_5.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox4_5.Location = New System.Drawing.Point(29, 183)
        Me.TextBox4_5.Margin = New System.Windows.Forms.Padding(6, 3, 6, 3)
        Me.TextBox4_5.Name = "TextBox4_5"
        Me.TextBox4_5.ReadOnly = True
        Me.TextBox4_5.Size = New System.Drawing.Size(21, 21)
        Me.TextBox4_5.TabIndex = 255
        Me.TextBox4_5.Text = "6"
        Me.TextBox4_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox4_4
        '
        Me.TextBox4_4.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox4_4.Location = New System.Drawing.Point(29, 155)
        Me.TextBox4_4.Margin = New System.Windows.Forms.Padding(6, 3, 6, 3)
        Me.TextBox4_4.Name = "TextBox4_4"
        Me.TextBox4_4.ReadOnly = True
        Me.TextBox4_4.Size = New System.Drawing.Size(21, 21)
        Me.TextBox4_4.TabIndex = 254
        Me.TextBox4_4.Text = "5"
        Me.TextBox4_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox4_3
        '
        Me.TextBox4_3.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox4_3.Location = New System.Drawing.Point(29, 127)
        Me.TextBox4_3.Margin = New System.Windows.Forms.Padding(6, 3, 6, 3)
        Me.TextBox4_3.Name = "TextBox4_3"
        Me.TextBox4_3.ReadOnly = True
        Me.TextBox4_3.Size = New System.Drawing.Size(21, 21)
        Me.TextBox4_3.TabIndex = 253
        Me.TextBox4_3.Text = "4"
        Me.TextBox4_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox4_2
        '
        Me.TextBox4_2.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox4_2.Location = New System.Drawing.Point(29, 99)
        Me.TextBox4_2.Margin = New System.Windows.Forms.Padding(6, 3, 6, 3)
        Me.TextBox4_2.Name = "TextBox4_2"
        Me.TextBox4_2.ReadOnly = True
        Me.TextBox4_2.Size = New System.Drawing.Size(21, 21)
        Me.TextBox4_2.TabIndex = 252
        Me.TextBox4_2.Text = "3"
        Me.TextBox4_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox4_1
        '
        Me.TextBox4_1.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox4_1.Location = New System.Drawing.Point(29, 71)
        Me.TextBox4_1.Margin = New System.Windows.Forms.Padding(6, 3, 6, 3)
        Me.TextBox4_1.Name = "TextBox4_1"
        Me.TextBox4_1.ReadOnly = True
        Me.TextBox4_1.Size = New System.Drawing.Size(21, 21)
        Me.TextBox4_1.TabIndex = 251
        Me.TextBox4_1.Text = "2"
        Me.TextBox4_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox4_0
        '
        Me.TextBox4_0.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox4_0.Location = New System.Drawing.Point(29, 43)
        Me.TextBox4_0.Margin = New System.Windows.Forms.Padding(6, 3, 6, 3)
        Me.TextBox4_0.Name = "TextBox4_0"
        Me.TextBox4_0.ReadOnly = True
        Me.TextBox4_0.Size = New System.Drawing.Size(21, 21)
        Me.TextBox4_0.TabIndex = 250
        Me.TextBox4_0.Text = "1"
        Me.TextBox4_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(188, 22)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(25, 13)
        Me.Label12.TabIndex = 251
        Me.Label12.Text = "NO"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(210, 22)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(21, 13)
        Me.Label11.TabIndex = 250
        Me.Label11.Text = "SI"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(188, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(25, 13)
        Me.Label1.TabIndex = 267
        Me.Label1.Text = "NO"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(210, 22)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(21, 13)
        Me.Label2.TabIndex = 266
        Me.Label2.Text = "SI"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(77, 22)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(91, 13)
        Me.Label3.TabIndex = 252
        Me.Label3.Text = "Value"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(72, 22)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(91, 13)
        Me.Label4.TabIndex = 268
        Me.Label4.Text = "Value"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FrmMoneteBanconote
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(535, 500)
        Me.Controls.Add(Me.Slabel1)
        Me.Controls.Add(Me.Slabel0)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "FrmMoneteBanconote"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Monete & Banconote"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.AxiSwitchToggleX2_15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxiSwitchToggleX2_14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxiSwitchToggleX2_13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxiSwitchToggleX2_12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxiSwitchToggleX2_11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxiSwitchToggleX2_10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxiSwitchToggleX2_9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxiSwitchToggleX2_8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxiSwitchToggleX2_7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxiSwitchToggleX2_6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxiSwitchToggleX2_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxiSwitchToggleX2_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxiSwitchToggleX2_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxiSwitchToggleX2_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxiSwitchToggleX2_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxiSwitchToggleX2_0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.AxiSwitchToggleX1_15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxiSwitchToggleX1_14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxiSwitchToggleX1_13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxiSwitchToggleX1_12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxiSwitchToggleX1_11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxiSwitchToggleX1_10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxiSwitchToggleX1_9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxiSwitchToggleX1_8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxiSwitchToggleX1_7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxiSwitchToggleX1_6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxiSwitchToggleX1_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxiSwitchToggleX1_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxiSwitchToggleX1_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxiSwitchToggleX1_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxiSwitchToggleX1_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxiSwitchToggleX1_0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
