<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmTemperatura
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public WithEvents Slabel0 As System.Windows.Forms.Label
	Friend WithEvents Timer1 As System.Windows.Forms.Timer
	Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
	Private WithEvents TextBox1_0 As System.Windows.Forms.TextBox
	Private WithEvents Label1_0 As System.Windows.Forms.Label
	Private WithEvents HScrollBar1_0 As System.Windows.Forms.HScrollBar
	Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
	Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
	Private WithEvents GroupBox1 As System.Windows.Forms.GroupBox
	Private WithEvents HScrollBar1_2 As System.Windows.Forms.HScrollBar
	Private WithEvents TextBox1_2 As System.Windows.Forms.TextBox
	Friend WithEvents Label1_2 As System.Windows.Forms.Label
	Private WithEvents HScrollBar1_1 As System.Windows.Forms.HScrollBar
	Private WithEvents TextBox1_1 As System.Windows.Forms.TextBox
	Friend WithEvents Label1_1 As System.Windows.Forms.Label
	Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
	Public WithEvents Slabel1 As System.Windows.Forms.Label
	Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
	Friend WithEvents HScrollBar3_6 As System.Windows.Forms.HScrollBar
	Friend WithEvents TextBox3_6 As System.Windows.Forms.TextBox
	Friend WithEvents Label1 As System.Windows.Forms.Label
	Friend WithEvents HScrollBar3_5 As System.Windows.Forms.HScrollBar
	Friend WithEvents TextBox3_5 As System.Windows.Forms.TextBox
	Friend WithEvents Label2 As System.Windows.Forms.Label
	Friend WithEvents HScrollBar3_4 As System.Windows.Forms.HScrollBar
	Friend WithEvents TextBox3_4 As System.Windows.Forms.TextBox
	Friend WithEvents Label3 As System.Windows.Forms.Label
	Friend WithEvents HScrollBar3_3 As System.Windows.Forms.HScrollBar
	Friend WithEvents TextBox3_3 As System.Windows.Forms.TextBox
	Friend WithEvents Label4 As System.Windows.Forms.Label
	Friend WithEvents HScrollBar3_2 As System.Windows.Forms.HScrollBar
	Friend WithEvents TextBox3_2 As System.Windows.Forms.TextBox
	Friend WithEvents Label5 As System.Windows.Forms.Label
	Friend WithEvents TextBox3_1 As System.Windows.Forms.TextBox
	Friend WithEvents Label6 As System.Windows.Forms.Label
	Friend WithEvents HScrollBar3_0 As System.Windows.Forms.HScrollBar
	Friend WithEvents TextBox3_0 As System.Windows.Forms.TextBox
	Friend WithEvents Label7 As System.Windows.Forms.Label
	Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
	Friend WithEvents HScrollBar2_6 As System.Windows.Forms.HScrollBar
	Friend WithEvents TextBox2_6 As System.Windows.Forms.TextBox
	Friend WithEvents Label4_6 As System.Windows.Forms.Label
	Friend WithEvents HScrollBar2_5 As System.Windows.Forms.HScrollBar
	Friend WithEvents TextBox2_5 As System.Windows.Forms.TextBox
	Friend WithEvents Label4_5 As System.Windows.Forms.Label
	Friend WithEvents HScrollBar2_4 As System.Windows.Forms.HScrollBar
	Friend WithEvents TextBox2_4 As System.Windows.Forms.TextBox
	Friend WithEvents Label4_4 As System.Windows.Forms.Label
	Friend WithEvents HScrollBar2_3 As System.Windows.Forms.HScrollBar
	Friend WithEvents TextBox2_3 As System.Windows.Forms.TextBox
	Friend WithEvents Label4_3 As System.Windows.Forms.Label
	Friend WithEvents HScrollBar2_2 As System.Windows.Forms.HScrollBar
	Friend WithEvents TextBox2_2 As System.Windows.Forms.TextBox
	Friend WithEvents Label4_2 As System.Windows.Forms.Label
	Friend WithEvents HScrollBar2_1 As System.Windows.Forms.HScrollBar
	Friend WithEvents TextBox2_1 As System.Windows.Forms.TextBox
	Friend WithEvents Label4_1 As System.Windows.Forms.Label
	Friend WithEvents HScrollBar2_0 As System.Windows.Forms.HScrollBar
	Friend WithEvents TextBox2_0 As System.Windows.Forms.TextBox
	Friend WithEvents Label4_0 As System.Windows.Forms.Label
	Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
	Private WithEvents Label10 As System.Windows.Forms.Label
	Private WithEvents AxiSwitchToggleX1_3 As AxisDigitalLibrary.AxiSwitchToggleX
	Private WithEvents Label9 As System.Windows.Forms.Label
	Private WithEvents AxiSwitchToggleX1_2 As AxisDigitalLibrary.AxiSwitchToggleX
	Private WithEvents Label8 As System.Windows.Forms.Label
	Private WithEvents AxiSwitchToggleX1_1 As AxisDigitalLibrary.AxiSwitchToggleX
	Private WithEvents Label2_12 As System.Windows.Forms.Label
	Private WithEvents Label2_11 As System.Windows.Forms.Label
	Private WithEvents Label1_34 As System.Windows.Forms.Label
	Private WithEvents AxiSwitchToggleX1_0 As AxisDigitalLibrary.AxiSwitchToggleX
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmTemperatura))
        Me.Slabel0 = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.HScrollBar3_6 = New System.Windows.Forms.HScrollBar
        Me.TextBox3_6 = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.HScrollBar3_5 = New System.Windows.Forms.HScrollBar
        Me.TextBox3_5 = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.HScrollBar3_4 = New System.Windows.Forms.HScrollBar
        Me.TextBox3_4 = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.HScrollBar3_3 = New System.Windows.Forms.HScrollBar
        Me.TextBox3_3 = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.HScrollBar3_2 = New System.Windows.Forms.HScrollBar
        Me.TextBox3_2 = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.HScrollBar3_1 = New System.Windows.Forms.HScrollBar
        Me.TextBox3_1 = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.HScrollBar3_0 = New System.Windows.Forms.HScrollBar
        Me.TextBox3_0 = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.TextBox1_0 = New System.Windows.Forms.TextBox
        Me.Label1_0 = New System.Windows.Forms.Label
        Me.HScrollBar1_0 = New System.Windows.Forms.HScrollBar
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.AxiSwitchToggleX1_3 = New AxisDigitalLibrary.AxiSwitchToggleX
        Me.Label9 = New System.Windows.Forms.Label
        Me.AxiSwitchToggleX1_2 = New AxisDigitalLibrary.AxiSwitchToggleX
        Me.Label8 = New System.Windows.Forms.Label
        Me.AxiSwitchToggleX1_1 = New AxisDigitalLibrary.AxiSwitchToggleX
        Me.Label2_12 = New System.Windows.Forms.Label
        Me.Label2_11 = New System.Windows.Forms.Label
        Me.Label1_34 = New System.Windows.Forms.Label
        Me.AxiSwitchToggleX1_0 = New AxisDigitalLibrary.AxiSwitchToggleX
        Me.HScrollBar1_2 = New System.Windows.Forms.HScrollBar
        Me.TextBox1_2 = New System.Windows.Forms.TextBox
        Me.Label1_2 = New System.Windows.Forms.Label
        Me.HScrollBar1_1 = New System.Windows.Forms.HScrollBar
        Me.TextBox1_1 = New System.Windows.Forms.TextBox
        Me.Label1_1 = New System.Windows.Forms.Label
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.HScrollBar2_6 = New System.Windows.Forms.HScrollBar
        Me.TextBox2_6 = New System.Windows.Forms.TextBox
        Me.Label4_6 = New System.Windows.Forms.Label
        Me.HScrollBar2_5 = New System.Windows.Forms.HScrollBar
        Me.TextBox2_5 = New System.Windows.Forms.TextBox
        Me.Label4_5 = New System.Windows.Forms.Label
        Me.HScrollBar2_4 = New System.Windows.Forms.HScrollBar
        Me.TextBox2_4 = New System.Windows.Forms.TextBox
        Me.Label4_4 = New System.Windows.Forms.Label
        Me.HScrollBar2_3 = New System.Windows.Forms.HScrollBar
        Me.TextBox2_3 = New System.Windows.Forms.TextBox
        Me.Label4_3 = New System.Windows.Forms.Label
        Me.HScrollBar2_2 = New System.Windows.Forms.HScrollBar
        Me.TextBox2_2 = New System.Windows.Forms.TextBox
        Me.Label4_2 = New System.Windows.Forms.Label
        Me.HScrollBar2_1 = New System.Windows.Forms.HScrollBar
        Me.TextBox2_1 = New System.Windows.Forms.TextBox
        Me.Label4_1 = New System.Windows.Forms.Label
        Me.HScrollBar2_0 = New System.Windows.Forms.HScrollBar
        Me.TextBox2_0 = New System.Windows.Forms.TextBox
        Me.Label4_0 = New System.Windows.Forms.Label
        Me.Slabel1 = New System.Windows.Forms.Label
        Me.TabPage3.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.AxiSwitchToggleX1_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxiSwitchToggleX1_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxiSwitchToggleX1_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxiSwitchToggleX1_0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Slabel0
        '
        Me.Slabel0.BackColor = System.Drawing.Color.Red
        Me.Slabel0.Location = New System.Drawing.Point(14, 353)
        Me.Slabel0.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Slabel0.Name = "Slabel0"
        Me.Slabel0.Size = New System.Drawing.Size(23, 17)
        Me.Slabel0.TabIndex = 6
        Me.Slabel0.Visible = False
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.GroupBox3)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(351, 312)
        Me.TabPage3.TabIndex = 5
        Me.TabPage3.Text = "Slave 3"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.HScrollBar3_6)
        Me.GroupBox3.Controls.Add(Me.TextBox3_6)
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Controls.Add(Me.HScrollBar3_5)
        Me.GroupBox3.Controls.Add(Me.TextBox3_5)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Controls.Add(Me.HScrollBar3_4)
        Me.GroupBox3.Controls.Add(Me.TextBox3_4)
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Controls.Add(Me.HScrollBar3_3)
        Me.GroupBox3.Controls.Add(Me.TextBox3_3)
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Controls.Add(Me.HScrollBar3_2)
        Me.GroupBox3.Controls.Add(Me.TextBox3_2)
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.HScrollBar3_1)
        Me.GroupBox3.Controls.Add(Me.TextBox3_1)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Controls.Add(Me.HScrollBar3_0)
        Me.GroupBox3.Controls.Add(Me.TextBox3_0)
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Location = New System.Drawing.Point(18, 20)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(311, 273)
        Me.GroupBox3.TabIndex = 24
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Impostazioni Freddo"
        '
        'HScrollBar3_6
        '
        Me.HScrollBar3_6.LargeChange = 1
        Me.HScrollBar3_6.Location = New System.Drawing.Point(224, 238)
        Me.HScrollBar3_6.Maximum = 30
        Me.HScrollBar3_6.Minimum = 1
        Me.HScrollBar3_6.Name = "HScrollBar3_6"
        Me.HScrollBar3_6.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar3_6.TabIndex = 40
        Me.HScrollBar3_6.Value = 1
        '
        'TextBox3_6
        '
        Me.TextBox3_6.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox3_6.Location = New System.Drawing.Point(153, 238)
        Me.TextBox3_6.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox3_6.Name = "TextBox3_6"
        Me.TextBox3_6.ReadOnly = True
        Me.TextBox3_6.Size = New System.Drawing.Size(65, 21)
        Me.TextBox3_6.TabIndex = 39
        Me.TextBox3_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(7, 246)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(67, 13)
        Me.Label1.TabIndex = 38
        Me.Label1.Text = "Sbrina Per"
        '
        'HScrollBar3_5
        '
        Me.HScrollBar3_5.LargeChange = 1
        Me.HScrollBar3_5.Location = New System.Drawing.Point(224, 201)
        Me.HScrollBar3_5.Maximum = 12
        Me.HScrollBar3_5.Minimum = 1
        Me.HScrollBar3_5.Name = "HScrollBar3_5"
        Me.HScrollBar3_5.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar3_5.TabIndex = 37
        Me.HScrollBar3_5.Value = 1
        '
        'TextBox3_5
        '
        Me.TextBox3_5.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox3_5.Location = New System.Drawing.Point(153, 202)
        Me.TextBox3_5.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox3_5.Name = "TextBox3_5"
        Me.TextBox3_5.ReadOnly = True
        Me.TextBox3_5.Size = New System.Drawing.Size(65, 21)
        Me.TextBox3_5.TabIndex = 36
        Me.TextBox3_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(7, 210)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(78, 13)
        Me.Label2.TabIndex = 35
        Me.Label2.Text = "Sbrina Dopo"
        '
        'HScrollBar3_4
        '
        Me.HScrollBar3_4.LargeChange = 1
        Me.HScrollBar3_4.Location = New System.Drawing.Point(224, 169)
        Me.HScrollBar3_4.Maximum = 9
        Me.HScrollBar3_4.Minimum = 1
        Me.HScrollBar3_4.Name = "HScrollBar3_4"
        Me.HScrollBar3_4.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar3_4.TabIndex = 34
        Me.HScrollBar3_4.Value = 1
        '
        'TextBox3_4
        '
        Me.TextBox3_4.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox3_4.Location = New System.Drawing.Point(153, 170)
        Me.TextBox3_4.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox3_4.Name = "TextBox3_4"
        Me.TextBox3_4.ReadOnly = True
        Me.TextBox3_4.Size = New System.Drawing.Size(65, 21)
        Me.TextBox3_4.TabIndex = 33
        Me.TextBox3_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(7, 178)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(90, 13)
        Me.Label3.TabIndex = 32
        Me.Label3.Text = "Tempo Sicura "
        '
        'HScrollBar3_3
        '
        Me.HScrollBar3_3.LargeChange = 1
        Me.HScrollBar3_3.Location = New System.Drawing.Point(224, 134)
        Me.HScrollBar3_3.Maximum = 50
        Me.HScrollBar3_3.Minimum = 5
        Me.HScrollBar3_3.Name = "HScrollBar3_3"
        Me.HScrollBar3_3.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar3_3.TabIndex = 31
        Me.HScrollBar3_3.Value = 5
        '
        'TextBox3_3
        '
        Me.TextBox3_3.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox3_3.Location = New System.Drawing.Point(153, 135)
        Me.TextBox3_3.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox3_3.Name = "TextBox3_3"
        Me.TextBox3_3.ReadOnly = True
        Me.TextBox3_3.Size = New System.Drawing.Size(65, 21)
        Me.TextBox3_3.TabIndex = 30
        Me.TextBox3_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(7, 143)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(81, 13)
        Me.Label4.TabIndex = 29
        Me.Label4.Text = "Delta Sicura "
        '
        'HScrollBar3_2
        '
        Me.HScrollBar3_2.LargeChange = 1
        Me.HScrollBar3_2.Location = New System.Drawing.Point(224, 98)
        Me.HScrollBar3_2.Maximum = 50
        Me.HScrollBar3_2.Minimum = 10
        Me.HScrollBar3_2.Name = "HScrollBar3_2"
        Me.HScrollBar3_2.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar3_2.TabIndex = 28
        Me.HScrollBar3_2.Value = 10
        '
        'TextBox3_2
        '
        Me.TextBox3_2.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox3_2.Location = New System.Drawing.Point(153, 99)
        Me.TextBox3_2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox3_2.Name = "TextBox3_2"
        Me.TextBox3_2.ReadOnly = True
        Me.TextBox3_2.Size = New System.Drawing.Size(65, 21)
        Me.TextBox3_2.TabIndex = 27
        Me.TextBox3_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(7, 107)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(77, 13)
        Me.Label5.TabIndex = 26
        Me.Label5.Text = "Delta Temp."
        '
        'HScrollBar3_1
        '
        Me.HScrollBar3_1.LargeChange = 1
        Me.HScrollBar3_1.Location = New System.Drawing.Point(224, 63)
        Me.HScrollBar3_1.Maximum = 10
        Me.HScrollBar3_1.Name = "HScrollBar3_1"
        Me.HScrollBar3_1.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar3_1.TabIndex = 25
        '
        'TextBox3_1
        '
        Me.TextBox3_1.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox3_1.Location = New System.Drawing.Point(153, 64)
        Me.TextBox3_1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox3_1.Name = "TextBox3_1"
        Me.TextBox3_1.ReadOnly = True
        Me.TextBox3_1.Size = New System.Drawing.Size(65, 21)
        Me.TextBox3_1.TabIndex = 24
        Me.TextBox3_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(7, 72)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(81, 13)
        Me.Label6.TabIndex = 23
        Me.Label6.Text = "Offset Temp."
        '
        'HScrollBar3_0
        '
        Me.HScrollBar3_0.LargeChange = 1
        Me.HScrollBar3_0.Location = New System.Drawing.Point(224, 30)
        Me.HScrollBar3_0.Maximum = 151
        Me.HScrollBar3_0.Minimum = 10
        Me.HScrollBar3_0.Name = "HScrollBar3_0"
        Me.HScrollBar3_0.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar3_0.TabIndex = 22
        Me.HScrollBar3_0.Value = 10
        '
        'TextBox3_0
        '
        Me.TextBox3_0.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox3_0.Location = New System.Drawing.Point(153, 31)
        Me.TextBox3_0.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox3_0.Name = "TextBox3_0"
        Me.TextBox3_0.ReadOnly = True
        Me.TextBox3_0.Size = New System.Drawing.Size(65, 21)
        Me.TextBox3_0.TabIndex = 21
        Me.TextBox3_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(7, 39)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(119, 13)
        Me.Label7.TabIndex = 20
        Me.Label7.Text = "Temperatura spirali"
        '
        'TextBox1_0
        '
        Me.TextBox1_0.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1_0.Location = New System.Drawing.Point(145, 23)
        Me.TextBox1_0.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox1_0.Name = "TextBox1_0"
        Me.TextBox1_0.ReadOnly = True
        Me.TextBox1_0.Size = New System.Drawing.Size(65, 22)
        Me.TextBox1_0.TabIndex = 18
        Me.TextBox1_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1_0
        '
        Me.Label1_0.AutoSize = True
        Me.Label1_0.Location = New System.Drawing.Point(16, 33)
        Me.Label1_0.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1_0.Name = "Label1_0"
        Me.Label1_0.Size = New System.Drawing.Size(97, 14)
        Me.Label1_0.TabIndex = 17
        Me.Label1_0.Text = "Caldaia Cialde"
        '
        'HScrollBar1_0
        '
        Me.HScrollBar1_0.LargeChange = 1
        Me.HScrollBar1_0.Location = New System.Drawing.Point(226, 23)
        Me.HScrollBar1_0.Maximum = 110
        Me.HScrollBar1_0.Minimum = 70
        Me.HScrollBar1_0.Name = "HScrollBar1_0"
        Me.HScrollBar1_0.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar1_0.TabIndex = 19
        Me.HScrollBar1_0.Value = 70
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Location = New System.Drawing.Point(13, 12)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(359, 338)
        Me.TabControl1.TabIndex = 8
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TabPage1.Size = New System.Drawing.Size(351, 312)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Slave 1"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.GroupBox4)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_2)
        Me.GroupBox1.Controls.Add(Me.TextBox1_2)
        Me.GroupBox1.Controls.Add(Me.Label1_2)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_1)
        Me.GroupBox1.Controls.Add(Me.TextBox1_1)
        Me.GroupBox1.Controls.Add(Me.Label1_1)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_0)
        Me.GroupBox1.Controls.Add(Me.TextBox1_0)
        Me.GroupBox1.Controls.Add(Me.Label1_0)
        Me.GroupBox1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(18, 20)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.GroupBox1.Size = New System.Drawing.Size(313, 286)
        Me.GroupBox1.TabIndex = 19
        Me.GroupBox1.TabStop = False
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label10)
        Me.GroupBox4.Controls.Add(Me.AxiSwitchToggleX1_3)
        Me.GroupBox4.Controls.Add(Me.Label9)
        Me.GroupBox4.Controls.Add(Me.AxiSwitchToggleX1_2)
        Me.GroupBox4.Controls.Add(Me.Label8)
        Me.GroupBox4.Controls.Add(Me.AxiSwitchToggleX1_1)
        Me.GroupBox4.Controls.Add(Me.Label2_12)
        Me.GroupBox4.Controls.Add(Me.Label2_11)
        Me.GroupBox4.Controls.Add(Me.Label1_34)
        Me.GroupBox4.Controls.Add(Me.AxiSwitchToggleX1_0)
        Me.GroupBox4.Location = New System.Drawing.Point(7, 140)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(299, 140)
        Me.GroupBox4.TabIndex = 26
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Abilitazioni"
        '
        'Label10
        '
        Me.Label10.AutoEllipsis = True
        Me.Label10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(12, 114)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(137, 15)
        Me.Label10.TabIndex = 65
        Me.Label10.Text = "Codice T98 Slave 3"
        '
        'AxiSwitchToggleX1_3
        '
        Me.AxiSwitchToggleX1_3.CausesValidation = False
        Me.AxiSwitchToggleX1_3.Location = New System.Drawing.Point(219, 108)
        Me.AxiSwitchToggleX1_3.Name = "AxiSwitchToggleX1_3"
        Me.AxiSwitchToggleX1_3.OcxState = CType(resources.GetObject("AxiSwitchToggleX1_3.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxiSwitchToggleX1_3.Size = New System.Drawing.Size(50, 21)
        Me.AxiSwitchToggleX1_3.TabIndex = 64
        '
        'Label9
        '
        Me.Label9.AutoEllipsis = True
        Me.Label9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(12, 87)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(137, 15)
        Me.Label9.TabIndex = 63
        Me.Label9.Text = "Codice T98 Slave 2"
        '
        'AxiSwitchToggleX1_2
        '
        Me.AxiSwitchToggleX1_2.CausesValidation = False
        Me.AxiSwitchToggleX1_2.Location = New System.Drawing.Point(219, 81)
        Me.AxiSwitchToggleX1_2.Name = "AxiSwitchToggleX1_2"
        Me.AxiSwitchToggleX1_2.OcxState = CType(resources.GetObject("AxiSwitchToggleX1_2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxiSwitchToggleX1_2.Size = New System.Drawing.Size(50, 21)
        Me.AxiSwitchToggleX1_2.TabIndex = 62
        '
        'Label8
        '
        Me.Label8.AutoEllipsis = True
        Me.Label8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(12, 60)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(137, 15)
        Me.Label8.TabIndex = 61
        Me.Label8.Text = "Temp Stand-By"
        '
        'AxiSwitchToggleX1_1
        '
        Me.AxiSwitchToggleX1_1.CausesValidation = False
        Me.AxiSwitchToggleX1_1.Location = New System.Drawing.Point(219, 54)
        Me.AxiSwitchToggleX1_1.Name = "AxiSwitchToggleX1_1"
        Me.AxiSwitchToggleX1_1.OcxState = CType(resources.GetObject("AxiSwitchToggleX1_1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxiSwitchToggleX1_1.Size = New System.Drawing.Size(50, 21)
        Me.AxiSwitchToggleX1_1.TabIndex = 60
        '
        'Label2_12
        '
        Me.Label2_12.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2_12.Location = New System.Drawing.Point(247, 10)
        Me.Label2_12.Name = "Label2_12"
        Me.Label2_12.Size = New System.Drawing.Size(25, 14)
        Me.Label2_12.TabIndex = 59
        Me.Label2_12.Text = "On"
        '
        'Label2_11
        '
        Me.Label2_11.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2_11.Location = New System.Drawing.Point(216, 10)
        Me.Label2_11.Name = "Label2_11"
        Me.Label2_11.Size = New System.Drawing.Size(25, 14)
        Me.Label2_11.TabIndex = 58
        Me.Label2_11.Text = "Off"
        '
        'Label1_34
        '
        Me.Label1_34.AutoEllipsis = True
        Me.Label1_34.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1_34.Location = New System.Drawing.Point(12, 33)
        Me.Label1_34.Name = "Label1_34"
        Me.Label1_34.Size = New System.Drawing.Size(137, 15)
        Me.Label1_34.TabIndex = 57
        Me.Label1_34.Text = "Stand-By Caldaia"
        '
        'AxiSwitchToggleX1_0
        '
        Me.AxiSwitchToggleX1_0.CausesValidation = False
        Me.AxiSwitchToggleX1_0.Location = New System.Drawing.Point(219, 27)
        Me.AxiSwitchToggleX1_0.Name = "AxiSwitchToggleX1_0"
        Me.AxiSwitchToggleX1_0.OcxState = CType(resources.GetObject("AxiSwitchToggleX1_0.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxiSwitchToggleX1_0.Size = New System.Drawing.Size(50, 21)
        Me.AxiSwitchToggleX1_0.TabIndex = 56
        '
        'HScrollBar1_2
        '
        Me.HScrollBar1_2.LargeChange = 1
        Me.HScrollBar1_2.Location = New System.Drawing.Point(226, 102)
        Me.HScrollBar1_2.Maximum = 110
        Me.HScrollBar1_2.Minimum = 10
        Me.HScrollBar1_2.Name = "HScrollBar1_2"
        Me.HScrollBar1_2.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar1_2.TabIndex = 25
        Me.HScrollBar1_2.Value = 10
        '
        'TextBox1_2
        '
        Me.TextBox1_2.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1_2.Location = New System.Drawing.Point(145, 102)
        Me.TextBox1_2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox1_2.Name = "TextBox1_2"
        Me.TextBox1_2.ReadOnly = True
        Me.TextBox1_2.Size = New System.Drawing.Size(65, 22)
        Me.TextBox1_2.TabIndex = 24
        Me.TextBox1_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1_2
        '
        Me.Label1_2.AutoSize = True
        Me.Label1_2.Location = New System.Drawing.Point(16, 109)
        Me.Label1_2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1_2.Name = "Label1_2"
        Me.Label1_2.Size = New System.Drawing.Size(64, 14)
        Me.Label1_2.TabIndex = 23
        Me.Label1_2.Text = "Cool Unit"
        '
        'HScrollBar1_1
        '
        Me.HScrollBar1_1.LargeChange = 1
        Me.HScrollBar1_1.Location = New System.Drawing.Point(226, 62)
        Me.HScrollBar1_1.Maximum = 90
        Me.HScrollBar1_1.Minimum = 70
        Me.HScrollBar1_1.Name = "HScrollBar1_1"
        Me.HScrollBar1_1.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar1_1.TabIndex = 22
        Me.HScrollBar1_1.Value = 70
        '
        'TextBox1_1
        '
        Me.TextBox1_1.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1_1.Location = New System.Drawing.Point(145, 62)
        Me.TextBox1_1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox1_1.Name = "TextBox1_1"
        Me.TextBox1_1.ReadOnly = True
        Me.TextBox1_1.Size = New System.Drawing.Size(65, 22)
        Me.TextBox1_1.TabIndex = 21
        Me.TextBox1_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1_1
        '
        Me.Label1_1.AutoSize = True
        Me.Label1_1.Location = New System.Drawing.Point(16, 70)
        Me.Label1_1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1_1.Name = "Label1_1"
        Me.Label1_1.Size = New System.Drawing.Size(102, 14)
        Me.Label1_1.TabIndex = 20
        Me.Label1_1.Text = "Caldaia Solubili"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.GroupBox2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(351, 312)
        Me.TabPage2.TabIndex = 3
        Me.TabPage2.Text = "Slave 2"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.HScrollBar2_6)
        Me.GroupBox2.Controls.Add(Me.TextBox2_6)
        Me.GroupBox2.Controls.Add(Me.Label4_6)
        Me.GroupBox2.Controls.Add(Me.HScrollBar2_5)
        Me.GroupBox2.Controls.Add(Me.TextBox2_5)
        Me.GroupBox2.Controls.Add(Me.Label4_5)
        Me.GroupBox2.Controls.Add(Me.HScrollBar2_4)
        Me.GroupBox2.Controls.Add(Me.TextBox2_4)
        Me.GroupBox2.Controls.Add(Me.Label4_4)
        Me.GroupBox2.Controls.Add(Me.HScrollBar2_3)
        Me.GroupBox2.Controls.Add(Me.TextBox2_3)
        Me.GroupBox2.Controls.Add(Me.Label4_3)
        Me.GroupBox2.Controls.Add(Me.HScrollBar2_2)
        Me.GroupBox2.Controls.Add(Me.TextBox2_2)
        Me.GroupBox2.Controls.Add(Me.Label4_2)
        Me.GroupBox2.Controls.Add(Me.HScrollBar2_1)
        Me.GroupBox2.Controls.Add(Me.TextBox2_1)
        Me.GroupBox2.Controls.Add(Me.Label4_1)
        Me.GroupBox2.Controls.Add(Me.HScrollBar2_0)
        Me.GroupBox2.Controls.Add(Me.TextBox2_0)
        Me.GroupBox2.Controls.Add(Me.Label4_0)
        Me.GroupBox2.Location = New System.Drawing.Point(18, 20)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(311, 273)
        Me.GroupBox2.TabIndex = 25
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Impostazioni Freddo"
        '
        'HScrollBar2_6
        '
        Me.HScrollBar2_6.LargeChange = 1
        Me.HScrollBar2_6.Location = New System.Drawing.Point(224, 238)
        Me.HScrollBar2_6.Maximum = 30
        Me.HScrollBar2_6.Minimum = 1
        Me.HScrollBar2_6.Name = "HScrollBar2_6"
        Me.HScrollBar2_6.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar2_6.TabIndex = 40
        Me.HScrollBar2_6.Value = 1
        '
        'TextBox2_6
        '
        Me.TextBox2_6.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox2_6.Location = New System.Drawing.Point(153, 238)
        Me.TextBox2_6.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox2_6.Name = "TextBox2_6"
        Me.TextBox2_6.ReadOnly = True
        Me.TextBox2_6.Size = New System.Drawing.Size(65, 21)
        Me.TextBox2_6.TabIndex = 39
        Me.TextBox2_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4_6
        '
        Me.Label4_6.AutoSize = True
        Me.Label4_6.Location = New System.Drawing.Point(7, 246)
        Me.Label4_6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4_6.Name = "Label4_6"
        Me.Label4_6.Size = New System.Drawing.Size(67, 13)
        Me.Label4_6.TabIndex = 38
        Me.Label4_6.Text = "Sbrina Per"
        '
        'HScrollBar2_5
        '
        Me.HScrollBar2_5.LargeChange = 1
        Me.HScrollBar2_5.Location = New System.Drawing.Point(224, 201)
        Me.HScrollBar2_5.Maximum = 12
        Me.HScrollBar2_5.Minimum = 1
        Me.HScrollBar2_5.Name = "HScrollBar2_5"
        Me.HScrollBar2_5.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar2_5.TabIndex = 37
        Me.HScrollBar2_5.Value = 1
        '
        'TextBox2_5
        '
        Me.TextBox2_5.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox2_5.Location = New System.Drawing.Point(153, 202)
        Me.TextBox2_5.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox2_5.Name = "TextBox2_5"
        Me.TextBox2_5.ReadOnly = True
        Me.TextBox2_5.Size = New System.Drawing.Size(65, 21)
        Me.TextBox2_5.TabIndex = 36
        Me.TextBox2_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4_5
        '
        Me.Label4_5.AutoSize = True
        Me.Label4_5.Location = New System.Drawing.Point(7, 210)
        Me.Label4_5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4_5.Name = "Label4_5"
        Me.Label4_5.Size = New System.Drawing.Size(78, 13)
        Me.Label4_5.TabIndex = 35
        Me.Label4_5.Text = "Sbrina Dopo"
        '
        'HScrollBar2_4
        '
        Me.HScrollBar2_4.LargeChange = 1
        Me.HScrollBar2_4.Location = New System.Drawing.Point(224, 169)
        Me.HScrollBar2_4.Maximum = 9
        Me.HScrollBar2_4.Minimum = 1
        Me.HScrollBar2_4.Name = "HScrollBar2_4"
        Me.HScrollBar2_4.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar2_4.TabIndex = 34
        Me.HScrollBar2_4.Value = 1
        '
        'TextBox2_4
        '
        Me.TextBox2_4.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox2_4.Location = New System.Drawing.Point(153, 170)
        Me.TextBox2_4.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox2_4.Name = "TextBox2_4"
        Me.TextBox2_4.ReadOnly = True
        Me.TextBox2_4.Size = New System.Drawing.Size(65, 21)
        Me.TextBox2_4.TabIndex = 33
        Me.TextBox2_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4_4
        '
        Me.Label4_4.AutoSize = True
        Me.Label4_4.Location = New System.Drawing.Point(7, 178)
        Me.Label4_4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4_4.Name = "Label4_4"
        Me.Label4_4.Size = New System.Drawing.Size(90, 13)
        Me.Label4_4.TabIndex = 32
        Me.Label4_4.Text = "Tempo Sicura "
        '
        'HScrollBar2_3
        '
        Me.HScrollBar2_3.LargeChange = 1
        Me.HScrollBar2_3.Location = New System.Drawing.Point(224, 134)
        Me.HScrollBar2_3.Maximum = 50
        Me.HScrollBar2_3.Minimum = 5
        Me.HScrollBar2_3.Name = "HScrollBar2_3"
        Me.HScrollBar2_3.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar2_3.TabIndex = 31
        Me.HScrollBar2_3.Value = 5
        '
        'TextBox2_3
        '
        Me.TextBox2_3.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox2_3.Location = New System.Drawing.Point(153, 135)
        Me.TextBox2_3.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox2_3.Name = "TextBox2_3"
        Me.TextBox2_3.ReadOnly = True
        Me.TextBox2_3.Size = New System.Drawing.Size(65, 21)
        Me.TextBox2_3.TabIndex = 30
        Me.TextBox2_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4_3
        '
        Me.Label4_3.AutoSize = True
        Me.Label4_3.Location = New System.Drawing.Point(7, 143)
        Me.Label4_3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4_3.Name = "Label4_3"
        Me.Label4_3.Size = New System.Drawing.Size(81, 13)
        Me.Label4_3.TabIndex = 29
        Me.Label4_3.Text = "Delta Sicura "
        '
        'HScrollBar2_2
        '
        Me.HScrollBar2_2.LargeChange = 1
        Me.HScrollBar2_2.Location = New System.Drawing.Point(224, 98)
        Me.HScrollBar2_2.Maximum = 50
        Me.HScrollBar2_2.Minimum = 10
        Me.HScrollBar2_2.Name = "HScrollBar2_2"
        Me.HScrollBar2_2.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar2_2.TabIndex = 28
        Me.HScrollBar2_2.Value = 10
        '
        'TextBox2_2
        '
        Me.TextBox2_2.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox2_2.Location = New System.Drawing.Point(153, 99)
        Me.TextBox2_2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox2_2.Name = "TextBox2_2"
        Me.TextBox2_2.ReadOnly = True
        Me.TextBox2_2.Size = New System.Drawing.Size(65, 21)
        Me.TextBox2_2.TabIndex = 27
        Me.TextBox2_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4_2
        '
        Me.Label4_2.AutoSize = True
        Me.Label4_2.Location = New System.Drawing.Point(7, 107)
        Me.Label4_2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4_2.Name = "Label4_2"
        Me.Label4_2.Size = New System.Drawing.Size(77, 13)
        Me.Label4_2.TabIndex = 26
        Me.Label4_2.Text = "Delta Temp."
        '
        'HScrollBar2_1
        '
        Me.HScrollBar2_1.LargeChange = 1
        Me.HScrollBar2_1.Location = New System.Drawing.Point(224, 63)
        Me.HScrollBar2_1.Maximum = 10
        Me.HScrollBar2_1.Name = "HScrollBar2_1"
        Me.HScrollBar2_1.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar2_1.TabIndex = 25
        '
        'TextBox2_1
        '
        Me.TextBox2_1.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox2_1.Location = New System.Drawing.Point(153, 64)
        Me.TextBox2_1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox2_1.Name = "TextBox2_1"
        Me.TextBox2_1.ReadOnly = True
        Me.TextBox2_1.Size = New System.Drawing.Size(65, 21)
        Me.TextBox2_1.TabIndex = 24
        Me.TextBox2_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4_1
        '
        Me.Label4_1.AutoSize = True
        Me.Label4_1.Location = New System.Drawing.Point(7, 72)
        Me.Label4_1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4_1.Name = "Label4_1"
        Me.Label4_1.Size = New System.Drawing.Size(81, 13)
        Me.Label4_1.TabIndex = 23
        Me.Label4_1.Text = "Offset Temp."
        '
        'HScrollBar2_0
        '
        Me.HScrollBar2_0.LargeChange = 1
        Me.HScrollBar2_0.Location = New System.Drawing.Point(224, 30)
        Me.HScrollBar2_0.Maximum = 151
        Me.HScrollBar2_0.Minimum = 10
        Me.HScrollBar2_0.Name = "HScrollBar2_0"
        Me.HScrollBar2_0.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar2_0.TabIndex = 22
        Me.HScrollBar2_0.Value = 10
        '
        'TextBox2_0
        '
        Me.TextBox2_0.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox2_0.Location = New System.Drawing.Point(153, 31)
        Me.TextBox2_0.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox2_0.Name = "TextBox2_0"
        Me.TextBox2_0.ReadOnly = True
        Me.TextBox2_0.Size = New System.Drawing.Size(65, 21)
        Me.TextBox2_0.TabIndex = 21
        Me.TextBox2_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4_0
        '
        Me.Label4_0.AutoSize = True
        Me.Label4_0.Location = New System.Drawing.Point(7, 39)
        Me.Label4_0.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4_0.Name = "Label4_0"
        Me.Label4_0.Size = New System.Drawing.Size(119, 13)
        Me.Label4_0.TabIndex = 20
        Me.Label4_0.Text = "Temperatura spirali"
        '
        'Slabel1
        '
        Me.Slabel1.BackColor = System.Drawing.Color.Red
        Me.Slabel1.Location = New System.Drawing.Point(45, 353)
        Me.Slabel1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Slabel1.Name = "Slabel1"
        Me.Slabel1.Size = New System.Drawing.Size(20, 17)
        Me.Slabel1.TabIndex = 7
        Me.Slabel1.Visible = False
        '
        'FrmTemperatura
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(385, 367)
        Me.Controls.Add(Me.Slabel0)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Slabel1)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "FrmTemperatura"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Temperature"
        Me.TabPage3.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        CType(Me.AxiSwitchToggleX1_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxiSwitchToggleX1_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxiSwitchToggleX1_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxiSwitchToggleX1_0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Private WithEvents HScrollBar3_1 As System.Windows.Forms.HScrollBar
#End Region
End Class
