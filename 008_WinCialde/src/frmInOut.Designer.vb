Partial Class frmInOut
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmInOut))
		Me.TabControl1 = New System.Windows.Forms.TabControl
		Me.TabPage1 = New System.Windows.Forms.TabPage
		Me.GroupBox2 = New System.Windows.Forms.GroupBox
		Me.LabelLedXS13 = New System.Windows.Forms.Label
		Me.LabelLedXS12 = New System.Windows.Forms.Label
		Me.LabelLedXS11 = New System.Windows.Forms.Label
		Me.LabelLedXS10 = New System.Windows.Forms.Label
		Me.LabelLedXS9 = New System.Windows.Forms.Label
		Me.LabelLedXS8 = New System.Windows.Forms.Label
		Me.LabelLedXS7 = New System.Windows.Forms.Label
		Me.LabelLedXS6 = New System.Windows.Forms.Label
		Me.LabelLedXS5 = New System.Windows.Forms.Label
		Me.LabelLedXS4 = New System.Windows.Forms.Label
		Me.LabelLedXS3 = New System.Windows.Forms.Label
		Me.LabelLedXS2 = New System.Windows.Forms.Label
		Me.LabelLedXS1 = New System.Windows.Forms.Label
		Me.Label92 = New System.Windows.Forms.Label
		Me.Label14 = New System.Windows.Forms.Label
		Me.Label15 = New System.Windows.Forms.Label
		Me.Label16 = New System.Windows.Forms.Label
		Me.Label17 = New System.Windows.Forms.Label
		Me.Label80 = New System.Windows.Forms.Label
		Me.Label81 = New System.Windows.Forms.Label
		Me.Label82 = New System.Windows.Forms.Label
		Me.Label87 = New System.Windows.Forms.Label
		Me.Label88 = New System.Windows.Forms.Label
		Me.Label89 = New System.Windows.Forms.Label
		Me.Label90 = New System.Windows.Forms.Label
		Me.Label91 = New System.Windows.Forms.Label
		Me.GroupBoxIS1 = New System.Windows.Forms.GroupBox
		Me.LabelIS1 = New System.Windows.Forms.Label
		Me.TextBoxIS1 = New System.Windows.Forms.TextBox
		Me.GroupBoxOUT = New System.Windows.Forms.GroupBox
		Me.Out31 = New System.Windows.Forms.Button
		Me.Out30 = New System.Windows.Forms.Button
		Me.Out29 = New System.Windows.Forms.Button
		Me.Out28 = New System.Windows.Forms.Button
		Me.Out27 = New System.Windows.Forms.Button
		Me.Out26 = New System.Windows.Forms.Button
		Me.Out25 = New System.Windows.Forms.Button
		Me.Out24 = New System.Windows.Forms.Button
		Me.Out23 = New System.Windows.Forms.Button
		Me.Out22 = New System.Windows.Forms.Button
		Me.Out21 = New System.Windows.Forms.Button
		Me.Out20 = New System.Windows.Forms.Button
		Me.Out19 = New System.Windows.Forms.Button
		Me.Out18 = New System.Windows.Forms.Button
		Me.Out17 = New System.Windows.Forms.Button
		Me.Out16 = New System.Windows.Forms.Button
		Me.Out15 = New System.Windows.Forms.Button
		Me.Out14 = New System.Windows.Forms.Button
		Me.Out13 = New System.Windows.Forms.Button
		Me.Out12 = New System.Windows.Forms.Button
		Me.Out11 = New System.Windows.Forms.Button
		Me.Out10 = New System.Windows.Forms.Button
		Me.Out9 = New System.Windows.Forms.Button
		Me.Out8 = New System.Windows.Forms.Button
		Me.Out7 = New System.Windows.Forms.Button
		Me.Out6 = New System.Windows.Forms.Button
		Me.Out5 = New System.Windows.Forms.Button
		Me.Out4 = New System.Windows.Forms.Button
		Me.Out3 = New System.Windows.Forms.Button
		Me.Out2 = New System.Windows.Forms.Button
		Me.Out1 = New System.Windows.Forms.Button
		Me.GroupBoxTemp = New System.Windows.Forms.GroupBox
		Me.LabelTE = New System.Windows.Forms.Label
		Me.Label86 = New System.Windows.Forms.Label
		Me.LabelTS = New System.Windows.Forms.Label
		Me.Label84 = New System.Windows.Forms.Label
		Me.GroupBoxExp = New System.Windows.Forms.GroupBox
		Me.OutExp25 = New System.Windows.Forms.Button
		Me.OutExp24 = New System.Windows.Forms.Button
		Me.OutExp22 = New System.Windows.Forms.Button
		Me.OutExp21 = New System.Windows.Forms.Button
		Me.OutExp20 = New System.Windows.Forms.Button
		Me.OutExp19 = New System.Windows.Forms.Button
		Me.Label74 = New System.Windows.Forms.Label
		Me.Label75 = New System.Windows.Forms.Label
		Me.Label76 = New System.Windows.Forms.Label
		Me.Label77 = New System.Windows.Forms.Label
		Me.Label78 = New System.Windows.Forms.Label
		Me.Label79 = New System.Windows.Forms.Label
		Me.Label73 = New System.Windows.Forms.Label
		Me.Label72 = New System.Windows.Forms.Label
		Me.Label71 = New System.Windows.Forms.Label
		Me.Label70 = New System.Windows.Forms.Label
		Me.Label69 = New System.Windows.Forms.Label
		Me.AxiSwitchLedX277 = New AxisDigitalLibrary.AxiSwitchLedX
		Me.Label68 = New System.Windows.Forms.Label
		Me.Label42 = New System.Windows.Forms.Label
		Me.Label41 = New System.Windows.Forms.Label
		Me.Label40 = New System.Windows.Forms.Label
		Me.Label39 = New System.Windows.Forms.Label
		Me.Label38 = New System.Windows.Forms.Label
		Me.Label37 = New System.Windows.Forms.Label
		Me.Label36 = New System.Windows.Forms.Label
		Me.Label35 = New System.Windows.Forms.Label
		Me.Label34 = New System.Windows.Forms.Label
		Me.Label33 = New System.Windows.Forms.Label
		Me.Label32 = New System.Windows.Forms.Label
		Me.Label29 = New System.Windows.Forms.Label
		Me.Label30 = New System.Windows.Forms.Label
		Me.Label31 = New System.Windows.Forms.Label
		Me.Label25 = New System.Windows.Forms.Label
		Me.Label26 = New System.Windows.Forms.Label
		Me.Label27 = New System.Windows.Forms.Label
		Me.Label28 = New System.Windows.Forms.Label
		Me.Label24 = New System.Windows.Forms.Label
		Me.Label23 = New System.Windows.Forms.Label
		Me.Label22 = New System.Windows.Forms.Label
		Me.Label21 = New System.Windows.Forms.Label
		Me.Label20 = New System.Windows.Forms.Label
		Me.Label19 = New System.Windows.Forms.Label
		Me.Label18 = New System.Windows.Forms.Label
		Me.TabPage2 = New System.Windows.Forms.TabPage
		Me.GroupBoxIS2 = New System.Windows.Forms.GroupBox
		Me.LabelIS2 = New System.Windows.Forms.Label
		Me.TextBoxIS2 = New System.Windows.Forms.TextBox
		Me.TabPage3 = New System.Windows.Forms.TabPage
		Me.GroupBoxIS3 = New System.Windows.Forms.GroupBox
		Me.LabelIS3 = New System.Windows.Forms.Label
		Me.TextBoxIS3 = New System.Windows.Forms.TextBox
		Me.GroupBox1 = New System.Windows.Forms.GroupBox
		Me.LabelLedX11 = New System.Windows.Forms.Label
		Me.LabelLedX10 = New System.Windows.Forms.Label
		Me.LabelLedX9 = New System.Windows.Forms.Label
		Me.LabelLedX8 = New System.Windows.Forms.Label
		Me.LabelLedX7 = New System.Windows.Forms.Label
		Me.LabelLedX6 = New System.Windows.Forms.Label
		Me.LabelLedX5 = New System.Windows.Forms.Label
		Me.LabelLedX4 = New System.Windows.Forms.Label
		Me.LabelLedX3 = New System.Windows.Forms.Label
		Me.LabelLedX2 = New System.Windows.Forms.Label
		Me.LabelLedX1 = New System.Windows.Forms.Label
		Me.LabelLedX0 = New System.Windows.Forms.Label
		Me.Label13 = New System.Windows.Forms.Label
		Me.Label12 = New System.Windows.Forms.Label
		Me.Label11 = New System.Windows.Forms.Label
		Me.Label10 = New System.Windows.Forms.Label
		Me.Label9 = New System.Windows.Forms.Label
		Me.Label8 = New System.Windows.Forms.Label
		Me.Label7 = New System.Windows.Forms.Label
		Me.Label6 = New System.Windows.Forms.Label
		Me.Label5 = New System.Windows.Forms.Label
		Me.Label4 = New System.Windows.Forms.Label
		Me.Label3 = New System.Windows.Forms.Label
		Me.Label2 = New System.Windows.Forms.Label
		Me.GroupBox3 = New System.Windows.Forms.GroupBox
		Me.Button1 = New System.Windows.Forms.Button
		Me.Label1 = New System.Windows.Forms.Label
		Me.AxiSwitchLedX26 = New AxisDigitalLibrary.AxiSwitchLedX
		Me.Label43 = New System.Windows.Forms.Label
		Me.Label44 = New System.Windows.Forms.Label
		Me.AxiSwitchLedX27 = New AxisDigitalLibrary.AxiSwitchLedX
		Me.Label45 = New System.Windows.Forms.Label
		Me.AxiSwitchLedX28 = New AxisDigitalLibrary.AxiSwitchLedX
		Me.Label46 = New System.Windows.Forms.Label
		Me.AxiSwitchLedX29 = New AxisDigitalLibrary.AxiSwitchLedX
		Me.Label47 = New System.Windows.Forms.Label
		Me.AxiSwitchLedX30 = New AxisDigitalLibrary.AxiSwitchLedX
		Me.Label48 = New System.Windows.Forms.Label
		Me.AxiSwitchLedX31 = New AxisDigitalLibrary.AxiSwitchLedX
		Me.Label49 = New System.Windows.Forms.Label
		Me.AxiSwitchLedX32 = New AxisDigitalLibrary.AxiSwitchLedX
		Me.Label50 = New System.Windows.Forms.Label
		Me.AxiSwitchLedX33 = New AxisDigitalLibrary.AxiSwitchLedX
		Me.Label51 = New System.Windows.Forms.Label
		Me.AxiSwitchLedX34 = New AxisDigitalLibrary.AxiSwitchLedX
		Me.Label52 = New System.Windows.Forms.Label
		Me.AxiSwitchLedX35 = New AxisDigitalLibrary.AxiSwitchLedX
		Me.Label53 = New System.Windows.Forms.Label
		Me.AxiSwitchLedX36 = New AxisDigitalLibrary.AxiSwitchLedX
		Me.Label54 = New System.Windows.Forms.Label
		Me.AxiSwitchLedX37 = New AxisDigitalLibrary.AxiSwitchLedX
		Me.Label55 = New System.Windows.Forms.Label
		Me.AxiSwitchLedX38 = New AxisDigitalLibrary.AxiSwitchLedX
		Me.Label56 = New System.Windows.Forms.Label
		Me.AxiSwitchLedX39 = New AxisDigitalLibrary.AxiSwitchLedX
		Me.Label57 = New System.Windows.Forms.Label
		Me.AxiSwitchLedX40 = New AxisDigitalLibrary.AxiSwitchLedX
		Me.Label58 = New System.Windows.Forms.Label
		Me.AxiSwitchLedX41 = New AxisDigitalLibrary.AxiSwitchLedX
		Me.Label59 = New System.Windows.Forms.Label
		Me.AxiSwitchLedX42 = New AxisDigitalLibrary.AxiSwitchLedX
		Me.Label60 = New System.Windows.Forms.Label
		Me.AxiSwitchLedX43 = New AxisDigitalLibrary.AxiSwitchLedX
		Me.Label61 = New System.Windows.Forms.Label
		Me.AxiSwitchLedX44 = New AxisDigitalLibrary.AxiSwitchLedX
		Me.Label62 = New System.Windows.Forms.Label
		Me.AxiSwitchLedX45 = New AxisDigitalLibrary.AxiSwitchLedX
		Me.Label63 = New System.Windows.Forms.Label
		Me.AxiSwitchLedX46 = New AxisDigitalLibrary.AxiSwitchLedX
		Me.Label64 = New System.Windows.Forms.Label
		Me.AxiSwitchLedX47 = New AxisDigitalLibrary.AxiSwitchLedX
		Me.Label65 = New System.Windows.Forms.Label
		Me.AxiSwitchLedX48 = New AxisDigitalLibrary.AxiSwitchLedX
		Me.Label66 = New System.Windows.Forms.Label
		Me.AxiSwitchLedX49 = New AxisDigitalLibrary.AxiSwitchLedX
		Me.Label67 = New System.Windows.Forms.Label
		Me.AxiSwitchLedX50 = New AxisDigitalLibrary.AxiSwitchLedX
		Me.Slabel1 = New System.Windows.Forms.Label
		Me.Slabel0 = New System.Windows.Forms.Label
		Me.TabControl1.SuspendLayout()
		Me.TabPage1.SuspendLayout()
		Me.GroupBox2.SuspendLayout()
		Me.GroupBoxIS1.SuspendLayout()
		Me.GroupBoxOUT.SuspendLayout()
		Me.GroupBoxTemp.SuspendLayout()
		Me.GroupBoxExp.SuspendLayout()
		CType(Me.AxiSwitchLedX277, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.TabPage2.SuspendLayout()
		Me.GroupBoxIS2.SuspendLayout()
		Me.TabPage3.SuspendLayout()
		Me.GroupBoxIS3.SuspendLayout()
		Me.GroupBox1.SuspendLayout()
		Me.GroupBox3.SuspendLayout()
		CType(Me.AxiSwitchLedX26, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.AxiSwitchLedX27, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.AxiSwitchLedX28, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.AxiSwitchLedX29, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.AxiSwitchLedX30, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.AxiSwitchLedX31, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.AxiSwitchLedX32, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.AxiSwitchLedX33, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.AxiSwitchLedX34, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.AxiSwitchLedX35, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.AxiSwitchLedX36, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.AxiSwitchLedX37, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.AxiSwitchLedX38, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.AxiSwitchLedX39, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.AxiSwitchLedX40, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.AxiSwitchLedX41, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.AxiSwitchLedX42, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.AxiSwitchLedX43, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.AxiSwitchLedX44, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.AxiSwitchLedX45, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.AxiSwitchLedX46, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.AxiSwitchLedX47, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.AxiSwitchLedX48, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.AxiSwitchLedX49, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.AxiSwitchLedX50, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'TabControl1
		'
		Me.TabControl1.Controls.Add(Me.TabPage1)
		Me.TabControl1.Controls.Add(Me.TabPage2)
		Me.TabControl1.Controls.Add(Me.TabPage3)
		Me.TabControl1.Location = New System.Drawing.Point(255, 4)
		Me.TabControl1.Name = "TabControl1"
		Me.TabControl1.SelectedIndex = 0
		Me.TabControl1.Size = New System.Drawing.Size(589, 522)
		Me.TabControl1.TabIndex = 0
		'
		'TabPage1
		'
		Me.TabPage1.BackColor = System.Drawing.SystemColors.Control
		Me.TabPage1.Controls.Add(Me.GroupBox2)
		Me.TabPage1.Controls.Add(Me.GroupBoxIS1)
		Me.TabPage1.Controls.Add(Me.GroupBoxOUT)
		Me.TabPage1.Location = New System.Drawing.Point(4, 22)
		Me.TabPage1.Name = "TabPage1"
		Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
		Me.TabPage1.Size = New System.Drawing.Size(581, 496)
		Me.TabPage1.TabIndex = 0
		Me.TabPage1.Text = "SLAVE 1"
		'
		'GroupBox2
		'
		Me.GroupBox2.Controls.Add(Me.LabelLedXS13)
		Me.GroupBox2.Controls.Add(Me.LabelLedXS12)
		Me.GroupBox2.Controls.Add(Me.LabelLedXS11)
		Me.GroupBox2.Controls.Add(Me.LabelLedXS10)
		Me.GroupBox2.Controls.Add(Me.LabelLedXS9)
		Me.GroupBox2.Controls.Add(Me.LabelLedXS8)
		Me.GroupBox2.Controls.Add(Me.LabelLedXS7)
		Me.GroupBox2.Controls.Add(Me.LabelLedXS6)
		Me.GroupBox2.Controls.Add(Me.LabelLedXS5)
		Me.GroupBox2.Controls.Add(Me.LabelLedXS4)
		Me.GroupBox2.Controls.Add(Me.LabelLedXS3)
		Me.GroupBox2.Controls.Add(Me.LabelLedXS2)
		Me.GroupBox2.Controls.Add(Me.LabelLedXS1)
		Me.GroupBox2.Controls.Add(Me.Label92)
		Me.GroupBox2.Controls.Add(Me.Label14)
		Me.GroupBox2.Controls.Add(Me.Label15)
		Me.GroupBox2.Controls.Add(Me.Label16)
		Me.GroupBox2.Controls.Add(Me.Label17)
		Me.GroupBox2.Controls.Add(Me.Label80)
		Me.GroupBox2.Controls.Add(Me.Label81)
		Me.GroupBox2.Controls.Add(Me.Label82)
		Me.GroupBox2.Controls.Add(Me.Label87)
		Me.GroupBox2.Controls.Add(Me.Label88)
		Me.GroupBox2.Controls.Add(Me.Label89)
		Me.GroupBox2.Controls.Add(Me.Label90)
		Me.GroupBox2.Controls.Add(Me.Label91)
		Me.GroupBox2.Location = New System.Drawing.Point(13, 363)
		Me.GroupBox2.Name = "GroupBox2"
		Me.GroupBox2.Size = New System.Drawing.Size(555, 123)
		Me.GroupBox2.TabIndex = 230
		Me.GroupBox2.TabStop = False
		Me.GroupBox2.Text = "INGRESSI SLAVE"
		Me.GroupBox2.Visible = False
		'
		'LabelLedXS13
		'
		Me.LabelLedXS13.BackColor = System.Drawing.SystemColors.Control
		Me.LabelLedXS13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LabelLedXS13.Location = New System.Drawing.Point(416, 63)
		Me.LabelLedXS13.Name = "LabelLedXS13"
		Me.LabelLedXS13.Size = New System.Drawing.Size(14, 14)
		Me.LabelLedXS13.TabIndex = 41
		'
		'LabelLedXS12
		'
		Me.LabelLedXS12.BackColor = System.Drawing.SystemColors.Control
		Me.LabelLedXS12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LabelLedXS12.Location = New System.Drawing.Point(416, 43)
		Me.LabelLedXS12.Name = "LabelLedXS12"
		Me.LabelLedXS12.Size = New System.Drawing.Size(14, 14)
		Me.LabelLedXS12.TabIndex = 40
		'
		'LabelLedXS11
		'
		Me.LabelLedXS11.BackColor = System.Drawing.SystemColors.Control
		Me.LabelLedXS11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LabelLedXS11.Location = New System.Drawing.Point(416, 25)
		Me.LabelLedXS11.Name = "LabelLedXS11"
		Me.LabelLedXS11.Size = New System.Drawing.Size(14, 14)
		Me.LabelLedXS11.TabIndex = 39
		'
		'LabelLedXS10
		'
		Me.LabelLedXS10.BackColor = System.Drawing.SystemColors.Control
		Me.LabelLedXS10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LabelLedXS10.Location = New System.Drawing.Point(217, 101)
		Me.LabelLedXS10.Name = "LabelLedXS10"
		Me.LabelLedXS10.Size = New System.Drawing.Size(14, 14)
		Me.LabelLedXS10.TabIndex = 38
		'
		'LabelLedXS9
		'
		Me.LabelLedXS9.BackColor = System.Drawing.SystemColors.Control
		Me.LabelLedXS9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LabelLedXS9.Location = New System.Drawing.Point(217, 82)
		Me.LabelLedXS9.Name = "LabelLedXS9"
		Me.LabelLedXS9.Size = New System.Drawing.Size(14, 14)
		Me.LabelLedXS9.TabIndex = 37
		'
		'LabelLedXS8
		'
		Me.LabelLedXS8.BackColor = System.Drawing.SystemColors.Control
		Me.LabelLedXS8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LabelLedXS8.Location = New System.Drawing.Point(217, 63)
		Me.LabelLedXS8.Name = "LabelLedXS8"
		Me.LabelLedXS8.Size = New System.Drawing.Size(14, 14)
		Me.LabelLedXS8.TabIndex = 36
		'
		'LabelLedXS7
		'
		Me.LabelLedXS7.BackColor = System.Drawing.SystemColors.Control
		Me.LabelLedXS7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LabelLedXS7.Location = New System.Drawing.Point(217, 44)
		Me.LabelLedXS7.Name = "LabelLedXS7"
		Me.LabelLedXS7.Size = New System.Drawing.Size(14, 14)
		Me.LabelLedXS7.TabIndex = 35
		'
		'LabelLedXS6
		'
		Me.LabelLedXS6.BackColor = System.Drawing.SystemColors.Control
		Me.LabelLedXS6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LabelLedXS6.Location = New System.Drawing.Point(217, 25)
		Me.LabelLedXS6.Name = "LabelLedXS6"
		Me.LabelLedXS6.Size = New System.Drawing.Size(14, 14)
		Me.LabelLedXS6.TabIndex = 34
		'
		'LabelLedXS5
		'
		Me.LabelLedXS5.BackColor = System.Drawing.SystemColors.Control
		Me.LabelLedXS5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LabelLedXS5.Location = New System.Drawing.Point(10, 100)
		Me.LabelLedXS5.Name = "LabelLedXS5"
		Me.LabelLedXS5.Size = New System.Drawing.Size(14, 14)
		Me.LabelLedXS5.TabIndex = 33
		'
		'LabelLedXS4
		'
		Me.LabelLedXS4.BackColor = System.Drawing.SystemColors.Control
		Me.LabelLedXS4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LabelLedXS4.Location = New System.Drawing.Point(10, 81)
		Me.LabelLedXS4.Name = "LabelLedXS4"
		Me.LabelLedXS4.Size = New System.Drawing.Size(14, 14)
		Me.LabelLedXS4.TabIndex = 32
		'
		'LabelLedXS3
		'
		Me.LabelLedXS3.BackColor = System.Drawing.SystemColors.Control
		Me.LabelLedXS3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LabelLedXS3.Location = New System.Drawing.Point(10, 62)
		Me.LabelLedXS3.Name = "LabelLedXS3"
		Me.LabelLedXS3.Size = New System.Drawing.Size(14, 14)
		Me.LabelLedXS3.TabIndex = 31
		'
		'LabelLedXS2
		'
		Me.LabelLedXS2.BackColor = System.Drawing.SystemColors.Control
		Me.LabelLedXS2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LabelLedXS2.Location = New System.Drawing.Point(10, 43)
		Me.LabelLedXS2.Name = "LabelLedXS2"
		Me.LabelLedXS2.Size = New System.Drawing.Size(14, 14)
		Me.LabelLedXS2.TabIndex = 30
		'
		'LabelLedXS1
		'
		Me.LabelLedXS1.BackColor = System.Drawing.SystemColors.Control
		Me.LabelLedXS1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LabelLedXS1.Location = New System.Drawing.Point(10, 24)
		Me.LabelLedXS1.Name = "LabelLedXS1"
		Me.LabelLedXS1.Size = New System.Drawing.Size(14, 14)
		Me.LabelLedXS1.TabIndex = 29
		'
		'Label92
		'
		Me.Label92.AutoSize = True
		Me.Label92.Location = New System.Drawing.Point(237, 63)
		Me.Label92.Name = "Label92"
		Me.Label92.Size = New System.Drawing.Size(86, 13)
		Me.Label92.TabIndex = 25
		Me.Label92.Text = "Sensore cialda 2"
		'
		'Label14
		'
		Me.Label14.AutoSize = True
		Me.Label14.Location = New System.Drawing.Point(436, 63)
		Me.Label14.Name = "Label14"
		Me.Label14.Size = New System.Drawing.Size(86, 13)
		Me.Label14.TabIndex = 23
		Me.Label14.Text = "Sensore cialda 1"
		'
		'Label15
		'
		Me.Label15.AutoSize = True
		Me.Label15.Location = New System.Drawing.Point(436, 44)
		Me.Label15.Name = "Label15"
		Me.Label15.Size = New System.Drawing.Size(62, 13)
		Me.Label15.TabIndex = 22
		Me.Label15.Text = "Pressostato"
		'
		'Label16
		'
		Me.Label16.AutoSize = True
		Me.Label16.Location = New System.Drawing.Point(436, 25)
		Me.Label16.Name = "Label16"
		Me.Label16.Size = New System.Drawing.Size(70, 13)
		Me.Label16.TabIndex = 21
		Me.Label16.Text = "Zero tamburo"
		'
		'Label17
		'
		Me.Label17.AutoSize = True
		Me.Label17.Location = New System.Drawing.Point(237, 101)
		Me.Label17.Name = "Label17"
		Me.Label17.Size = New System.Drawing.Size(70, 13)
		Me.Label17.TabIndex = 20
		Me.Label17.Text = "Troppo pieno"
		'
		'Label80
		'
		Me.Label80.AutoSize = True
		Me.Label80.Location = New System.Drawing.Point(237, 82)
		Me.Label80.Name = "Label80"
		Me.Label80.Size = New System.Drawing.Size(175, 13)
		Me.Label80.TabIndex = 19
		Me.Label80.Text = "Troppo pieno e serbatoio autonomo"
		'
		'Label81
		'
		Me.Label81.AutoSize = True
		Me.Label81.Location = New System.Drawing.Point(237, 44)
		Me.Label81.Name = "Label81"
		Me.Label81.Size = New System.Drawing.Size(40, 13)
		Me.Label81.TabIndex = 18
		Me.Label81.Text = "Paletta"
		'
		'Label82
		'
		Me.Label82.AutoSize = True
		Me.Label82.Location = New System.Drawing.Point(237, 25)
		Me.Label82.Name = "Label82"
		Me.Label82.Size = New System.Drawing.Size(66, 13)
		Me.Label82.TabIndex = 17
		Me.Label82.Text = "FC traslatore"
		'
		'Label87
		'
		Me.Label87.AutoSize = True
		Me.Label87.Location = New System.Drawing.Point(30, 101)
		Me.Label87.Name = "Label87"
		Me.Label87.Size = New System.Drawing.Size(54, 13)
		Me.Label87.TabIndex = 16
		Me.Label87.Text = "Traslatore"
		'
		'Label88
		'
		Me.Label88.AutoSize = True
		Me.Label88.Location = New System.Drawing.Point(30, 82)
		Me.Label88.Name = "Label88"
		Me.Label88.Size = New System.Drawing.Size(68, 13)
		Me.Label88.TabIndex = 15
		Me.Label88.Text = "Vuoto acqua"
		'
		'Label89
		'
		Me.Label89.AutoSize = True
		Me.Label89.Location = New System.Drawing.Point(30, 63)
		Me.Label89.Name = "Label89"
		Me.Label89.Size = New System.Drawing.Size(58, 13)
		Me.Label89.TabIndex = 14
		Me.Label89.Text = "Zero piatto"
		'
		'Label90
		'
		Me.Label90.AutoSize = True
		Me.Label90.Location = New System.Drawing.Point(30, 44)
		Me.Label90.Name = "Label90"
		Me.Label90.Size = New System.Drawing.Size(77, 13)
		Me.Label90.TabIndex = 13
		Me.Label90.Text = "Vuoto bicchieri"
		'
		'Label91
		'
		Me.Label91.AutoSize = True
		Me.Label91.Location = New System.Drawing.Point(30, 25)
		Me.Label91.Name = "Label91"
		Me.Label91.Size = New System.Drawing.Size(102, 13)
		Me.Label91.TabIndex = 12
		Me.Label91.Text = "FC sgancio bicchieri"
		'
		'GroupBoxIS1
		'
		Me.GroupBoxIS1.Controls.Add(Me.LabelIS1)
		Me.GroupBoxIS1.Controls.Add(Me.TextBoxIS1)
		Me.GroupBoxIS1.Location = New System.Drawing.Point(572, 154)
		Me.GroupBoxIS1.Name = "GroupBoxIS1"
		Me.GroupBoxIS1.Size = New System.Drawing.Size(239, 186)
		Me.GroupBoxIS1.TabIndex = 4
		Me.GroupBoxIS1.TabStop = False
		Me.GroupBoxIS1.Text = "Test Settori 11- 68"
		Me.GroupBoxIS1.Visible = False
		'
		'LabelIS1
		'
		Me.LabelIS1.Location = New System.Drawing.Point(60, 50)
		Me.LabelIS1.Name = "LabelIS1"
		Me.LabelIS1.Size = New System.Drawing.Size(115, 13)
		Me.LabelIS1.TabIndex = 13
		Me.LabelIS1.Text = "Inserisci settore"
		Me.LabelIS1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'TextBoxIS1
		'
		Me.TextBoxIS1.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBoxIS1.Location = New System.Drawing.Point(75, 77)
		Me.TextBoxIS1.Multiline = True
		Me.TextBoxIS1.Name = "TextBoxIS1"
		Me.TextBoxIS1.Size = New System.Drawing.Size(84, 43)
		Me.TextBoxIS1.TabIndex = 0
		Me.TextBoxIS1.Text = "--"
		Me.TextBoxIS1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'GroupBoxOUT
		'
		Me.GroupBoxOUT.Controls.Add(Me.Out31)
		Me.GroupBoxOUT.Controls.Add(Me.Out30)
		Me.GroupBoxOUT.Controls.Add(Me.Out29)
		Me.GroupBoxOUT.Controls.Add(Me.Out28)
		Me.GroupBoxOUT.Controls.Add(Me.Out27)
		Me.GroupBoxOUT.Controls.Add(Me.Out26)
		Me.GroupBoxOUT.Controls.Add(Me.Out25)
		Me.GroupBoxOUT.Controls.Add(Me.Out24)
		Me.GroupBoxOUT.Controls.Add(Me.Out23)
		Me.GroupBoxOUT.Controls.Add(Me.Out22)
		Me.GroupBoxOUT.Controls.Add(Me.Out21)
		Me.GroupBoxOUT.Controls.Add(Me.Out20)
		Me.GroupBoxOUT.Controls.Add(Me.Out19)
		Me.GroupBoxOUT.Controls.Add(Me.Out18)
		Me.GroupBoxOUT.Controls.Add(Me.Out17)
		Me.GroupBoxOUT.Controls.Add(Me.Out16)
		Me.GroupBoxOUT.Controls.Add(Me.Out15)
		Me.GroupBoxOUT.Controls.Add(Me.Out14)
		Me.GroupBoxOUT.Controls.Add(Me.Out13)
		Me.GroupBoxOUT.Controls.Add(Me.Out12)
		Me.GroupBoxOUT.Controls.Add(Me.Out11)
		Me.GroupBoxOUT.Controls.Add(Me.Out10)
		Me.GroupBoxOUT.Controls.Add(Me.Out9)
		Me.GroupBoxOUT.Controls.Add(Me.Out8)
		Me.GroupBoxOUT.Controls.Add(Me.Out7)
		Me.GroupBoxOUT.Controls.Add(Me.Out6)
		Me.GroupBoxOUT.Controls.Add(Me.Out5)
		Me.GroupBoxOUT.Controls.Add(Me.Out4)
		Me.GroupBoxOUT.Controls.Add(Me.Out3)
		Me.GroupBoxOUT.Controls.Add(Me.Out2)
		Me.GroupBoxOUT.Controls.Add(Me.Out1)
		Me.GroupBoxOUT.Controls.Add(Me.GroupBoxTemp)
		Me.GroupBoxOUT.Controls.Add(Me.GroupBoxExp)
		Me.GroupBoxOUT.Controls.Add(Me.Label73)
		Me.GroupBoxOUT.Controls.Add(Me.Label72)
		Me.GroupBoxOUT.Controls.Add(Me.Label71)
		Me.GroupBoxOUT.Controls.Add(Me.Label70)
		Me.GroupBoxOUT.Controls.Add(Me.Label69)
		Me.GroupBoxOUT.Controls.Add(Me.AxiSwitchLedX277)
		Me.GroupBoxOUT.Controls.Add(Me.Label68)
		Me.GroupBoxOUT.Controls.Add(Me.Label42)
		Me.GroupBoxOUT.Controls.Add(Me.Label41)
		Me.GroupBoxOUT.Controls.Add(Me.Label40)
		Me.GroupBoxOUT.Controls.Add(Me.Label39)
		Me.GroupBoxOUT.Controls.Add(Me.Label38)
		Me.GroupBoxOUT.Controls.Add(Me.Label37)
		Me.GroupBoxOUT.Controls.Add(Me.Label36)
		Me.GroupBoxOUT.Controls.Add(Me.Label35)
		Me.GroupBoxOUT.Controls.Add(Me.Label34)
		Me.GroupBoxOUT.Controls.Add(Me.Label33)
		Me.GroupBoxOUT.Controls.Add(Me.Label32)
		Me.GroupBoxOUT.Controls.Add(Me.Label29)
		Me.GroupBoxOUT.Controls.Add(Me.Label30)
		Me.GroupBoxOUT.Controls.Add(Me.Label31)
		Me.GroupBoxOUT.Controls.Add(Me.Label25)
		Me.GroupBoxOUT.Controls.Add(Me.Label26)
		Me.GroupBoxOUT.Controls.Add(Me.Label27)
		Me.GroupBoxOUT.Controls.Add(Me.Label28)
		Me.GroupBoxOUT.Controls.Add(Me.Label24)
		Me.GroupBoxOUT.Controls.Add(Me.Label23)
		Me.GroupBoxOUT.Controls.Add(Me.Label22)
		Me.GroupBoxOUT.Controls.Add(Me.Label21)
		Me.GroupBoxOUT.Controls.Add(Me.Label20)
		Me.GroupBoxOUT.Controls.Add(Me.Label19)
		Me.GroupBoxOUT.Controls.Add(Me.Label18)
		Me.GroupBoxOUT.Location = New System.Drawing.Point(13, 8)
		Me.GroupBoxOUT.Name = "GroupBoxOUT"
		Me.GroupBoxOUT.Size = New System.Drawing.Size(555, 349)
		Me.GroupBoxOUT.TabIndex = 0
		Me.GroupBoxOUT.TabStop = False
		Me.GroupBoxOUT.Text = "USCITE"
		Me.GroupBoxOUT.Visible = False
		'
		'Out31
		'
		Me.Out31.BackColor = System.Drawing.Color.Transparent
		Me.Out31.Location = New System.Drawing.Point(237, 303)
		Me.Out31.Name = "Out31"
		Me.Out31.Size = New System.Drawing.Size(25, 18)
		Me.Out31.TabIndex = 173
		Me.Out31.UseVisualStyleBackColor = False
		'
		'Out30
		'
		Me.Out30.BackColor = System.Drawing.Color.Transparent
		Me.Out30.Location = New System.Drawing.Point(237, 283)
		Me.Out30.Name = "Out30"
		Me.Out30.Size = New System.Drawing.Size(25, 18)
		Me.Out30.TabIndex = 172
		Me.Out30.UseVisualStyleBackColor = False
		'
		'Out29
		'
		Me.Out29.BackColor = System.Drawing.Color.Transparent
		Me.Out29.Location = New System.Drawing.Point(237, 263)
		Me.Out29.Name = "Out29"
		Me.Out29.Size = New System.Drawing.Size(25, 18)
		Me.Out29.TabIndex = 171
		Me.Out29.UseVisualStyleBackColor = False
		'
		'Out28
		'
		Me.Out28.BackColor = System.Drawing.Color.Transparent
		Me.Out28.Location = New System.Drawing.Point(237, 243)
		Me.Out28.Name = "Out28"
		Me.Out28.Size = New System.Drawing.Size(25, 18)
		Me.Out28.TabIndex = 170
		Me.Out28.UseVisualStyleBackColor = False
		'
		'Out27
		'
		Me.Out27.BackColor = System.Drawing.Color.Transparent
		Me.Out27.Location = New System.Drawing.Point(237, 223)
		Me.Out27.Name = "Out27"
		Me.Out27.Size = New System.Drawing.Size(25, 18)
		Me.Out27.TabIndex = 169
		Me.Out27.UseVisualStyleBackColor = False
		'
		'Out26
		'
		Me.Out26.BackColor = System.Drawing.Color.Transparent
		Me.Out26.Location = New System.Drawing.Point(237, 203)
		Me.Out26.Name = "Out26"
		Me.Out26.Size = New System.Drawing.Size(25, 18)
		Me.Out26.TabIndex = 168
		Me.Out26.UseVisualStyleBackColor = False
		'
		'Out25
		'
		Me.Out25.BackColor = System.Drawing.Color.Transparent
		Me.Out25.Location = New System.Drawing.Point(237, 183)
		Me.Out25.Name = "Out25"
		Me.Out25.Size = New System.Drawing.Size(25, 18)
		Me.Out25.TabIndex = 167
		Me.Out25.UseVisualStyleBackColor = False
		'
		'Out24
		'
		Me.Out24.BackColor = System.Drawing.Color.Transparent
		Me.Out24.Location = New System.Drawing.Point(237, 163)
		Me.Out24.Name = "Out24"
		Me.Out24.Size = New System.Drawing.Size(25, 18)
		Me.Out24.TabIndex = 166
		Me.Out24.UseVisualStyleBackColor = False
		'
		'Out23
		'
		Me.Out23.BackColor = System.Drawing.Color.Transparent
		Me.Out23.Location = New System.Drawing.Point(237, 143)
		Me.Out23.Name = "Out23"
		Me.Out23.Size = New System.Drawing.Size(25, 18)
		Me.Out23.TabIndex = 165
		Me.Out23.UseVisualStyleBackColor = False
		'
		'Out22
		'
		Me.Out22.BackColor = System.Drawing.Color.Transparent
		Me.Out22.Location = New System.Drawing.Point(237, 123)
		Me.Out22.Name = "Out22"
		Me.Out22.Size = New System.Drawing.Size(25, 18)
		Me.Out22.TabIndex = 164
		Me.Out22.UseVisualStyleBackColor = False
		'
		'Out21
		'
		Me.Out21.BackColor = System.Drawing.Color.Transparent
		Me.Out21.Location = New System.Drawing.Point(237, 103)
		Me.Out21.Name = "Out21"
		Me.Out21.Size = New System.Drawing.Size(25, 18)
		Me.Out21.TabIndex = 163
		Me.Out21.UseVisualStyleBackColor = False
		'
		'Out20
		'
		Me.Out20.BackColor = System.Drawing.Color.Transparent
		Me.Out20.Location = New System.Drawing.Point(237, 83)
		Me.Out20.Name = "Out20"
		Me.Out20.Size = New System.Drawing.Size(25, 18)
		Me.Out20.TabIndex = 162
		Me.Out20.UseVisualStyleBackColor = False
		'
		'Out19
		'
		Me.Out19.BackColor = System.Drawing.Color.Transparent
		Me.Out19.Location = New System.Drawing.Point(237, 63)
		Me.Out19.Name = "Out19"
		Me.Out19.Size = New System.Drawing.Size(25, 18)
		Me.Out19.TabIndex = 161
		Me.Out19.UseVisualStyleBackColor = False
		'
		'Out18
		'
		Me.Out18.BackColor = System.Drawing.Color.Transparent
		Me.Out18.Location = New System.Drawing.Point(237, 43)
		Me.Out18.Name = "Out18"
		Me.Out18.Size = New System.Drawing.Size(25, 18)
		Me.Out18.TabIndex = 160
		Me.Out18.UseVisualStyleBackColor = False
		'
		'Out17
		'
		Me.Out17.BackColor = System.Drawing.Color.Transparent
		Me.Out17.Location = New System.Drawing.Point(237, 23)
		Me.Out17.Name = "Out17"
		Me.Out17.Size = New System.Drawing.Size(25, 18)
		Me.Out17.TabIndex = 159
		Me.Out17.UseVisualStyleBackColor = False
		'
		'Out16
		'
		Me.Out16.BackColor = System.Drawing.Color.Transparent
		Me.Out16.Location = New System.Drawing.Point(13, 323)
		Me.Out16.Name = "Out16"
		Me.Out16.Size = New System.Drawing.Size(25, 18)
		Me.Out16.TabIndex = 158
		Me.Out16.UseVisualStyleBackColor = False
		'
		'Out15
		'
		Me.Out15.BackColor = System.Drawing.Color.Transparent
		Me.Out15.Location = New System.Drawing.Point(13, 303)
		Me.Out15.Name = "Out15"
		Me.Out15.Size = New System.Drawing.Size(25, 18)
		Me.Out15.TabIndex = 157
		Me.Out15.UseVisualStyleBackColor = False
		'
		'Out14
		'
		Me.Out14.BackColor = System.Drawing.Color.Transparent
		Me.Out14.Location = New System.Drawing.Point(13, 283)
		Me.Out14.Name = "Out14"
		Me.Out14.Size = New System.Drawing.Size(25, 18)
		Me.Out14.TabIndex = 156
		Me.Out14.UseVisualStyleBackColor = False
		'
		'Out13
		'
		Me.Out13.BackColor = System.Drawing.Color.Transparent
		Me.Out13.Location = New System.Drawing.Point(13, 263)
		Me.Out13.Name = "Out13"
		Me.Out13.Size = New System.Drawing.Size(25, 18)
		Me.Out13.TabIndex = 155
		Me.Out13.UseVisualStyleBackColor = False
		'
		'Out12
		'
		Me.Out12.BackColor = System.Drawing.Color.Transparent
		Me.Out12.Location = New System.Drawing.Point(13, 243)
		Me.Out12.Name = "Out12"
		Me.Out12.Size = New System.Drawing.Size(25, 18)
		Me.Out12.TabIndex = 154
		Me.Out12.UseVisualStyleBackColor = False
		'
		'Out11
		'
		Me.Out11.BackColor = System.Drawing.Color.Transparent
		Me.Out11.Location = New System.Drawing.Point(13, 223)
		Me.Out11.Name = "Out11"
		Me.Out11.Size = New System.Drawing.Size(25, 18)
		Me.Out11.TabIndex = 153
		Me.Out11.UseVisualStyleBackColor = False
		'
		'Out10
		'
		Me.Out10.BackColor = System.Drawing.Color.Transparent
		Me.Out10.Location = New System.Drawing.Point(13, 203)
		Me.Out10.Name = "Out10"
		Me.Out10.Size = New System.Drawing.Size(25, 18)
		Me.Out10.TabIndex = 152
		Me.Out10.UseVisualStyleBackColor = False
		'
		'Out9
		'
		Me.Out9.BackColor = System.Drawing.Color.Transparent
		Me.Out9.Location = New System.Drawing.Point(13, 183)
		Me.Out9.Name = "Out9"
		Me.Out9.Size = New System.Drawing.Size(25, 18)
		Me.Out9.TabIndex = 151
		Me.Out9.UseVisualStyleBackColor = False
		'
		'Out8
		'
		Me.Out8.BackColor = System.Drawing.Color.Transparent
		Me.Out8.Location = New System.Drawing.Point(13, 163)
		Me.Out8.Name = "Out8"
		Me.Out8.Size = New System.Drawing.Size(25, 18)
		Me.Out8.TabIndex = 150
		Me.Out8.UseVisualStyleBackColor = False
		'
		'Out7
		'
		Me.Out7.BackColor = System.Drawing.Color.Transparent
		Me.Out7.Location = New System.Drawing.Point(13, 143)
		Me.Out7.Name = "Out7"
		Me.Out7.Size = New System.Drawing.Size(25, 18)
		Me.Out7.TabIndex = 149
		Me.Out7.UseVisualStyleBackColor = False
		'
		'Out6
		'
		Me.Out6.BackColor = System.Drawing.Color.Transparent
		Me.Out6.Location = New System.Drawing.Point(13, 123)
		Me.Out6.Name = "Out6"
		Me.Out6.Size = New System.Drawing.Size(25, 18)
		Me.Out6.TabIndex = 148
		Me.Out6.UseVisualStyleBackColor = False
		'
		'Out5
		'
		Me.Out5.BackColor = System.Drawing.Color.Transparent
		Me.Out5.Location = New System.Drawing.Point(13, 103)
		Me.Out5.Name = "Out5"
		Me.Out5.Size = New System.Drawing.Size(25, 18)
		Me.Out5.TabIndex = 147
		Me.Out5.UseVisualStyleBackColor = False
		'
		'Out4
		'
		Me.Out4.BackColor = System.Drawing.Color.Transparent
		Me.Out4.Location = New System.Drawing.Point(13, 83)
		Me.Out4.Name = "Out4"
		Me.Out4.Size = New System.Drawing.Size(25, 18)
		Me.Out4.TabIndex = 146
		Me.Out4.UseVisualStyleBackColor = False
		'
		'Out3
		'
		Me.Out3.BackColor = System.Drawing.Color.Transparent
		Me.Out3.Location = New System.Drawing.Point(13, 63)
		Me.Out3.Name = "Out3"
		Me.Out3.Size = New System.Drawing.Size(25, 18)
		Me.Out3.TabIndex = 145
		Me.Out3.UseVisualStyleBackColor = False
		'
		'Out2
		'
		Me.Out2.BackColor = System.Drawing.Color.Transparent
		Me.Out2.Location = New System.Drawing.Point(13, 43)
		Me.Out2.Name = "Out2"
		Me.Out2.Size = New System.Drawing.Size(25, 18)
		Me.Out2.TabIndex = 144
		Me.Out2.UseVisualStyleBackColor = False
		'
		'Out1
		'
		Me.Out1.BackColor = System.Drawing.Color.Transparent
		Me.Out1.Location = New System.Drawing.Point(13, 23)
		Me.Out1.Name = "Out1"
		Me.Out1.Size = New System.Drawing.Size(25, 18)
		Me.Out1.TabIndex = 142
		Me.Out1.UseVisualStyleBackColor = False
		'
		'GroupBoxTemp
		'
		Me.GroupBoxTemp.Controls.Add(Me.LabelTE)
		Me.GroupBoxTemp.Controls.Add(Me.Label86)
		Me.GroupBoxTemp.Controls.Add(Me.LabelTS)
		Me.GroupBoxTemp.Controls.Add(Me.Label84)
		Me.GroupBoxTemp.Location = New System.Drawing.Point(387, 186)
		Me.GroupBoxTemp.Name = "GroupBoxTemp"
		Me.GroupBoxTemp.Size = New System.Drawing.Size(156, 153)
		Me.GroupBoxTemp.TabIndex = 141
		Me.GroupBoxTemp.TabStop = False
		'
		'LabelTE
		'
		Me.LabelTE.BackColor = System.Drawing.Color.Black
		Me.LabelTE.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LabelTE.ForeColor = System.Drawing.Color.Lime
		Me.LabelTE.Location = New System.Drawing.Point(43, 110)
		Me.LabelTE.Name = "LabelTE"
		Me.LabelTE.Size = New System.Drawing.Size(64, 22)
		Me.LabelTE.TabIndex = 152
		Me.LabelTE.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label86
		'
		Me.Label86.Location = New System.Drawing.Point(11, 92)
		Me.Label86.Name = "Label86"
		Me.Label86.Size = New System.Drawing.Size(135, 13)
		Me.Label86.TabIndex = 151
		Me.Label86.Text = "Temperatura espansione"
		Me.Label86.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'LabelTS
		'
		Me.LabelTS.BackColor = System.Drawing.Color.Black
		Me.LabelTS.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LabelTS.ForeColor = System.Drawing.Color.Lime
		Me.LabelTS.Location = New System.Drawing.Point(43, 45)
		Me.LabelTS.Name = "LabelTS"
		Me.LabelTS.Size = New System.Drawing.Size(64, 22)
		Me.LabelTS.TabIndex = 150
		Me.LabelTS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label84
		'
		Me.Label84.Location = New System.Drawing.Point(16, 27)
		Me.Label84.Name = "Label84"
		Me.Label84.Size = New System.Drawing.Size(124, 13)
		Me.Label84.TabIndex = 149
		Me.Label84.Text = "Temperatura slave"
		Me.Label84.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'GroupBoxExp
		'
		Me.GroupBoxExp.Controls.Add(Me.OutExp25)
		Me.GroupBoxExp.Controls.Add(Me.OutExp24)
		Me.GroupBoxExp.Controls.Add(Me.OutExp22)
		Me.GroupBoxExp.Controls.Add(Me.OutExp21)
		Me.GroupBoxExp.Controls.Add(Me.OutExp20)
		Me.GroupBoxExp.Controls.Add(Me.OutExp19)
		Me.GroupBoxExp.Controls.Add(Me.Label74)
		Me.GroupBoxExp.Controls.Add(Me.Label75)
		Me.GroupBoxExp.Controls.Add(Me.Label76)
		Me.GroupBoxExp.Controls.Add(Me.Label77)
		Me.GroupBoxExp.Controls.Add(Me.Label78)
		Me.GroupBoxExp.Controls.Add(Me.Label79)
		Me.GroupBoxExp.Location = New System.Drawing.Point(387, 19)
		Me.GroupBoxExp.Name = "GroupBoxExp"
		Me.GroupBoxExp.Size = New System.Drawing.Size(156, 165)
		Me.GroupBoxExp.TabIndex = 140
		Me.GroupBoxExp.TabStop = False
		Me.GroupBoxExp.Text = "Espansione"
		'
		'OutExp25
		'
		Me.OutExp25.BackColor = System.Drawing.Color.Transparent
		Me.OutExp25.Location = New System.Drawing.Point(21, 127)
		Me.OutExp25.Name = "OutExp25"
		Me.OutExp25.Size = New System.Drawing.Size(25, 18)
		Me.OutExp25.TabIndex = 170
		Me.OutExp25.UseVisualStyleBackColor = False
		'
		'OutExp24
		'
		Me.OutExp24.BackColor = System.Drawing.Color.Transparent
		Me.OutExp24.Location = New System.Drawing.Point(21, 107)
		Me.OutExp24.Name = "OutExp24"
		Me.OutExp24.Size = New System.Drawing.Size(25, 18)
		Me.OutExp24.TabIndex = 169
		Me.OutExp24.UseVisualStyleBackColor = False
		'
		'OutExp22
		'
		Me.OutExp22.BackColor = System.Drawing.Color.Transparent
		Me.OutExp22.Location = New System.Drawing.Point(21, 87)
		Me.OutExp22.Name = "OutExp22"
		Me.OutExp22.Size = New System.Drawing.Size(25, 18)
		Me.OutExp22.TabIndex = 168
		Me.OutExp22.UseVisualStyleBackColor = False
		'
		'OutExp21
		'
		Me.OutExp21.BackColor = System.Drawing.Color.Transparent
		Me.OutExp21.Location = New System.Drawing.Point(21, 67)
		Me.OutExp21.Name = "OutExp21"
		Me.OutExp21.Size = New System.Drawing.Size(25, 18)
		Me.OutExp21.TabIndex = 167
		Me.OutExp21.UseVisualStyleBackColor = False
		'
		'OutExp20
		'
		Me.OutExp20.BackColor = System.Drawing.Color.Transparent
		Me.OutExp20.Location = New System.Drawing.Point(21, 47)
		Me.OutExp20.Name = "OutExp20"
		Me.OutExp20.Size = New System.Drawing.Size(25, 18)
		Me.OutExp20.TabIndex = 166
		Me.OutExp20.UseVisualStyleBackColor = False
		'
		'OutExp19
		'
		Me.OutExp19.BackColor = System.Drawing.Color.Transparent
		Me.OutExp19.Location = New System.Drawing.Point(21, 27)
		Me.OutExp19.Name = "OutExp19"
		Me.OutExp19.Size = New System.Drawing.Size(25, 18)
		Me.OutExp19.TabIndex = 165
		Me.OutExp19.UseVisualStyleBackColor = False
		'
		'Label74
		'
		Me.Label74.AutoSize = True
		Me.Label74.Location = New System.Drawing.Point(52, 130)
		Me.Label74.Name = "Label74"
		Me.Label74.Size = New System.Drawing.Size(78, 13)
		Me.Label74.TabIndex = 147
		Me.Label74.Text = "Motoriduttore 6"
		'
		'Label75
		'
		Me.Label75.AutoSize = True
		Me.Label75.Location = New System.Drawing.Point(52, 110)
		Me.Label75.Name = "Label75"
		Me.Label75.Size = New System.Drawing.Size(78, 13)
		Me.Label75.TabIndex = 145
		Me.Label75.Text = "Motoriduttore 5"
		'
		'Label76
		'
		Me.Label76.AutoSize = True
		Me.Label76.Location = New System.Drawing.Point(52, 90)
		Me.Label76.Name = "Label76"
		Me.Label76.Size = New System.Drawing.Size(78, 13)
		Me.Label76.TabIndex = 143
		Me.Label76.Text = "Motoriduttore 4"
		'
		'Label77
		'
		Me.Label77.AutoSize = True
		Me.Label77.Location = New System.Drawing.Point(52, 70)
		Me.Label77.Name = "Label77"
		Me.Label77.Size = New System.Drawing.Size(78, 13)
		Me.Label77.TabIndex = 141
		Me.Label77.Text = "Motoriduttore 3"
		'
		'Label78
		'
		Me.Label78.AutoSize = True
		Me.Label78.Location = New System.Drawing.Point(52, 50)
		Me.Label78.Name = "Label78"
		Me.Label78.Size = New System.Drawing.Size(78, 13)
		Me.Label78.TabIndex = 139
		Me.Label78.Text = "Motoriduttore 2"
		'
		'Label79
		'
		Me.Label79.AutoSize = True
		Me.Label79.Location = New System.Drawing.Point(52, 30)
		Me.Label79.Name = "Label79"
		Me.Label79.Size = New System.Drawing.Size(78, 13)
		Me.Label79.TabIndex = 137
		Me.Label79.Text = "Motoriduttore 1"
		'
		'Label73
		'
		Me.Label73.AutoSize = True
		Me.Label73.Location = New System.Drawing.Point(268, 306)
		Me.Label73.Name = "Label73"
		Me.Label73.Size = New System.Drawing.Size(61, 13)
		Me.Label73.TabIndex = 135
		Me.Label73.Text = "OUT 6 P01"
		'
		'Label72
		'
		Me.Label72.AutoSize = True
		Me.Label72.Location = New System.Drawing.Point(268, 286)
		Me.Label72.Name = "Label72"
		Me.Label72.Size = New System.Drawing.Size(59, 13)
		Me.Label72.TabIndex = 133
		Me.Label72.Text = "Resistenza"
		'
		'Label71
		'
		Me.Label71.AutoSize = True
		Me.Label71.Location = New System.Drawing.Point(268, 266)
		Me.Label71.Name = "Label71"
		Me.Label71.Size = New System.Drawing.Size(64, 13)
		Me.Label71.TabIndex = 131
		Me.Label71.Text = "Relè pompa"
		'
		'Label70
		'
		Me.Label70.AutoSize = True
		Me.Label70.Location = New System.Drawing.Point(268, 246)
		Me.Label70.Name = "Label70"
		Me.Label70.Size = New System.Drawing.Size(51, 13)
		Me.Label70.TabIndex = 129
		Me.Label70.Text = "Palettiera"
		'
		'Label69
		'
		Me.Label69.AutoSize = True
		Me.Label69.Location = New System.Drawing.Point(268, 226)
		Me.Label69.Name = "Label69"
		Me.Label69.Size = New System.Drawing.Size(54, 13)
		Me.Label69.TabIndex = 127
		Me.Label69.Text = "Traslatore"
		'
		'AxiSwitchLedX277
		'
		Me.AxiSwitchLedX277.Location = New System.Drawing.Point(489, 163)
		Me.AxiSwitchLedX277.Name = "AxiSwitchLedX277"
		Me.AxiSwitchLedX277.OcxState = CType(resources.GetObject("AxiSwitchLedX277.OcxState"), System.Windows.Forms.AxHost.State)
		Me.AxiSwitchLedX277.Size = New System.Drawing.Size(28, 15)
		Me.AxiSwitchLedX277.TabIndex = 126
		'
		'Label68
		'
		Me.Label68.AutoSize = True
		Me.Label68.Location = New System.Drawing.Point(268, 206)
		Me.Label68.Name = "Label68"
		Me.Label68.Size = New System.Drawing.Size(92, 13)
		Me.Label68.TabIndex = 125
		Me.Label68.Text = "Sgancio bicchiere"
		'
		'Label42
		'
		Me.Label42.AutoSize = True
		Me.Label42.Location = New System.Drawing.Point(268, 186)
		Me.Label42.Name = "Label42"
		Me.Label42.Size = New System.Drawing.Size(92, 13)
		Me.Label42.TabIndex = 123
		Me.Label42.Text = "Colonna bicchiere"
		'
		'Label41
		'
		Me.Label41.AutoSize = True
		Me.Label41.Location = New System.Drawing.Point(268, 166)
		Me.Label41.Name = "Label41"
		Me.Label41.Size = New System.Drawing.Size(61, 13)
		Me.Label41.TabIndex = 121
		Me.Label41.Text = "OUT 5 P05"
		'
		'Label40
		'
		Me.Label40.AutoSize = True
		Me.Label40.Location = New System.Drawing.Point(268, 146)
		Me.Label40.Name = "Label40"
		Me.Label40.Size = New System.Drawing.Size(57, 13)
		Me.Label40.TabIndex = 119
		Me.Label40.Text = "Contacolpi"
		'
		'Label39
		'
		Me.Label39.AutoSize = True
		Me.Label39.Location = New System.Drawing.Point(268, 126)
		Me.Label39.Name = "Label39"
		Me.Label39.Size = New System.Drawing.Size(41, 13)
		Me.Label39.TabIndex = 117
		Me.Label39.Text = "Mixer 6"
		'
		'Label38
		'
		Me.Label38.AutoSize = True
		Me.Label38.Location = New System.Drawing.Point(268, 106)
		Me.Label38.Name = "Label38"
		Me.Label38.Size = New System.Drawing.Size(41, 13)
		Me.Label38.TabIndex = 115
		Me.Label38.Text = "Mixer 5"
		'
		'Label37
		'
		Me.Label37.AutoSize = True
		Me.Label37.Location = New System.Drawing.Point(268, 86)
		Me.Label37.Name = "Label37"
		Me.Label37.Size = New System.Drawing.Size(41, 13)
		Me.Label37.TabIndex = 113
		Me.Label37.Text = "Mixer 4"
		'
		'Label36
		'
		Me.Label36.AutoSize = True
		Me.Label36.Location = New System.Drawing.Point(268, 66)
		Me.Label36.Name = "Label36"
		Me.Label36.Size = New System.Drawing.Size(41, 13)
		Me.Label36.TabIndex = 111
		Me.Label36.Text = "Mixer 3"
		'
		'Label35
		'
		Me.Label35.AutoSize = True
		Me.Label35.Location = New System.Drawing.Point(268, 46)
		Me.Label35.Name = "Label35"
		Me.Label35.Size = New System.Drawing.Size(41, 13)
		Me.Label35.TabIndex = 109
		Me.Label35.Text = "Mixer 2"
		'
		'Label34
		'
		Me.Label34.AutoSize = True
		Me.Label34.Location = New System.Drawing.Point(268, 26)
		Me.Label34.Name = "Label34"
		Me.Label34.Size = New System.Drawing.Size(41, 13)
		Me.Label34.TabIndex = 107
		Me.Label34.Text = "Mixer 1"
		'
		'Label33
		'
		Me.Label33.AutoSize = True
		Me.Label33.Location = New System.Drawing.Point(44, 326)
		Me.Label33.Name = "Label33"
		Me.Label33.Size = New System.Drawing.Size(80, 13)
		Me.Label33.TabIndex = 105
		Me.Label33.Text = "Magnete cialda"
		'
		'Label32
		'
		Me.Label32.AutoSize = True
		Me.Label32.Location = New System.Drawing.Point(44, 306)
		Me.Label32.Name = "Label32"
		Me.Label32.Size = New System.Drawing.Size(146, 13)
		Me.Label32.TabIndex = 103
		Me.Label32.Text = "Elettrovalvola ingresso acqua"
		'
		'Label29
		'
		Me.Label29.AutoSize = True
		Me.Label29.Location = New System.Drawing.Point(44, 286)
		Me.Label29.Name = "Label29"
		Me.Label29.Size = New System.Drawing.Size(80, 13)
		Me.Label29.TabIndex = 101
		Me.Label29.Text = "Elettrovalvola 6"
		'
		'Label30
		'
		Me.Label30.AutoSize = True
		Me.Label30.Location = New System.Drawing.Point(44, 266)
		Me.Label30.Name = "Label30"
		Me.Label30.Size = New System.Drawing.Size(80, 13)
		Me.Label30.TabIndex = 99
		Me.Label30.Text = "Elettrovalvola 5"
		'
		'Label31
		'
		Me.Label31.AutoSize = True
		Me.Label31.Location = New System.Drawing.Point(44, 246)
		Me.Label31.Name = "Label31"
		Me.Label31.Size = New System.Drawing.Size(80, 13)
		Me.Label31.TabIndex = 97
		Me.Label31.Text = "Elettrovalvola 4"
		'
		'Label25
		'
		Me.Label25.AutoSize = True
		Me.Label25.Location = New System.Drawing.Point(44, 226)
		Me.Label25.Name = "Label25"
		Me.Label25.Size = New System.Drawing.Size(80, 13)
		Me.Label25.TabIndex = 95
		Me.Label25.Text = "Elettrovalvola 3"
		'
		'Label26
		'
		Me.Label26.AutoSize = True
		Me.Label26.Location = New System.Drawing.Point(44, 206)
		Me.Label26.Name = "Label26"
		Me.Label26.Size = New System.Drawing.Size(80, 13)
		Me.Label26.TabIndex = 93
		Me.Label26.Text = "Elettrovalvola 2"
		'
		'Label27
		'
		Me.Label27.AutoSize = True
		Me.Label27.Location = New System.Drawing.Point(44, 186)
		Me.Label27.Name = "Label27"
		Me.Label27.Size = New System.Drawing.Size(80, 13)
		Me.Label27.TabIndex = 91
		Me.Label27.Text = "Elettrovalvola 1"
		'
		'Label28
		'
		Me.Label28.AutoSize = True
		Me.Label28.Location = New System.Drawing.Point(44, 166)
		Me.Label28.Name = "Label28"
		Me.Label28.Size = New System.Drawing.Size(119, 13)
		Me.Label28.TabIndex = 89
		Me.Label28.Text = "Convogliatore zucchero"
		'
		'Label24
		'
		Me.Label24.AutoSize = True
		Me.Label24.Location = New System.Drawing.Point(44, 146)
		Me.Label24.Name = "Label24"
		Me.Label24.Size = New System.Drawing.Size(78, 13)
		Me.Label24.TabIndex = 87
		Me.Label24.Text = "Motoriduttore 7"
		'
		'Label23
		'
		Me.Label23.AutoSize = True
		Me.Label23.Location = New System.Drawing.Point(44, 126)
		Me.Label23.Name = "Label23"
		Me.Label23.Size = New System.Drawing.Size(78, 13)
		Me.Label23.TabIndex = 85
		Me.Label23.Text = "Motoriduttore 6"
		'
		'Label22
		'
		Me.Label22.AutoSize = True
		Me.Label22.Location = New System.Drawing.Point(44, 106)
		Me.Label22.Name = "Label22"
		Me.Label22.Size = New System.Drawing.Size(78, 13)
		Me.Label22.TabIndex = 83
		Me.Label22.Text = "Motoriduttore 5"
		'
		'Label21
		'
		Me.Label21.AutoSize = True
		Me.Label21.Location = New System.Drawing.Point(44, 86)
		Me.Label21.Name = "Label21"
		Me.Label21.Size = New System.Drawing.Size(78, 13)
		Me.Label21.TabIndex = 81
		Me.Label21.Text = "Motoriduttore 4"
		'
		'Label20
		'
		Me.Label20.AutoSize = True
		Me.Label20.Location = New System.Drawing.Point(44, 66)
		Me.Label20.Name = "Label20"
		Me.Label20.Size = New System.Drawing.Size(78, 13)
		Me.Label20.TabIndex = 79
		Me.Label20.Text = "Motoriduttore 3"
		'
		'Label19
		'
		Me.Label19.AutoSize = True
		Me.Label19.Location = New System.Drawing.Point(44, 46)
		Me.Label19.Name = "Label19"
		Me.Label19.Size = New System.Drawing.Size(78, 13)
		Me.Label19.TabIndex = 77
		Me.Label19.Text = "Motoriduttore 2"
		'
		'Label18
		'
		Me.Label18.AutoSize = True
		Me.Label18.Location = New System.Drawing.Point(44, 26)
		Me.Label18.Name = "Label18"
		Me.Label18.Size = New System.Drawing.Size(78, 13)
		Me.Label18.TabIndex = 75
		Me.Label18.Text = "Motoriduttore 1"
		'
		'TabPage2
		'
		Me.TabPage2.BackColor = System.Drawing.SystemColors.Control
		Me.TabPage2.Controls.Add(Me.GroupBoxIS2)
		Me.TabPage2.Location = New System.Drawing.Point(4, 22)
		Me.TabPage2.Name = "TabPage2"
		Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
		Me.TabPage2.Size = New System.Drawing.Size(581, 496)
		Me.TabPage2.TabIndex = 1
		Me.TabPage2.Text = "SLAVE 2"
		'
		'GroupBoxIS2
		'
		Me.GroupBoxIS2.Controls.Add(Me.LabelIS2)
		Me.GroupBoxIS2.Controls.Add(Me.TextBoxIS2)
		Me.GroupBoxIS2.Location = New System.Drawing.Point(168, 110)
		Me.GroupBoxIS2.Name = "GroupBoxIS2"
		Me.GroupBoxIS2.Size = New System.Drawing.Size(239, 186)
		Me.GroupBoxIS2.TabIndex = 2
		Me.GroupBoxIS2.TabStop = False
		Me.GroupBoxIS2.Text = "Test Settori 11- 68"
		Me.GroupBoxIS2.Visible = False
		'
		'LabelIS2
		'
		Me.LabelIS2.Location = New System.Drawing.Point(60, 50)
		Me.LabelIS2.Name = "LabelIS2"
		Me.LabelIS2.Size = New System.Drawing.Size(115, 13)
		Me.LabelIS2.TabIndex = 13
		Me.LabelIS2.Text = "Inserisci settore"
		Me.LabelIS2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'TextBoxIS2
		'
		Me.TextBoxIS2.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBoxIS2.Location = New System.Drawing.Point(75, 77)
		Me.TextBoxIS2.Multiline = True
		Me.TextBoxIS2.Name = "TextBoxIS2"
		Me.TextBoxIS2.Size = New System.Drawing.Size(84, 43)
		Me.TextBoxIS2.TabIndex = 0
		Me.TextBoxIS2.Text = "--"
		Me.TextBoxIS2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'TabPage3
		'
		Me.TabPage3.BackColor = System.Drawing.SystemColors.Control
		Me.TabPage3.Controls.Add(Me.GroupBoxIS3)
		Me.TabPage3.Location = New System.Drawing.Point(4, 22)
		Me.TabPage3.Name = "TabPage3"
		Me.TabPage3.Size = New System.Drawing.Size(581, 496)
		Me.TabPage3.TabIndex = 2
		Me.TabPage3.Text = "SLAVE 3"
		'
		'GroupBoxIS3
		'
		Me.GroupBoxIS3.Controls.Add(Me.LabelIS3)
		Me.GroupBoxIS3.Controls.Add(Me.TextBoxIS3)
		Me.GroupBoxIS3.Location = New System.Drawing.Point(168, 110)
		Me.GroupBoxIS3.Name = "GroupBoxIS3"
		Me.GroupBoxIS3.Size = New System.Drawing.Size(239, 186)
		Me.GroupBoxIS3.TabIndex = 3
		Me.GroupBoxIS3.TabStop = False
		Me.GroupBoxIS3.Text = "Test Settori 11- 68"
		Me.GroupBoxIS3.Visible = False
		'
		'LabelIS3
		'
		Me.LabelIS3.Location = New System.Drawing.Point(60, 50)
		Me.LabelIS3.Name = "LabelIS3"
		Me.LabelIS3.Size = New System.Drawing.Size(115, 13)
		Me.LabelIS3.TabIndex = 14
		Me.LabelIS3.Text = "Inserisci settore"
		Me.LabelIS3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'TextBoxIS3
		'
		Me.TextBoxIS3.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBoxIS3.Location = New System.Drawing.Point(75, 77)
		Me.TextBoxIS3.Multiline = True
		Me.TextBoxIS3.Name = "TextBoxIS3"
		Me.TextBoxIS3.Size = New System.Drawing.Size(84, 43)
		Me.TextBoxIS3.TabIndex = 0
		Me.TextBoxIS3.Text = "--"
		Me.TextBoxIS3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'GroupBox1
		'
		Me.GroupBox1.Controls.Add(Me.LabelLedX11)
		Me.GroupBox1.Controls.Add(Me.LabelLedX10)
		Me.GroupBox1.Controls.Add(Me.LabelLedX9)
		Me.GroupBox1.Controls.Add(Me.LabelLedX8)
		Me.GroupBox1.Controls.Add(Me.LabelLedX7)
		Me.GroupBox1.Controls.Add(Me.LabelLedX6)
		Me.GroupBox1.Controls.Add(Me.LabelLedX5)
		Me.GroupBox1.Controls.Add(Me.LabelLedX4)
		Me.GroupBox1.Controls.Add(Me.LabelLedX3)
		Me.GroupBox1.Controls.Add(Me.LabelLedX2)
		Me.GroupBox1.Controls.Add(Me.LabelLedX1)
		Me.GroupBox1.Controls.Add(Me.LabelLedX0)
		Me.GroupBox1.Controls.Add(Me.Label13)
		Me.GroupBox1.Controls.Add(Me.Label12)
		Me.GroupBox1.Controls.Add(Me.Label11)
		Me.GroupBox1.Controls.Add(Me.Label10)
		Me.GroupBox1.Controls.Add(Me.Label9)
		Me.GroupBox1.Controls.Add(Me.Label8)
		Me.GroupBox1.Controls.Add(Me.Label7)
		Me.GroupBox1.Controls.Add(Me.Label6)
		Me.GroupBox1.Controls.Add(Me.Label5)
		Me.GroupBox1.Controls.Add(Me.Label4)
		Me.GroupBox1.Controls.Add(Me.Label3)
		Me.GroupBox1.Controls.Add(Me.Label2)
		Me.GroupBox1.Location = New System.Drawing.Point(7, 31)
		Me.GroupBox1.Name = "GroupBox1"
		Me.GroupBox1.Size = New System.Drawing.Size(232, 352)
		Me.GroupBox1.TabIndex = 1
		Me.GroupBox1.TabStop = False
		Me.GroupBox1.Text = "INGRESSI MASTER"
		'
		'LabelLedX11
		'
		Me.LabelLedX11.BackColor = System.Drawing.SystemColors.Control
		Me.LabelLedX11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LabelLedX11.Location = New System.Drawing.Point(11, 314)
		Me.LabelLedX11.Name = "LabelLedX11"
		Me.LabelLedX11.Size = New System.Drawing.Size(14, 14)
		Me.LabelLedX11.TabIndex = 35
		'
		'LabelLedX10
		'
		Me.LabelLedX10.BackColor = System.Drawing.SystemColors.Control
		Me.LabelLedX10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LabelLedX10.Location = New System.Drawing.Point(11, 289)
		Me.LabelLedX10.Name = "LabelLedX10"
		Me.LabelLedX10.Size = New System.Drawing.Size(14, 14)
		Me.LabelLedX10.TabIndex = 34
		'
		'LabelLedX9
		'
		Me.LabelLedX9.BackColor = System.Drawing.SystemColors.Control
		Me.LabelLedX9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LabelLedX9.Location = New System.Drawing.Point(11, 264)
		Me.LabelLedX9.Name = "LabelLedX9"
		Me.LabelLedX9.Size = New System.Drawing.Size(14, 14)
		Me.LabelLedX9.TabIndex = 33
		'
		'LabelLedX8
		'
		Me.LabelLedX8.BackColor = System.Drawing.SystemColors.Control
		Me.LabelLedX8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LabelLedX8.Location = New System.Drawing.Point(11, 239)
		Me.LabelLedX8.Name = "LabelLedX8"
		Me.LabelLedX8.Size = New System.Drawing.Size(14, 14)
		Me.LabelLedX8.TabIndex = 32
		'
		'LabelLedX7
		'
		Me.LabelLedX7.BackColor = System.Drawing.SystemColors.Control
		Me.LabelLedX7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LabelLedX7.Location = New System.Drawing.Point(11, 214)
		Me.LabelLedX7.Name = "LabelLedX7"
		Me.LabelLedX7.Size = New System.Drawing.Size(14, 14)
		Me.LabelLedX7.TabIndex = 31
		'
		'LabelLedX6
		'
		Me.LabelLedX6.BackColor = System.Drawing.SystemColors.Control
		Me.LabelLedX6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LabelLedX6.Location = New System.Drawing.Point(11, 189)
		Me.LabelLedX6.Name = "LabelLedX6"
		Me.LabelLedX6.Size = New System.Drawing.Size(14, 14)
		Me.LabelLedX6.TabIndex = 30
		'
		'LabelLedX5
		'
		Me.LabelLedX5.BackColor = System.Drawing.SystemColors.Control
		Me.LabelLedX5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LabelLedX5.Location = New System.Drawing.Point(11, 164)
		Me.LabelLedX5.Name = "LabelLedX5"
		Me.LabelLedX5.Size = New System.Drawing.Size(14, 14)
		Me.LabelLedX5.TabIndex = 29
		'
		'LabelLedX4
		'
		Me.LabelLedX4.BackColor = System.Drawing.SystemColors.Control
		Me.LabelLedX4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LabelLedX4.Location = New System.Drawing.Point(11, 139)
		Me.LabelLedX4.Name = "LabelLedX4"
		Me.LabelLedX4.Size = New System.Drawing.Size(14, 14)
		Me.LabelLedX4.TabIndex = 28
		'
		'LabelLedX3
		'
		Me.LabelLedX3.BackColor = System.Drawing.SystemColors.Control
		Me.LabelLedX3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LabelLedX3.Location = New System.Drawing.Point(11, 114)
		Me.LabelLedX3.Name = "LabelLedX3"
		Me.LabelLedX3.Size = New System.Drawing.Size(14, 14)
		Me.LabelLedX3.TabIndex = 27
		'
		'LabelLedX2
		'
		Me.LabelLedX2.BackColor = System.Drawing.SystemColors.Control
		Me.LabelLedX2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LabelLedX2.Location = New System.Drawing.Point(11, 89)
		Me.LabelLedX2.Name = "LabelLedX2"
		Me.LabelLedX2.Size = New System.Drawing.Size(14, 14)
		Me.LabelLedX2.TabIndex = 26
		'
		'LabelLedX1
		'
		Me.LabelLedX1.BackColor = System.Drawing.SystemColors.Control
		Me.LabelLedX1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LabelLedX1.Location = New System.Drawing.Point(11, 64)
		Me.LabelLedX1.Name = "LabelLedX1"
		Me.LabelLedX1.Size = New System.Drawing.Size(14, 14)
		Me.LabelLedX1.TabIndex = 25
		'
		'LabelLedX0
		'
		Me.LabelLedX0.BackColor = System.Drawing.SystemColors.Control
		Me.LabelLedX0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LabelLedX0.Location = New System.Drawing.Point(11, 39)
		Me.LabelLedX0.Name = "LabelLedX0"
		Me.LabelLedX0.Size = New System.Drawing.Size(14, 14)
		Me.LabelLedX0.TabIndex = 24
		'
		'Label13
		'
		Me.Label13.AutoSize = True
		Me.Label13.Location = New System.Drawing.Point(31, 314)
		Me.Label13.Name = "Label13"
		Me.Label13.Size = New System.Drawing.Size(189, 13)
		Me.Label13.TabIndex = 23
		Me.Label13.Text = "Ingresso sensore bicchiere o moneta 7"
		'
		'Label12
		'
		Me.Label12.AutoSize = True
		Me.Label12.Location = New System.Drawing.Point(31, 289)
		Me.Label12.Name = "Label12"
		Me.Label12.Size = New System.Drawing.Size(40, 13)
		Me.Label12.TabIndex = 22
		Me.Label12.Text = "GSM 3"
		'
		'Label11
		'
		Me.Label11.AutoSize = True
		Me.Label11.Location = New System.Drawing.Point(31, 264)
		Me.Label11.Name = "Label11"
		Me.Label11.Size = New System.Drawing.Size(40, 13)
		Me.Label11.TabIndex = 21
		Me.Label11.Text = "GSM 2"
		'
		'Label10
		'
		Me.Label10.AutoSize = True
		Me.Label10.Location = New System.Drawing.Point(31, 239)
		Me.Label10.Name = "Label10"
		Me.Label10.Size = New System.Drawing.Size(40, 13)
		Me.Label10.TabIndex = 20
		Me.Label10.Text = "GSM 1"
		'
		'Label9
		'
		Me.Label9.AutoSize = True
		Me.Label9.Location = New System.Drawing.Point(31, 214)
		Me.Label9.Name = "Label9"
		Me.Label9.Size = New System.Drawing.Size(33, 13)
		Me.Label9.TabIndex = 19
		Me.Label9.Text = "IRDA"
		'
		'Label8
		'
		Me.Label8.AutoSize = True
		Me.Label8.Location = New System.Drawing.Point(31, 189)
		Me.Label8.Name = "Label8"
		Me.Label8.Size = New System.Drawing.Size(37, 13)
		Me.Label8.TabIndex = 18
		Me.Label8.Text = "Bricco"
		'
		'Label7
		'
		Me.Label7.AutoSize = True
		Me.Label7.Location = New System.Drawing.Point(31, 164)
		Me.Label7.Name = "Label7"
		Me.Label7.Size = New System.Drawing.Size(34, 13)
		Me.Label7.TabIndex = 17
		Me.Label7.Text = "Gartis"
		'
		'Label6
		'
		Me.Label6.AutoSize = True
		Me.Label6.Location = New System.Drawing.Point(31, 139)
		Me.Label6.Name = "Label6"
		Me.Label6.Size = New System.Drawing.Size(51, 13)
		Me.Label6.TabIndex = 16
		Me.Label6.Text = "Lavaggio"
		'
		'Label5
		'
		Me.Label5.AutoSize = True
		Me.Label5.Location = New System.Drawing.Point(31, 114)
		Me.Label5.Name = "Label5"
		Me.Label5.Size = New System.Drawing.Size(156, 13)
		Me.Label5.TabIndex = 15
		Me.Label5.Text = "Tasto ingresso in manutenzione"
		'
		'Label4
		'
		Me.Label4.AutoSize = True
		Me.Label4.Location = New System.Drawing.Point(31, 89)
		Me.Label4.Name = "Label4"
		Me.Label4.Size = New System.Drawing.Size(103, 13)
		Me.Label4.TabIndex = 14
		Me.Label4.Text = "Tasto ingresso porta"
		'
		'Label3
		'
		Me.Label3.AutoSize = True
		Me.Label3.Location = New System.Drawing.Point(31, 64)
		Me.Label3.Name = "Label3"
		Me.Label3.Size = New System.Drawing.Size(112, 13)
		Me.Label3.TabIndex = 13
		Me.Label3.Text = "Tasto PRG su scheda"
		'
		'Label2
		'
		Me.Label2.AutoSize = True
		Me.Label2.Location = New System.Drawing.Point(31, 39)
		Me.Label2.Name = "Label2"
		Me.Label2.Size = New System.Drawing.Size(85, 13)
		Me.Label2.TabIndex = 12
		Me.Label2.Text = "Seriale collegata"
		'
		'GroupBox3
		'
		Me.GroupBox3.Controls.Add(Me.Button1)
		Me.GroupBox3.Controls.Add(Me.Label1)
		Me.GroupBox3.Location = New System.Drawing.Point(7, 387)
		Me.GroupBox3.Name = "GroupBox3"
		Me.GroupBox3.Size = New System.Drawing.Size(232, 125)
		Me.GroupBox3.TabIndex = 2
		Me.GroupBox3.TabStop = False
		'
		'Button1
		'
		Me.Button1.Location = New System.Drawing.Point(38, 49)
		Me.Button1.Name = "Button1"
		Me.Button1.Size = New System.Drawing.Size(153, 30)
		Me.Button1.TabIndex = 1
		Me.Button1.Text = "START TEST"
		Me.Button1.UseVisualStyleBackColor = True
		'
		'Label1
		'
		Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label1.ForeColor = System.Drawing.Color.Red
		Me.Label1.Location = New System.Drawing.Point(36, 20)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(155, 20)
		Me.Label1.TabIndex = 0
		Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'AxiSwitchLedX26
		'
		Me.AxiSwitchLedX26.Location = New System.Drawing.Point(493, 91)
		Me.AxiSwitchLedX26.Name = "AxiSwitchLedX26"
		Me.AxiSwitchLedX26.OcxState = CType(resources.GetObject("AxiSwitchLedX26.OcxState"), System.Windows.Forms.AxHost.State)
		Me.AxiSwitchLedX26.Size = New System.Drawing.Size(38, 18)
		Me.AxiSwitchLedX26.TabIndex = 60
		'
		'Label43
		'
		Me.Label43.AutoSize = True
		Me.Label43.Location = New System.Drawing.Point(552, 97)
		Me.Label43.Name = "Label43"
		Me.Label43.Size = New System.Drawing.Size(92, 13)
		Me.Label43.TabIndex = 61
		Me.Label43.Text = "Colonna bicchiere"
		'
		'Label44
		'
		Me.Label44.AutoSize = True
		Me.Label44.Location = New System.Drawing.Point(552, 64)
		Me.Label44.Name = "Label44"
		Me.Label44.Size = New System.Drawing.Size(16, 13)
		Me.Label44.TabIndex = 59
		Me.Label44.Text = "..."
		'
		'AxiSwitchLedX27
		'
		Me.AxiSwitchLedX27.Location = New System.Drawing.Point(493, 58)
		Me.AxiSwitchLedX27.Name = "AxiSwitchLedX27"
		Me.AxiSwitchLedX27.OcxState = CType(resources.GetObject("AxiSwitchLedX27.OcxState"), System.Windows.Forms.AxHost.State)
		Me.AxiSwitchLedX27.Size = New System.Drawing.Size(38, 18)
		Me.AxiSwitchLedX27.TabIndex = 58
		'
		'Label45
		'
		Me.Label45.AutoSize = True
		Me.Label45.Location = New System.Drawing.Point(552, 38)
		Me.Label45.Name = "Label45"
		Me.Label45.Size = New System.Drawing.Size(57, 13)
		Me.Label45.TabIndex = 57
		Me.Label45.Text = "Contacolpi"
		'
		'AxiSwitchLedX28
		'
		Me.AxiSwitchLedX28.Location = New System.Drawing.Point(493, 32)
		Me.AxiSwitchLedX28.Name = "AxiSwitchLedX28"
		Me.AxiSwitchLedX28.OcxState = CType(resources.GetObject("AxiSwitchLedX28.OcxState"), System.Windows.Forms.AxHost.State)
		Me.AxiSwitchLedX28.Size = New System.Drawing.Size(38, 18)
		Me.AxiSwitchLedX28.TabIndex = 56
		'
		'Label46
		'
		Me.Label46.AutoSize = True
		Me.Label46.Location = New System.Drawing.Point(330, 312)
		Me.Label46.Name = "Label46"
		Me.Label46.Size = New System.Drawing.Size(41, 13)
		Me.Label46.TabIndex = 55
		Me.Label46.Text = "Mixer 6"
		'
		'AxiSwitchLedX29
		'
		Me.AxiSwitchLedX29.Location = New System.Drawing.Point(271, 306)
		Me.AxiSwitchLedX29.Name = "AxiSwitchLedX29"
		Me.AxiSwitchLedX29.OcxState = CType(resources.GetObject("AxiSwitchLedX29.OcxState"), System.Windows.Forms.AxHost.State)
		Me.AxiSwitchLedX29.Size = New System.Drawing.Size(38, 18)
		Me.AxiSwitchLedX29.TabIndex = 54
		'
		'Label47
		'
		Me.Label47.AutoSize = True
		Me.Label47.Location = New System.Drawing.Point(330, 282)
		Me.Label47.Name = "Label47"
		Me.Label47.Size = New System.Drawing.Size(41, 13)
		Me.Label47.TabIndex = 53
		Me.Label47.Text = "Mixer 5"
		'
		'AxiSwitchLedX30
		'
		Me.AxiSwitchLedX30.Location = New System.Drawing.Point(271, 276)
		Me.AxiSwitchLedX30.Name = "AxiSwitchLedX30"
		Me.AxiSwitchLedX30.OcxState = CType(resources.GetObject("AxiSwitchLedX30.OcxState"), System.Windows.Forms.AxHost.State)
		Me.AxiSwitchLedX30.Size = New System.Drawing.Size(38, 18)
		Me.AxiSwitchLedX30.TabIndex = 52
		'
		'Label48
		'
		Me.Label48.AutoSize = True
		Me.Label48.Location = New System.Drawing.Point(330, 255)
		Me.Label48.Name = "Label48"
		Me.Label48.Size = New System.Drawing.Size(41, 13)
		Me.Label48.TabIndex = 51
		Me.Label48.Text = "Mixer 4"
		'
		'AxiSwitchLedX31
		'
		Me.AxiSwitchLedX31.Location = New System.Drawing.Point(271, 249)
		Me.AxiSwitchLedX31.Name = "AxiSwitchLedX31"
		Me.AxiSwitchLedX31.OcxState = CType(resources.GetObject("AxiSwitchLedX31.OcxState"), System.Windows.Forms.AxHost.State)
		Me.AxiSwitchLedX31.Size = New System.Drawing.Size(38, 18)
		Me.AxiSwitchLedX31.TabIndex = 50
		'
		'Label49
		'
		Me.Label49.AutoSize = True
		Me.Label49.Location = New System.Drawing.Point(330, 231)
		Me.Label49.Name = "Label49"
		Me.Label49.Size = New System.Drawing.Size(41, 13)
		Me.Label49.TabIndex = 49
		Me.Label49.Text = "Mixer 3"
		'
		'AxiSwitchLedX32
		'
		Me.AxiSwitchLedX32.Location = New System.Drawing.Point(271, 225)
		Me.AxiSwitchLedX32.Name = "AxiSwitchLedX32"
		Me.AxiSwitchLedX32.OcxState = CType(resources.GetObject("AxiSwitchLedX32.OcxState"), System.Windows.Forms.AxHost.State)
		Me.AxiSwitchLedX32.Size = New System.Drawing.Size(38, 18)
		Me.AxiSwitchLedX32.TabIndex = 48
		'
		'Label50
		'
		Me.Label50.AutoSize = True
		Me.Label50.Location = New System.Drawing.Point(330, 213)
		Me.Label50.Name = "Label50"
		Me.Label50.Size = New System.Drawing.Size(41, 13)
		Me.Label50.TabIndex = 47
		Me.Label50.Text = "Mixer 2"
		'
		'AxiSwitchLedX33
		'
		Me.AxiSwitchLedX33.Location = New System.Drawing.Point(271, 207)
		Me.AxiSwitchLedX33.Name = "AxiSwitchLedX33"
		Me.AxiSwitchLedX33.OcxState = CType(resources.GetObject("AxiSwitchLedX33.OcxState"), System.Windows.Forms.AxHost.State)
		Me.AxiSwitchLedX33.Size = New System.Drawing.Size(38, 18)
		Me.AxiSwitchLedX33.TabIndex = 46
		'
		'Label51
		'
		Me.Label51.AutoSize = True
		Me.Label51.Location = New System.Drawing.Point(330, 188)
		Me.Label51.Name = "Label51"
		Me.Label51.Size = New System.Drawing.Size(41, 13)
		Me.Label51.TabIndex = 45
		Me.Label51.Text = "Mixer 1"
		'
		'AxiSwitchLedX34
		'
		Me.AxiSwitchLedX34.Location = New System.Drawing.Point(271, 182)
		Me.AxiSwitchLedX34.Name = "AxiSwitchLedX34"
		Me.AxiSwitchLedX34.OcxState = CType(resources.GetObject("AxiSwitchLedX34.OcxState"), System.Windows.Forms.AxHost.State)
		Me.AxiSwitchLedX34.Size = New System.Drawing.Size(38, 18)
		Me.AxiSwitchLedX34.TabIndex = 44
		'
		'Label52
		'
		Me.Label52.AutoSize = True
		Me.Label52.Location = New System.Drawing.Point(330, 154)
		Me.Label52.Name = "Label52"
		Me.Label52.Size = New System.Drawing.Size(80, 13)
		Me.Label52.TabIndex = 43
		Me.Label52.Text = "Magnete cialda"
		'
		'AxiSwitchLedX35
		'
		Me.AxiSwitchLedX35.Location = New System.Drawing.Point(271, 148)
		Me.AxiSwitchLedX35.Name = "AxiSwitchLedX35"
		Me.AxiSwitchLedX35.OcxState = CType(resources.GetObject("AxiSwitchLedX35.OcxState"), System.Windows.Forms.AxHost.State)
		Me.AxiSwitchLedX35.Size = New System.Drawing.Size(38, 18)
		Me.AxiSwitchLedX35.TabIndex = 42
		'
		'Label53
		'
		Me.Label53.AutoSize = True
		Me.Label53.Location = New System.Drawing.Point(330, 116)
		Me.Label53.Name = "Label53"
		Me.Label53.Size = New System.Drawing.Size(146, 13)
		Me.Label53.TabIndex = 41
		Me.Label53.Text = "Elettrovalvola ingresso acqua"
		'
		'AxiSwitchLedX36
		'
		Me.AxiSwitchLedX36.Location = New System.Drawing.Point(271, 110)
		Me.AxiSwitchLedX36.Name = "AxiSwitchLedX36"
		Me.AxiSwitchLedX36.OcxState = CType(resources.GetObject("AxiSwitchLedX36.OcxState"), System.Windows.Forms.AxHost.State)
		Me.AxiSwitchLedX36.Size = New System.Drawing.Size(38, 18)
		Me.AxiSwitchLedX36.TabIndex = 40
		'
		'Label54
		'
		Me.Label54.AutoSize = True
		Me.Label54.Location = New System.Drawing.Point(330, 89)
		Me.Label54.Name = "Label54"
		Me.Label54.Size = New System.Drawing.Size(80, 13)
		Me.Label54.TabIndex = 39
		Me.Label54.Text = "Elettrovalvola 6"
		'
		'AxiSwitchLedX37
		'
		Me.AxiSwitchLedX37.Location = New System.Drawing.Point(271, 83)
		Me.AxiSwitchLedX37.Name = "AxiSwitchLedX37"
		Me.AxiSwitchLedX37.OcxState = CType(resources.GetObject("AxiSwitchLedX37.OcxState"), System.Windows.Forms.AxHost.State)
		Me.AxiSwitchLedX37.Size = New System.Drawing.Size(38, 18)
		Me.AxiSwitchLedX37.TabIndex = 38
		'
		'Label55
		'
		Me.Label55.AutoSize = True
		Me.Label55.Location = New System.Drawing.Point(330, 59)
		Me.Label55.Name = "Label55"
		Me.Label55.Size = New System.Drawing.Size(80, 13)
		Me.Label55.TabIndex = 37
		Me.Label55.Text = "Elettrovalvola 5"
		'
		'AxiSwitchLedX38
		'
		Me.AxiSwitchLedX38.Location = New System.Drawing.Point(271, 59)
		Me.AxiSwitchLedX38.Name = "AxiSwitchLedX38"
		Me.AxiSwitchLedX38.OcxState = CType(resources.GetObject("AxiSwitchLedX38.OcxState"), System.Windows.Forms.AxHost.State)
		Me.AxiSwitchLedX38.Size = New System.Drawing.Size(38, 18)
		Me.AxiSwitchLedX38.TabIndex = 36
		'
		'Label56
		'
		Me.Label56.AutoSize = True
		Me.Label56.Location = New System.Drawing.Point(330, 38)
		Me.Label56.Name = "Label56"
		Me.Label56.Size = New System.Drawing.Size(80, 13)
		Me.Label56.TabIndex = 35
		Me.Label56.Text = "Elettrovalvola 4"
		'
		'AxiSwitchLedX39
		'
		Me.AxiSwitchLedX39.Location = New System.Drawing.Point(271, 32)
		Me.AxiSwitchLedX39.Name = "AxiSwitchLedX39"
		Me.AxiSwitchLedX39.OcxState = CType(resources.GetObject("AxiSwitchLedX39.OcxState"), System.Windows.Forms.AxHost.State)
		Me.AxiSwitchLedX39.Size = New System.Drawing.Size(38, 18)
		Me.AxiSwitchLedX39.TabIndex = 34
		'
		'Label57
		'
		Me.Label57.AutoSize = True
		Me.Label57.Location = New System.Drawing.Point(82, 297)
		Me.Label57.Name = "Label57"
		Me.Label57.Size = New System.Drawing.Size(80, 13)
		Me.Label57.TabIndex = 33
		Me.Label57.Text = "Elettrovalvola 3"
		'
		'AxiSwitchLedX40
		'
		Me.AxiSwitchLedX40.Location = New System.Drawing.Point(23, 291)
		Me.AxiSwitchLedX40.Name = "AxiSwitchLedX40"
		Me.AxiSwitchLedX40.OcxState = CType(resources.GetObject("AxiSwitchLedX40.OcxState"), System.Windows.Forms.AxHost.State)
		Me.AxiSwitchLedX40.Size = New System.Drawing.Size(38, 18)
		Me.AxiSwitchLedX40.TabIndex = 32
		'
		'Label58
		'
		Me.Label58.AutoSize = True
		Me.Label58.Location = New System.Drawing.Point(82, 267)
		Me.Label58.Name = "Label58"
		Me.Label58.Size = New System.Drawing.Size(80, 13)
		Me.Label58.TabIndex = 31
		Me.Label58.Text = "Elettrovalvola 2"
		'
		'AxiSwitchLedX41
		'
		Me.AxiSwitchLedX41.Location = New System.Drawing.Point(23, 267)
		Me.AxiSwitchLedX41.Name = "AxiSwitchLedX41"
		Me.AxiSwitchLedX41.OcxState = CType(resources.GetObject("AxiSwitchLedX41.OcxState"), System.Windows.Forms.AxHost.State)
		Me.AxiSwitchLedX41.Size = New System.Drawing.Size(38, 18)
		Me.AxiSwitchLedX41.TabIndex = 30
		'
		'Label59
		'
		Me.Label59.AutoSize = True
		Me.Label59.Location = New System.Drawing.Point(82, 246)
		Me.Label59.Name = "Label59"
		Me.Label59.Size = New System.Drawing.Size(80, 13)
		Me.Label59.TabIndex = 29
		Me.Label59.Text = "Elettrovalvola 1"
		'
		'AxiSwitchLedX42
		'
		Me.AxiSwitchLedX42.Location = New System.Drawing.Point(23, 240)
		Me.AxiSwitchLedX42.Name = "AxiSwitchLedX42"
		Me.AxiSwitchLedX42.OcxState = CType(resources.GetObject("AxiSwitchLedX42.OcxState"), System.Windows.Forms.AxHost.State)
		Me.AxiSwitchLedX42.Size = New System.Drawing.Size(38, 18)
		Me.AxiSwitchLedX42.TabIndex = 28
		'
		'Label60
		'
		Me.Label60.AutoSize = True
		Me.Label60.Location = New System.Drawing.Point(82, 213)
		Me.Label60.Name = "Label60"
		Me.Label60.Size = New System.Drawing.Size(172, 13)
		Me.Label60.TabIndex = 27
		Me.Label60.Text = "Magnete o convogliatore zucchero"
		'
		'AxiSwitchLedX43
		'
		Me.AxiSwitchLedX43.Location = New System.Drawing.Point(23, 207)
		Me.AxiSwitchLedX43.Name = "AxiSwitchLedX43"
		Me.AxiSwitchLedX43.OcxState = CType(resources.GetObject("AxiSwitchLedX43.OcxState"), System.Windows.Forms.AxHost.State)
		Me.AxiSwitchLedX43.Size = New System.Drawing.Size(38, 18)
		Me.AxiSwitchLedX43.TabIndex = 26
		'
		'Label61
		'
		Me.Label61.AutoSize = True
		Me.Label61.Location = New System.Drawing.Point(82, 181)
		Me.Label61.Name = "Label61"
		Me.Label61.Size = New System.Drawing.Size(78, 13)
		Me.Label61.TabIndex = 25
		Me.Label61.Text = "Motoriduttore 7"
		'
		'AxiSwitchLedX44
		'
		Me.AxiSwitchLedX44.Location = New System.Drawing.Point(23, 175)
		Me.AxiSwitchLedX44.Name = "AxiSwitchLedX44"
		Me.AxiSwitchLedX44.OcxState = CType(resources.GetObject("AxiSwitchLedX44.OcxState"), System.Windows.Forms.AxHost.State)
		Me.AxiSwitchLedX44.Size = New System.Drawing.Size(38, 18)
		Me.AxiSwitchLedX44.TabIndex = 24
		'
		'Label62
		'
		Me.Label62.AutoSize = True
		Me.Label62.Location = New System.Drawing.Point(82, 154)
		Me.Label62.Name = "Label62"
		Me.Label62.Size = New System.Drawing.Size(78, 13)
		Me.Label62.TabIndex = 23
		Me.Label62.Text = "Motoriduttore 6"
		'
		'AxiSwitchLedX45
		'
		Me.AxiSwitchLedX45.Location = New System.Drawing.Point(23, 148)
		Me.AxiSwitchLedX45.Name = "AxiSwitchLedX45"
		Me.AxiSwitchLedX45.OcxState = CType(resources.GetObject("AxiSwitchLedX45.OcxState"), System.Windows.Forms.AxHost.State)
		Me.AxiSwitchLedX45.Size = New System.Drawing.Size(38, 18)
		Me.AxiSwitchLedX45.TabIndex = 22
		'
		'Label63
		'
		Me.Label63.AutoSize = True
		Me.Label63.Location = New System.Drawing.Point(82, 130)
		Me.Label63.Name = "Label63"
		Me.Label63.Size = New System.Drawing.Size(78, 13)
		Me.Label63.TabIndex = 21
		Me.Label63.Text = "Motoriduttore 5"
		'
		'AxiSwitchLedX46
		'
		Me.AxiSwitchLedX46.Location = New System.Drawing.Point(23, 124)
		Me.AxiSwitchLedX46.Name = "AxiSwitchLedX46"
		Me.AxiSwitchLedX46.OcxState = CType(resources.GetObject("AxiSwitchLedX46.OcxState"), System.Windows.Forms.AxHost.State)
		Me.AxiSwitchLedX46.Size = New System.Drawing.Size(38, 18)
		Me.AxiSwitchLedX46.TabIndex = 20
		'
		'Label64
		'
		Me.Label64.AutoSize = True
		Me.Label64.Location = New System.Drawing.Point(82, 103)
		Me.Label64.Name = "Label64"
		Me.Label64.Size = New System.Drawing.Size(78, 13)
		Me.Label64.TabIndex = 19
		Me.Label64.Text = "Motoriduttore 4"
		'
		'AxiSwitchLedX47
		'
		Me.AxiSwitchLedX47.Location = New System.Drawing.Point(23, 97)
		Me.AxiSwitchLedX47.Name = "AxiSwitchLedX47"
		Me.AxiSwitchLedX47.OcxState = CType(resources.GetObject("AxiSwitchLedX47.OcxState"), System.Windows.Forms.AxHost.State)
		Me.AxiSwitchLedX47.Size = New System.Drawing.Size(38, 18)
		Me.AxiSwitchLedX47.TabIndex = 18
		'
		'Label65
		'
		Me.Label65.AutoSize = True
		Me.Label65.Location = New System.Drawing.Point(82, 79)
		Me.Label65.Name = "Label65"
		Me.Label65.Size = New System.Drawing.Size(78, 13)
		Me.Label65.TabIndex = 17
		Me.Label65.Text = "Motoriduttore 3"
		'
		'AxiSwitchLedX48
		'
		Me.AxiSwitchLedX48.Location = New System.Drawing.Point(23, 73)
		Me.AxiSwitchLedX48.Name = "AxiSwitchLedX48"
		Me.AxiSwitchLedX48.OcxState = CType(resources.GetObject("AxiSwitchLedX48.OcxState"), System.Windows.Forms.AxHost.State)
		Me.AxiSwitchLedX48.Size = New System.Drawing.Size(38, 18)
		Me.AxiSwitchLedX48.TabIndex = 16
		'
		'Label66
		'
		Me.Label66.AutoSize = True
		Me.Label66.Location = New System.Drawing.Point(82, 52)
		Me.Label66.Name = "Label66"
		Me.Label66.Size = New System.Drawing.Size(78, 13)
		Me.Label66.TabIndex = 15
		Me.Label66.Text = "Motoriduttore 2"
		'
		'AxiSwitchLedX49
		'
		Me.AxiSwitchLedX49.Location = New System.Drawing.Point(23, 46)
		Me.AxiSwitchLedX49.Name = "AxiSwitchLedX49"
		Me.AxiSwitchLedX49.OcxState = CType(resources.GetObject("AxiSwitchLedX49.OcxState"), System.Windows.Forms.AxHost.State)
		Me.AxiSwitchLedX49.Size = New System.Drawing.Size(38, 18)
		Me.AxiSwitchLedX49.TabIndex = 14
		'
		'Label67
		'
		Me.Label67.AutoSize = True
		Me.Label67.Location = New System.Drawing.Point(82, 19)
		Me.Label67.Name = "Label67"
		Me.Label67.Size = New System.Drawing.Size(78, 13)
		Me.Label67.TabIndex = 13
		Me.Label67.Text = "Motoriduttore 1"
		'
		'AxiSwitchLedX50
		'
		Me.AxiSwitchLedX50.Location = New System.Drawing.Point(23, 13)
		Me.AxiSwitchLedX50.Name = "AxiSwitchLedX50"
		Me.AxiSwitchLedX50.OcxState = CType(resources.GetObject("AxiSwitchLedX50.OcxState"), System.Windows.Forms.AxHost.State)
		Me.AxiSwitchLedX50.Size = New System.Drawing.Size(38, 18)
		Me.AxiSwitchLedX50.TabIndex = 0
		'
		'Slabel1
		'
		Me.Slabel1.BackColor = System.Drawing.Color.Red
		Me.Slabel1.Location = New System.Drawing.Point(851, 41)
		Me.Slabel1.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
		Me.Slabel1.Name = "Slabel1"
		Me.Slabel1.Size = New System.Drawing.Size(61, 17)
		Me.Slabel1.TabIndex = 229
		Me.Slabel1.Visible = False
		'
		'Slabel0
		'
		Me.Slabel0.BackColor = System.Drawing.Color.Red
		Me.Slabel0.Location = New System.Drawing.Point(851, 9)
		Me.Slabel0.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
		Me.Slabel0.Name = "Slabel0"
		Me.Slabel0.Size = New System.Drawing.Size(61, 17)
		Me.Slabel0.TabIndex = 228
		Me.Slabel0.Visible = False
		'
		'frmInOut
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.ClientSize = New System.Drawing.Size(849, 530)
		Me.Controls.Add(Me.Slabel1)
		Me.Controls.Add(Me.Slabel0)
		Me.Controls.Add(Me.GroupBox3)
		Me.Controls.Add(Me.GroupBox1)
		Me.Controls.Add(Me.TabControl1)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.MaximizeBox = False
		Me.Name = "frmInOut"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "Test IN / OUT"
		Me.TabControl1.ResumeLayout(False)
		Me.TabPage1.ResumeLayout(False)
		Me.GroupBox2.ResumeLayout(False)
		Me.GroupBox2.PerformLayout()
		Me.GroupBoxIS1.ResumeLayout(False)
		Me.GroupBoxIS1.PerformLayout()
		Me.GroupBoxOUT.ResumeLayout(False)
		Me.GroupBoxOUT.PerformLayout()
		Me.GroupBoxTemp.ResumeLayout(False)
		Me.GroupBoxExp.ResumeLayout(False)
		Me.GroupBoxExp.PerformLayout()
		CType(Me.AxiSwitchLedX277, System.ComponentModel.ISupportInitialize).EndInit()
		Me.TabPage2.ResumeLayout(False)
		Me.GroupBoxIS2.ResumeLayout(False)
		Me.GroupBoxIS2.PerformLayout()
		Me.TabPage3.ResumeLayout(False)
		Me.GroupBoxIS3.ResumeLayout(False)
		Me.GroupBoxIS3.PerformLayout()
		Me.GroupBox1.ResumeLayout(False)
		Me.GroupBox1.PerformLayout()
		Me.GroupBox3.ResumeLayout(False)
		CType(Me.AxiSwitchLedX26, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.AxiSwitchLedX27, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.AxiSwitchLedX28, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.AxiSwitchLedX29, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.AxiSwitchLedX30, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.AxiSwitchLedX31, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.AxiSwitchLedX32, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.AxiSwitchLedX33, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.AxiSwitchLedX34, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.AxiSwitchLedX35, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.AxiSwitchLedX36, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.AxiSwitchLedX37, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.AxiSwitchLedX38, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.AxiSwitchLedX39, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.AxiSwitchLedX40, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.AxiSwitchLedX41, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.AxiSwitchLedX42, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.AxiSwitchLedX43, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.AxiSwitchLedX44, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.AxiSwitchLedX45, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.AxiSwitchLedX46, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.AxiSwitchLedX47, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.AxiSwitchLedX48, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.AxiSwitchLedX49, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.AxiSwitchLedX50, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)

	End Sub
End Class
