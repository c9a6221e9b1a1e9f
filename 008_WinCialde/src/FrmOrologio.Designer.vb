<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmOrologio
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata utilizzando l'editor del Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmOrologio))
        Me.TextBox2_6 = New System.Windows.Forms.TextBox()
        Me.HScrollBar2_6 = New System.Windows.Forms.HScrollBar()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.TextBox2_5 = New System.Windows.Forms.TextBox()
        Me.HScrollBar2_5 = New System.Windows.Forms.HScrollBar()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TextBox2_4 = New System.Windows.Forms.TextBox()
        Me.HScrollBar2_4 = New System.Windows.Forms.HScrollBar()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TextBox2_3 = New System.Windows.Forms.TextBox()
        Me.HScrollBar2_3 = New System.Windows.Forms.HScrollBar()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.TextBox3_0 = New System.Windows.Forms.TextBox()
        Me.HScrollBar3_0 = New System.Windows.Forms.HScrollBar()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.TextBox2_7 = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.HScrollBar2_7 = New System.Windows.Forms.HScrollBar()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.TextBox2_2 = New System.Windows.Forms.TextBox()
        Me.HScrollBar2_2 = New System.Windows.Forms.HScrollBar()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TextBox2_1 = New System.Windows.Forms.TextBox()
        Me.HScrollBar2_1 = New System.Windows.Forms.HScrollBar()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TextBox2_0 = New System.Windows.Forms.TextBox()
        Me.HScrollBar2_0 = New System.Windows.Forms.HScrollBar()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Slabel1 = New System.Windows.Forms.Label()
        Me.Slabel0 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.TextBox1_5 = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.HScrollBar1_5 = New System.Windows.Forms.HScrollBar()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TextBox1_4 = New System.Windows.Forms.TextBox()
        Me.HScrollBar1_4 = New System.Windows.Forms.HScrollBar()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TextBox1_3 = New System.Windows.Forms.TextBox()
        Me.HScrollBar1_3 = New System.Windows.Forms.HScrollBar()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TextBox1_2 = New System.Windows.Forms.TextBox()
        Me.HScrollBar1_2 = New System.Windows.Forms.HScrollBar()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBox1_1 = New System.Windows.Forms.TextBox()
        Me.HScrollBar1_1 = New System.Windows.Forms.HScrollBar()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBox1_0 = New System.Windows.Forms.TextBox()
        Me.HScrollBar1_0 = New System.Windows.Forms.HScrollBar()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.TextBox3_7 = New System.Windows.Forms.TextBox()
        Me.HScrollBar3_7 = New System.Windows.Forms.HScrollBar()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Label2_12 = New System.Windows.Forms.Label()
        Me.Label2_11 = New System.Windows.Forms.Label()
        Me.Label1_34 = New System.Windows.Forms.Label()
        Me.AxiSwitchToggleX1_0 = New AxisDigitalLibrary.AxiSwitchToggleX()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.TextBox3_6 = New System.Windows.Forms.TextBox()
        Me.HScrollBar3_6 = New System.Windows.Forms.HScrollBar()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.TextBox3_5 = New System.Windows.Forms.TextBox()
        Me.HScrollBar3_5 = New System.Windows.Forms.HScrollBar()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.TextBox3_4 = New System.Windows.Forms.TextBox()
        Me.HScrollBar3_4 = New System.Windows.Forms.HScrollBar()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.TextBox3_3 = New System.Windows.Forms.TextBox()
        Me.HScrollBar3_3 = New System.Windows.Forms.HScrollBar()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.TextBox3_2 = New System.Windows.Forms.TextBox()
        Me.HScrollBar3_2 = New System.Windows.Forms.HScrollBar()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.TextBox3_1 = New System.Windows.Forms.TextBox()
        Me.HScrollBar3_1 = New System.Windows.Forms.HScrollBar()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.TextBox4_7 = New System.Windows.Forms.TextBox()
        Me.HScrollBar4_7 = New System.Windows.Forms.HScrollBar()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.TextBox4_6 = New System.Windows.Forms.TextBox()
        Me.HScrollBar4_6 = New System.Windows.Forms.HScrollBar()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.TextBox4_5 = New System.Windows.Forms.TextBox()
        Me.HScrollBar4_5 = New System.Windows.Forms.HScrollBar()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.TextBox4_4 = New System.Windows.Forms.TextBox()
        Me.HScrollBar4_4 = New System.Windows.Forms.HScrollBar()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.TextBox4_3 = New System.Windows.Forms.TextBox()
        Me.HScrollBar4_3 = New System.Windows.Forms.HScrollBar()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.TextBox4_2 = New System.Windows.Forms.TextBox()
        Me.HScrollBar4_2 = New System.Windows.Forms.HScrollBar()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.TextBox4_1 = New System.Windows.Forms.TextBox()
        Me.HScrollBar4_1 = New System.Windows.Forms.HScrollBar()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.TextBox4_0 = New System.Windows.Forms.TextBox()
        Me.HScrollBar4_0 = New System.Windows.Forms.HScrollBar()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.GroupBox3.SuspendLayout
        Me.TabPage3.SuspendLayout
        Me.TabPage1.SuspendLayout
        Me.GroupBox2.SuspendLayout
        Me.GroupBox1.SuspendLayout
        Me.TabControl1.SuspendLayout
        Me.TabPage2.SuspendLayout
        CType(Me.AxiSwitchToggleX1_0,System.ComponentModel.ISupportInitialize).BeginInit
        Me.GroupBox4.SuspendLayout
        Me.TabPage4.SuspendLayout
        Me.GroupBox5.SuspendLayout
        Me.SuspendLayout
        'TextBox2_6
        Me.TextBox2_6.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox2_6.Location = New System.Drawing.Point(215, 200)
        Me.TextBox2_6.Name = "TextBox2_6"
        Me.TextBox2_6.Size = New System.Drawing.Size(59, 21)
        Me.TextBox2_6.TabIndex = 87
        Me.TextBox2_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'HScrollBar2_6
        Me.HScrollBar2_6.LargeChange = 1
        Me.HScrollBar2_6.Location = New System.Drawing.Point(281, 200)
        Me.HScrollBar2_6.Maximum = 23
        Me.HScrollBar2_6.Name = "HScrollBar2_6"
        Me.HScrollBar2_6.Size = New System.Drawing.Size(49, 21)
        Me.HScrollBar2_6.TabIndex = 86
        'Label15
        Me.Label15.AutoSize = true
        Me.Label15.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label15.Location = New System.Drawing.Point(140, 208)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(30, 14)
        Me.Label15.TabIndex = 85
        Me.Label15.Text = "Ore"
        'TextBox2_5
        Me.TextBox2_5.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox2_5.Location = New System.Drawing.Point(215, 163)
        Me.TextBox2_5.Name = "TextBox2_5"
        Me.TextBox2_5.Size = New System.Drawing.Size(59, 21)
        Me.TextBox2_5.TabIndex = 84
        Me.TextBox2_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'HScrollBar2_5
        Me.HScrollBar2_5.LargeChange = 1
        Me.HScrollBar2_5.Location = New System.Drawing.Point(281, 163)
        Me.HScrollBar2_5.Maximum = 59
        Me.HScrollBar2_5.Name = "HScrollBar2_5"
        Me.HScrollBar2_5.Size = New System.Drawing.Size(49, 21)
        Me.HScrollBar2_5.TabIndex = 83
        'Label12
        Me.Label12.AutoSize = true
        Me.Label12.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label12.Location = New System.Drawing.Point(140, 169)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(44, 14)
        Me.Label12.TabIndex = 82
        Me.Label12.Text = "Minuti"
        'TextBox2_4
        Me.TextBox2_4.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox2_4.Location = New System.Drawing.Point(215, 138)
        Me.TextBox2_4.Name = "TextBox2_4"
        Me.TextBox2_4.Size = New System.Drawing.Size(59, 21)
        Me.TextBox2_4.TabIndex = 81
        Me.TextBox2_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'HScrollBar2_4
        Me.HScrollBar2_4.LargeChange = 1
        Me.HScrollBar2_4.Location = New System.Drawing.Point(281, 138)
        Me.HScrollBar2_4.Maximum = 23
        Me.HScrollBar2_4.Name = "HScrollBar2_4"
        Me.HScrollBar2_4.Size = New System.Drawing.Size(49, 21)
        Me.HScrollBar2_4.TabIndex = 80
        'Label13
        Me.Label13.AutoSize = true
        Me.Label13.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label13.Location = New System.Drawing.Point(140, 146)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(30, 14)
        Me.Label13.TabIndex = 79
        Me.Label13.Text = "Ore"
        'TextBox2_3
        Me.TextBox2_3.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox2_3.Location = New System.Drawing.Point(215, 99)
        Me.TextBox2_3.Name = "TextBox2_3"
        Me.TextBox2_3.Size = New System.Drawing.Size(59, 21)
        Me.TextBox2_3.TabIndex = 78
        Me.TextBox2_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'HScrollBar2_3
        Me.HScrollBar2_3.LargeChange = 1
        Me.HScrollBar2_3.Location = New System.Drawing.Point(281, 99)
        Me.HScrollBar2_3.Maximum = 59
        Me.HScrollBar2_3.Name = "HScrollBar2_3"
        Me.HScrollBar2_3.Size = New System.Drawing.Size(49, 21)
        Me.HScrollBar2_3.TabIndex = 77
        'Label10
        Me.Label10.AutoSize = true
        Me.Label10.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label10.Location = New System.Drawing.Point(140, 105)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(44, 14)
        Me.Label10.TabIndex = 76
        Me.Label10.Text = "Minuti"
        'Label14
        Me.Label14.AutoSize = true
        Me.Label14.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label14.Location = New System.Drawing.Point(140, 231)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(44, 14)
        Me.Label14.TabIndex = 88
        Me.Label14.Text = "Minuti"
        'Label19
        Me.Label19.AutoSize = true
        Me.Label19.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label19.Location = New System.Drawing.Point(41, 221)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(76, 14)
        Me.Label19.TabIndex = 94
        Me.Label19.Text = "Lavaggio 4"
        'Label18
        Me.Label18.AutoSize = true
        Me.Label18.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label18.Location = New System.Drawing.Point(41, 157)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(76, 14)
        Me.Label18.TabIndex = 93
        Me.Label18.Text = "Lavaggio 3"
        'Label17
        Me.Label17.AutoSize = true
        Me.Label17.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label17.Location = New System.Drawing.Point(41, 93)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(76, 14)
        Me.Label17.TabIndex = 92
        Me.Label17.Text = "Lavaggio 2"
        'TextBox3_0
        Me.TextBox3_0.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox3_0.Location = New System.Drawing.Point(215, 12)
        Me.TextBox3_0.Name = "TextBox3_0"
        Me.TextBox3_0.Size = New System.Drawing.Size(59, 21)
        Me.TextBox3_0.TabIndex = 69
        Me.TextBox3_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'HScrollBar3_0
        Me.HScrollBar3_0.LargeChange = 1
        Me.HScrollBar3_0.Location = New System.Drawing.Point(281, 12)
        Me.HScrollBar3_0.Maximum = 23
        Me.HScrollBar3_0.Name = "HScrollBar3_0"
        Me.HScrollBar3_0.Size = New System.Drawing.Size(49, 21)
        Me.HScrollBar3_0.TabIndex = 68
        'Label31
        Me.Label31.AutoSize = true
        Me.Label31.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label31.Location = New System.Drawing.Point(140, 43)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(44, 14)
        Me.Label31.TabIndex = 70
        Me.Label31.Text = "Minuti"
        'Label16
        Me.Label16.AutoSize = true
        Me.Label16.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label16.Location = New System.Drawing.Point(41, 30)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(76, 14)
        Me.Label16.TabIndex = 91
        Me.Label16.Text = "Lavaggio 1"
        'TextBox2_7
        Me.TextBox2_7.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox2_7.Location = New System.Drawing.Point(215, 225)
        Me.TextBox2_7.Name = "TextBox2_7"
        Me.TextBox2_7.Size = New System.Drawing.Size(59, 21)
        Me.TextBox2_7.TabIndex = 90
        Me.TextBox2_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label32
        Me.Label32.AutoSize = true
        Me.Label32.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label32.Location = New System.Drawing.Point(140, 20)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(30, 14)
        Me.Label32.TabIndex = 67
        Me.Label32.Text = "Ore"
        'HScrollBar2_7
        Me.HScrollBar2_7.LargeChange = 1
        Me.HScrollBar2_7.Location = New System.Drawing.Point(281, 225)
        Me.HScrollBar2_7.Maximum = 59
        Me.HScrollBar2_7.Name = "HScrollBar2_7"
        Me.HScrollBar2_7.Size = New System.Drawing.Size(49, 21)
        Me.HScrollBar2_7.TabIndex = 89
        'GroupBox3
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
        Me.GroupBox3.TabStop = false
        'TextBox2_2
        Me.TextBox2_2.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox2_2.Location = New System.Drawing.Point(215, 74)
        Me.TextBox2_2.Name = "TextBox2_2"
        Me.TextBox2_2.Size = New System.Drawing.Size(59, 21)
        Me.TextBox2_2.TabIndex = 75
        Me.TextBox2_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'HScrollBar2_2
        Me.HScrollBar2_2.LargeChange = 1
        Me.HScrollBar2_2.Location = New System.Drawing.Point(281, 74)
        Me.HScrollBar2_2.Maximum = 23
        Me.HScrollBar2_2.Name = "HScrollBar2_2"
        Me.HScrollBar2_2.Size = New System.Drawing.Size(49, 21)
        Me.HScrollBar2_2.TabIndex = 74
        'Label11
        Me.Label11.AutoSize = true
        Me.Label11.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label11.Location = New System.Drawing.Point(140, 82)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(30, 14)
        Me.Label11.TabIndex = 73
        Me.Label11.Text = "Ore"
        'TextBox2_1
        Me.TextBox2_1.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox2_1.Location = New System.Drawing.Point(215, 37)
        Me.TextBox2_1.Name = "TextBox2_1"
        Me.TextBox2_1.Size = New System.Drawing.Size(59, 21)
        Me.TextBox2_1.TabIndex = 72
        Me.TextBox2_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'HScrollBar2_1
        Me.HScrollBar2_1.LargeChange = 1
        Me.HScrollBar2_1.Location = New System.Drawing.Point(281, 37)
        Me.HScrollBar2_1.Maximum = 59
        Me.HScrollBar2_1.Name = "HScrollBar2_1"
        Me.HScrollBar2_1.Size = New System.Drawing.Size(49, 21)
        Me.HScrollBar2_1.TabIndex = 71
        'Label8
        Me.Label8.AutoSize = true
        Me.Label8.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label8.Location = New System.Drawing.Point(140, 43)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(44, 14)
        Me.Label8.TabIndex = 70
        Me.Label8.Text = "Minuti"
        'TextBox2_0
        Me.TextBox2_0.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox2_0.Location = New System.Drawing.Point(215, 12)
        Me.TextBox2_0.Name = "TextBox2_0"
        Me.TextBox2_0.Size = New System.Drawing.Size(59, 21)
        Me.TextBox2_0.TabIndex = 69
        Me.TextBox2_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'HScrollBar2_0
        Me.HScrollBar2_0.LargeChange = 1
        Me.HScrollBar2_0.Location = New System.Drawing.Point(281, 12)
        Me.HScrollBar2_0.Maximum = 23
        Me.HScrollBar2_0.Name = "HScrollBar2_0"
        Me.HScrollBar2_0.Size = New System.Drawing.Size(49, 21)
        Me.HScrollBar2_0.TabIndex = 68
        'Label9
        Me.Label9.AutoSize = true
        Me.Label9.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label9.Location = New System.Drawing.Point(140, 20)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(30, 14)
        Me.Label9.TabIndex = 67
        Me.Label9.Text = "Ore"
        'TabPage3
        Me.TabPage3.Controls.Add(Me.GroupBox3)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(507, 299)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Lavaggi"
        Me.TabPage3.UseVisualStyleBackColor = true
        'Slabel1
        Me.Slabel1.BackColor = System.Drawing.Color.Red
        Me.Slabel1.Location = New System.Drawing.Point(57, 340)
        Me.Slabel1.Name = "Slabel1"
        Me.Slabel1.Size = New System.Drawing.Size(39, 16)
        Me.Slabel1.TabIndex = 7
        Me.Slabel1.Visible = false
        'Slabel0
        Me.Slabel0.BackColor = System.Drawing.Color.Red
        Me.Slabel0.Location = New System.Drawing.Point(12, 340)
        Me.Slabel0.Name = "Slabel0"
        Me.Slabel0.Size = New System.Drawing.Size(39, 16)
        Me.Slabel0.TabIndex = 6
        Me.Slabel0.Visible = false
        'Timer1
        Me.Timer1.Interval = 50
        'Label23
        Me.Label23.AutoSize = true
        Me.Label23.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label23.Location = New System.Drawing.Point(41, 81)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(45, 14)
        Me.Label23.TabIndex = 92
        Me.Label23.Text = "Fine 1"
        'Label24
        Me.Label24.AutoSize = true
        Me.Label24.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label24.Location = New System.Drawing.Point(41, 30)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(53, 14)
        Me.Label24.TabIndex = 91
        Me.Label24.Text = "Inizio 1"
        'TextBox1_5
        Me.TextBox1_5.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1_5.Location = New System.Drawing.Point(95, 167)
        Me.TextBox1_5.Name = "TextBox1_5"
        Me.TextBox1_5.Size = New System.Drawing.Size(70, 21)
        Me.TextBox1_5.TabIndex = 50
        Me.TextBox1_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label21
        Me.Label21.AutoSize = true
        Me.Label21.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label21.Location = New System.Drawing.Point(41, 195)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(45, 14)
        Me.Label21.TabIndex = 94
        Me.Label21.Text = "Fine 2"
        'TabPage1
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(507, 299)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Set Clock"
        Me.TabPage1.UseVisualStyleBackColor = true
        'GroupBox2
        Me.GroupBox2.Controls.Add(Me.Label20)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.Button1)
        Me.GroupBox2.Location = New System.Drawing.Point(17, 41)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(222, 209)
        Me.GroupBox2.TabIndex = 34
        Me.GroupBox2.TabStop = false
        Me.GroupBox2.Text = "Clock View"
        'Label20
        Me.Label20.BackColor = System.Drawing.Color.Black
        Me.Label20.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Lime
        Me.Label20.Location = New System.Drawing.Point(52, 81)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(118, 23)
        Me.Label20.TabIndex = 2
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label7
        Me.Label7.BackColor = System.Drawing.Color.Black
        Me.Label7.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Lime
        Me.Label7.Location = New System.Drawing.Point(52, 32)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(118, 34)
        Me.Label7.TabIndex = 1
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Button1
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.Location = New System.Drawing.Point(52, 130)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(118, 54)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Copy PC TIME"
        Me.Button1.UseVisualStyleBackColor = true
        'GroupBox1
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
        Me.GroupBox1.TabStop = false
        Me.GroupBox1.Text = "Set Clock"
        'HScrollBar1_5
        Me.HScrollBar1_5.LargeChange = 1
        Me.HScrollBar1_5.Location = New System.Drawing.Point(170, 167)
        Me.HScrollBar1_5.Maximum = 7
        Me.HScrollBar1_5.Minimum = 1
        Me.HScrollBar1_5.Name = "HScrollBar1_5"
        Me.HScrollBar1_5.Size = New System.Drawing.Size(49, 21)
        Me.HScrollBar1_5.TabIndex = 49
        Me.HScrollBar1_5.Value = 1
        'Label6
        Me.Label6.AutoSize = true
        Me.Label6.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label6.Location = New System.Drawing.Point(20, 171)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(71, 14)
        Me.Label6.TabIndex = 48
        Me.Label6.Text = "Day Week"
        'TextBox1_4
        Me.TextBox1_4.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1_4.Location = New System.Drawing.Point(95, 129)
        Me.TextBox1_4.Name = "TextBox1_4"
        Me.TextBox1_4.Size = New System.Drawing.Size(70, 21)
        Me.TextBox1_4.TabIndex = 47
        Me.TextBox1_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'HScrollBar1_4
        Me.HScrollBar1_4.LargeChange = 1
        Me.HScrollBar1_4.Location = New System.Drawing.Point(170, 129)
        Me.HScrollBar1_4.Maximum = 99
        Me.HScrollBar1_4.Name = "HScrollBar1_4"
        Me.HScrollBar1_4.Size = New System.Drawing.Size(49, 21)
        Me.HScrollBar1_4.TabIndex = 46
        'Label5
        Me.Label5.AutoSize = true
        Me.Label5.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label5.Location = New System.Drawing.Point(20, 133)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(39, 14)
        Me.Label5.TabIndex = 45
        Me.Label5.Text = "Anno"
        'TextBox1_3
        Me.TextBox1_3.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1_3.Location = New System.Drawing.Point(95, 105)
        Me.TextBox1_3.Name = "TextBox1_3"
        Me.TextBox1_3.Size = New System.Drawing.Size(70, 21)
        Me.TextBox1_3.TabIndex = 44
        Me.TextBox1_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'HScrollBar1_3
        Me.HScrollBar1_3.LargeChange = 1
        Me.HScrollBar1_3.Location = New System.Drawing.Point(170, 105)
        Me.HScrollBar1_3.Maximum = 12
        Me.HScrollBar1_3.Minimum = 1
        Me.HScrollBar1_3.Name = "HScrollBar1_3"
        Me.HScrollBar1_3.Size = New System.Drawing.Size(49, 21)
        Me.HScrollBar1_3.TabIndex = 43
        Me.HScrollBar1_3.Value = 1
        'Label4
        Me.Label4.AutoSize = true
        Me.Label4.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label4.Location = New System.Drawing.Point(20, 109)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(40, 14)
        Me.Label4.TabIndex = 42
        Me.Label4.Text = "Mese"
        'TextBox1_2
        Me.TextBox1_2.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1_2.Location = New System.Drawing.Point(95, 80)
        Me.TextBox1_2.Name = "TextBox1_2"
        Me.TextBox1_2.Size = New System.Drawing.Size(70, 21)
        Me.TextBox1_2.TabIndex = 41
        Me.TextBox1_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'HScrollBar1_2
        Me.HScrollBar1_2.LargeChange = 1
        Me.HScrollBar1_2.Location = New System.Drawing.Point(170, 80)
        Me.HScrollBar1_2.Maximum = 31
        Me.HScrollBar1_2.Minimum = 1
        Me.HScrollBar1_2.Name = "HScrollBar1_2"
        Me.HScrollBar1_2.Size = New System.Drawing.Size(49, 21)
        Me.HScrollBar1_2.TabIndex = 40
        Me.HScrollBar1_2.Value = 1
        'Label3
        Me.Label3.AutoSize = true
        Me.Label3.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label3.Location = New System.Drawing.Point(20, 85)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(48, 14)
        Me.Label3.TabIndex = 39
        Me.Label3.Text = "Giorno"
        'TextBox1_1
        Me.TextBox1_1.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1_1.Location = New System.Drawing.Point(95, 45)
        Me.TextBox1_1.Name = "TextBox1_1"
        Me.TextBox1_1.Size = New System.Drawing.Size(70, 21)
        Me.TextBox1_1.TabIndex = 38
        Me.TextBox1_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'HScrollBar1_1
        Me.HScrollBar1_1.LargeChange = 1
        Me.HScrollBar1_1.Location = New System.Drawing.Point(170, 45)
        Me.HScrollBar1_1.Maximum = 59
        Me.HScrollBar1_1.Name = "HScrollBar1_1"
        Me.HScrollBar1_1.Size = New System.Drawing.Size(49, 21)
        Me.HScrollBar1_1.TabIndex = 37
        'Label2
        Me.Label2.AutoSize = true
        Me.Label2.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label2.Location = New System.Drawing.Point(20, 51)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(44, 14)
        Me.Label2.TabIndex = 36
        Me.Label2.Text = "Minuti"
        'TextBox1_0
        Me.TextBox1_0.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1_0.Location = New System.Drawing.Point(95, 20)
        Me.TextBox1_0.Name = "TextBox1_0"
        Me.TextBox1_0.Size = New System.Drawing.Size(70, 21)
        Me.TextBox1_0.TabIndex = 35
        Me.TextBox1_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'HScrollBar1_0
        Me.HScrollBar1_0.LargeChange = 1
        Me.HScrollBar1_0.Location = New System.Drawing.Point(170, 20)
        Me.HScrollBar1_0.Maximum = 23
        Me.HScrollBar1_0.Name = "HScrollBar1_0"
        Me.HScrollBar1_0.Size = New System.Drawing.Size(49, 21)
        Me.HScrollBar1_0.TabIndex = 34
        'Label1
        Me.Label1.AutoSize = true
        Me.Label1.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label1.Location = New System.Drawing.Point(20, 28)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(30, 14)
        Me.Label1.TabIndex = 33
        Me.Label1.Text = "Ore"
        'Label22
        Me.Label22.AutoSize = true
        Me.Label22.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label22.Location = New System.Drawing.Point(41, 143)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(53, 14)
        Me.Label22.TabIndex = 93
        Me.Label22.Text = "Inizio 2"
        'TextBox3_7
        Me.TextBox3_7.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox3_7.Location = New System.Drawing.Point(215, 199)
        Me.TextBox3_7.Name = "TextBox3_7"
        Me.TextBox3_7.Size = New System.Drawing.Size(59, 21)
        Me.TextBox3_7.TabIndex = 90
        Me.TextBox3_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'HScrollBar3_7
        Me.HScrollBar3_7.LargeChange = 1
        Me.HScrollBar3_7.Location = New System.Drawing.Point(281, 199)
        Me.HScrollBar3_7.Maximum = 59
        Me.HScrollBar3_7.Name = "HScrollBar3_7"
        Me.HScrollBar3_7.Size = New System.Drawing.Size(49, 21)
        Me.HScrollBar3_7.TabIndex = 89
        'TabControl1
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Location = New System.Drawing.Point(12, 12)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(515, 325)
        Me.TabControl1.TabIndex = 5
        'TabPage2
        Me.TabPage2.Controls.Add(Me.Label2_12)
        Me.TabPage2.Controls.Add(Me.Label2_11)
        Me.TabPage2.Controls.Add(Me.Label1_34)
        Me.TabPage2.Controls.Add(Me.AxiSwitchToggleX1_0)
        Me.TabPage2.Controls.Add(Me.GroupBox4)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(507, 299)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Accendi/Spegni"
        Me.TabPage2.UseVisualStyleBackColor = true
        'Label2_12
        Me.Label2_12.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label2_12.Location = New System.Drawing.Point(346, 26)
        Me.Label2_12.Name = "Label2_12"
        Me.Label2_12.Size = New System.Drawing.Size(25, 20)
        Me.Label2_12.TabIndex = 59
        Me.Label2_12.Text = "On "
        'Label2_11
        Me.Label2_11.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label2_11.Location = New System.Drawing.Point(252, 26)
        Me.Label2_11.Name = "Label2_11"
        Me.Label2_11.Size = New System.Drawing.Size(25, 17)
        Me.Label2_11.TabIndex = 58
        Me.Label2_11.Text = "Off"
        'Label1_34
        Me.Label1_34.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label1_34.Location = New System.Drawing.Point(109, 26)
        Me.Label1_34.Name = "Label1_34"
        Me.Label1_34.Size = New System.Drawing.Size(126, 15)
        Me.Label1_34.TabIndex = 57
        Me.Label1_34.Text = "Tabella Prezzi"
        'AxiSwitchToggleX1_0
        Me.AxiSwitchToggleX1_0.CausesValidation = false
        Me.AxiSwitchToggleX1_0.Location = New System.Drawing.Point(283, 23)
        Me.AxiSwitchToggleX1_0.Name = "AxiSwitchToggleX1_0"
        Me.AxiSwitchToggleX1_0.OcxState = CType(resources.GetObject("AxiSwitchToggleX1_0.OcxState"),System.Windows.Forms.AxHost.State)
        Me.AxiSwitchToggleX1_0.Size = New System.Drawing.Size(57, 21)
        Me.AxiSwitchToggleX1_0.TabIndex = 56
        'GroupBox4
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
        Me.GroupBox4.Location = New System.Drawing.Point(68, 50)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(368, 233)
        Me.GroupBox4.TabIndex = 2
        Me.GroupBox4.TabStop = false
        'Label25
        Me.Label25.AutoSize = true
        Me.Label25.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label25.Location = New System.Drawing.Point(140, 205)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(44, 14)
        Me.Label25.TabIndex = 88
        Me.Label25.Text = "Minuti"
        'TextBox3_6
        Me.TextBox3_6.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox3_6.Location = New System.Drawing.Point(215, 174)
        Me.TextBox3_6.Name = "TextBox3_6"
        Me.TextBox3_6.Size = New System.Drawing.Size(59, 21)
        Me.TextBox3_6.TabIndex = 87
        Me.TextBox3_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'HScrollBar3_6
        Me.HScrollBar3_6.LargeChange = 1
        Me.HScrollBar3_6.Location = New System.Drawing.Point(281, 174)
        Me.HScrollBar3_6.Maximum = 23
        Me.HScrollBar3_6.Name = "HScrollBar3_6"
        Me.HScrollBar3_6.Size = New System.Drawing.Size(49, 21)
        Me.HScrollBar3_6.TabIndex = 86
        'Label26
        Me.Label26.AutoSize = true
        Me.Label26.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label26.Location = New System.Drawing.Point(140, 182)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(30, 14)
        Me.Label26.TabIndex = 85
        Me.Label26.Text = "Ore"
        'TextBox3_5
        Me.TextBox3_5.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox3_5.Location = New System.Drawing.Point(215, 149)
        Me.TextBox3_5.Name = "TextBox3_5"
        Me.TextBox3_5.Size = New System.Drawing.Size(59, 21)
        Me.TextBox3_5.TabIndex = 84
        Me.TextBox3_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'HScrollBar3_5
        Me.HScrollBar3_5.LargeChange = 1
        Me.HScrollBar3_5.Location = New System.Drawing.Point(281, 149)
        Me.HScrollBar3_5.Maximum = 59
        Me.HScrollBar3_5.Name = "HScrollBar3_5"
        Me.HScrollBar3_5.Size = New System.Drawing.Size(49, 21)
        Me.HScrollBar3_5.TabIndex = 83
        'Label27
        Me.Label27.AutoSize = true
        Me.Label27.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label27.Location = New System.Drawing.Point(140, 155)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(44, 14)
        Me.Label27.TabIndex = 82
        Me.Label27.Text = "Minuti"
        'TextBox3_4
        Me.TextBox3_4.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox3_4.Location = New System.Drawing.Point(215, 124)
        Me.TextBox3_4.Name = "TextBox3_4"
        Me.TextBox3_4.Size = New System.Drawing.Size(59, 21)
        Me.TextBox3_4.TabIndex = 81
        Me.TextBox3_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'HScrollBar3_4
        Me.HScrollBar3_4.LargeChange = 1
        Me.HScrollBar3_4.Location = New System.Drawing.Point(281, 124)
        Me.HScrollBar3_4.Maximum = 23
        Me.HScrollBar3_4.Name = "HScrollBar3_4"
        Me.HScrollBar3_4.Size = New System.Drawing.Size(49, 21)
        Me.HScrollBar3_4.TabIndex = 80
        'Label28
        Me.Label28.AutoSize = true
        Me.Label28.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label28.Location = New System.Drawing.Point(140, 132)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(30, 14)
        Me.Label28.TabIndex = 79
        Me.Label28.Text = "Ore"
        'TextBox3_3
        Me.TextBox3_3.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox3_3.Location = New System.Drawing.Point(215, 87)
        Me.TextBox3_3.Name = "TextBox3_3"
        Me.TextBox3_3.Size = New System.Drawing.Size(59, 21)
        Me.TextBox3_3.TabIndex = 78
        Me.TextBox3_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'HScrollBar3_3
        Me.HScrollBar3_3.LargeChange = 1
        Me.HScrollBar3_3.Location = New System.Drawing.Point(281, 87)
        Me.HScrollBar3_3.Maximum = 59
        Me.HScrollBar3_3.Name = "HScrollBar3_3"
        Me.HScrollBar3_3.Size = New System.Drawing.Size(49, 21)
        Me.HScrollBar3_3.TabIndex = 77
        'Label29
        Me.Label29.AutoSize = true
        Me.Label29.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label29.Location = New System.Drawing.Point(140, 93)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(44, 14)
        Me.Label29.TabIndex = 76
        Me.Label29.Text = "Minuti"
        'TextBox3_2
        Me.TextBox3_2.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox3_2.Location = New System.Drawing.Point(215, 62)
        Me.TextBox3_2.Name = "TextBox3_2"
        Me.TextBox3_2.Size = New System.Drawing.Size(59, 21)
        Me.TextBox3_2.TabIndex = 75
        Me.TextBox3_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'HScrollBar3_2
        Me.HScrollBar3_2.LargeChange = 1
        Me.HScrollBar3_2.Location = New System.Drawing.Point(281, 62)
        Me.HScrollBar3_2.Maximum = 23
        Me.HScrollBar3_2.Name = "HScrollBar3_2"
        Me.HScrollBar3_2.Size = New System.Drawing.Size(49, 21)
        Me.HScrollBar3_2.TabIndex = 74
        'Label30
        Me.Label30.AutoSize = true
        Me.Label30.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label30.Location = New System.Drawing.Point(140, 70)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(30, 14)
        Me.Label30.TabIndex = 73
        Me.Label30.Text = "Ore"
        'TextBox3_1
        Me.TextBox3_1.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox3_1.Location = New System.Drawing.Point(215, 37)
        Me.TextBox3_1.Name = "TextBox3_1"
        Me.TextBox3_1.Size = New System.Drawing.Size(59, 21)
        Me.TextBox3_1.TabIndex = 72
        Me.TextBox3_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'HScrollBar3_1
        Me.HScrollBar3_1.LargeChange = 1
        Me.HScrollBar3_1.Location = New System.Drawing.Point(281, 37)
        Me.HScrollBar3_1.Maximum = 59
        Me.HScrollBar3_1.Name = "HScrollBar3_1"
        Me.HScrollBar3_1.Size = New System.Drawing.Size(49, 21)
        Me.HScrollBar3_1.TabIndex = 71
        'TabPage4
        Me.TabPage4.Controls.Add(Me.GroupBox5)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(507, 299)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Tabella Prezzi"
        Me.TabPage4.UseVisualStyleBackColor = true
        'GroupBox5
        Me.GroupBox5.Controls.Add(Me.Label46)
        Me.GroupBox5.Controls.Add(Me.Label45)
        Me.GroupBox5.Controls.Add(Me.Label33)
        Me.GroupBox5.Controls.Add(Me.Label34)
        Me.GroupBox5.Controls.Add(Me.Label35)
        Me.GroupBox5.Controls.Add(Me.Label36)
        Me.GroupBox5.Controls.Add(Me.TextBox4_7)
        Me.GroupBox5.Controls.Add(Me.HScrollBar4_7)
        Me.GroupBox5.Controls.Add(Me.Label37)
        Me.GroupBox5.Controls.Add(Me.TextBox4_6)
        Me.GroupBox5.Controls.Add(Me.HScrollBar4_6)
        Me.GroupBox5.Controls.Add(Me.Label38)
        Me.GroupBox5.Controls.Add(Me.TextBox4_5)
        Me.GroupBox5.Controls.Add(Me.HScrollBar4_5)
        Me.GroupBox5.Controls.Add(Me.Label39)
        Me.GroupBox5.Controls.Add(Me.TextBox4_4)
        Me.GroupBox5.Controls.Add(Me.HScrollBar4_4)
        Me.GroupBox5.Controls.Add(Me.Label40)
        Me.GroupBox5.Controls.Add(Me.TextBox4_3)
        Me.GroupBox5.Controls.Add(Me.HScrollBar4_3)
        Me.GroupBox5.Controls.Add(Me.Label41)
        Me.GroupBox5.Controls.Add(Me.TextBox4_2)
        Me.GroupBox5.Controls.Add(Me.HScrollBar4_2)
        Me.GroupBox5.Controls.Add(Me.Label42)
        Me.GroupBox5.Controls.Add(Me.TextBox4_1)
        Me.GroupBox5.Controls.Add(Me.HScrollBar4_1)
        Me.GroupBox5.Controls.Add(Me.Label43)
        Me.GroupBox5.Controls.Add(Me.TextBox4_0)
        Me.GroupBox5.Controls.Add(Me.HScrollBar4_0)
        Me.GroupBox5.Controls.Add(Me.Label44)
        Me.GroupBox5.Location = New System.Drawing.Point(69, 33)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(368, 233)
        Me.GroupBox5.TabIndex = 3
        Me.GroupBox5.TabStop = false
        'Label46
        Me.Label46.AutoSize = true
        Me.Label46.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label46.Location = New System.Drawing.Point(6, 174)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(58, 14)
        Me.Label46.TabIndex = 96
        Me.Label46.Text = "Fascia 2"
        'Label45
        Me.Label45.AutoSize = true
        Me.Label45.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label45.Location = New System.Drawing.Point(6, 62)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(58, 14)
        Me.Label45.TabIndex = 95
        Me.Label45.Text = "Fascia 1"
        'Label33
        Me.Label33.AutoSize = true
        Me.Label33.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label33.Location = New System.Drawing.Point(81, 194)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(33, 14)
        Me.Label33.TabIndex = 94
        Me.Label33.Text = "Fine"
        'Label34
        Me.Label34.AutoSize = true
        Me.Label34.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label34.Location = New System.Drawing.Point(81, 144)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(41, 14)
        Me.Label34.TabIndex = 93
        Me.Label34.Text = "Inizio"
        'Label35
        Me.Label35.AutoSize = true
        Me.Label35.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label35.Location = New System.Drawing.Point(81, 84)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(33, 14)
        Me.Label35.TabIndex = 92
        Me.Label35.Text = "Fine"
        'Label36
        Me.Label36.AutoSize = true
        Me.Label36.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label36.Location = New System.Drawing.Point(81, 34)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(41, 14)
        Me.Label36.TabIndex = 91
        Me.Label36.Text = "Inizio"
        'TextBox4_7
        Me.TextBox4_7.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox4_7.Location = New System.Drawing.Point(215, 199)
        Me.TextBox4_7.Name = "TextBox4_7"
        Me.TextBox4_7.Size = New System.Drawing.Size(59, 21)
        Me.TextBox4_7.TabIndex = 90
        Me.TextBox4_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'HScrollBar4_7
        Me.HScrollBar4_7.LargeChange = 1
        Me.HScrollBar4_7.Location = New System.Drawing.Point(281, 199)
        Me.HScrollBar4_7.Maximum = 59
        Me.HScrollBar4_7.Name = "HScrollBar4_7"
        Me.HScrollBar4_7.Size = New System.Drawing.Size(49, 21)
        Me.HScrollBar4_7.TabIndex = 89
        'Label37
        Me.Label37.AutoSize = true
        Me.Label37.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label37.Location = New System.Drawing.Point(140, 205)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(44, 14)
        Me.Label37.TabIndex = 88
        Me.Label37.Text = "Minuti"
        'TextBox4_6
        Me.TextBox4_6.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox4_6.Location = New System.Drawing.Point(215, 174)
        Me.TextBox4_6.Name = "TextBox4_6"
        Me.TextBox4_6.Size = New System.Drawing.Size(59, 21)
        Me.TextBox4_6.TabIndex = 87
        Me.TextBox4_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'HScrollBar4_6
        Me.HScrollBar4_6.LargeChange = 1
        Me.HScrollBar4_6.Location = New System.Drawing.Point(281, 174)
        Me.HScrollBar4_6.Maximum = 23
        Me.HScrollBar4_6.Name = "HScrollBar4_6"
        Me.HScrollBar4_6.Size = New System.Drawing.Size(49, 21)
        Me.HScrollBar4_6.TabIndex = 86
        'Label38
        Me.Label38.AutoSize = true
        Me.Label38.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label38.Location = New System.Drawing.Point(140, 182)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(30, 14)
        Me.Label38.TabIndex = 85
        Me.Label38.Text = "Ore"
        'TextBox4_5
        Me.TextBox4_5.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox4_5.Location = New System.Drawing.Point(215, 149)
        Me.TextBox4_5.Name = "TextBox4_5"
        Me.TextBox4_5.Size = New System.Drawing.Size(59, 21)
        Me.TextBox4_5.TabIndex = 84
        Me.TextBox4_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'HScrollBar4_5
        Me.HScrollBar4_5.LargeChange = 1
        Me.HScrollBar4_5.Location = New System.Drawing.Point(281, 149)
        Me.HScrollBar4_5.Maximum = 59
        Me.HScrollBar4_5.Name = "HScrollBar4_5"
        Me.HScrollBar4_5.Size = New System.Drawing.Size(49, 21)
        Me.HScrollBar4_5.TabIndex = 83
        'Label39
        Me.Label39.AutoSize = true
        Me.Label39.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label39.Location = New System.Drawing.Point(140, 155)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(44, 14)
        Me.Label39.TabIndex = 82
        Me.Label39.Text = "Minuti"
        'TextBox4_4
        Me.TextBox4_4.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox4_4.Location = New System.Drawing.Point(215, 124)
        Me.TextBox4_4.Name = "TextBox4_4"
        Me.TextBox4_4.Size = New System.Drawing.Size(59, 21)
        Me.TextBox4_4.TabIndex = 81
        Me.TextBox4_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'HScrollBar4_4
        Me.HScrollBar4_4.LargeChange = 1
        Me.HScrollBar4_4.Location = New System.Drawing.Point(281, 124)
        Me.HScrollBar4_4.Maximum = 23
        Me.HScrollBar4_4.Name = "HScrollBar4_4"
        Me.HScrollBar4_4.Size = New System.Drawing.Size(49, 21)
        Me.HScrollBar4_4.TabIndex = 80
        'Label40
        Me.Label40.AutoSize = true
        Me.Label40.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label40.Location = New System.Drawing.Point(140, 132)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(30, 14)
        Me.Label40.TabIndex = 79
        Me.Label40.Text = "Ore"
        'TextBox4_3
        Me.TextBox4_3.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox4_3.Location = New System.Drawing.Point(215, 87)
        Me.TextBox4_3.Name = "TextBox4_3"
        Me.TextBox4_3.Size = New System.Drawing.Size(59, 21)
        Me.TextBox4_3.TabIndex = 78
        Me.TextBox4_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'HScrollBar4_3
        Me.HScrollBar4_3.LargeChange = 1
        Me.HScrollBar4_3.Location = New System.Drawing.Point(281, 87)
        Me.HScrollBar4_3.Maximum = 59
        Me.HScrollBar4_3.Name = "HScrollBar4_3"
        Me.HScrollBar4_3.Size = New System.Drawing.Size(49, 21)
        Me.HScrollBar4_3.TabIndex = 77
        'Label41
        Me.Label41.AutoSize = true
        Me.Label41.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label41.Location = New System.Drawing.Point(140, 93)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(44, 14)
        Me.Label41.TabIndex = 76
        Me.Label41.Text = "Minuti"
        'TextBox4_2
        Me.TextBox4_2.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox4_2.Location = New System.Drawing.Point(215, 62)
        Me.TextBox4_2.Name = "TextBox4_2"
        Me.TextBox4_2.Size = New System.Drawing.Size(59, 21)
        Me.TextBox4_2.TabIndex = 75
        Me.TextBox4_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'HScrollBar4_2
        Me.HScrollBar4_2.LargeChange = 1
        Me.HScrollBar4_2.Location = New System.Drawing.Point(281, 62)
        Me.HScrollBar4_2.Maximum = 23
        Me.HScrollBar4_2.Name = "HScrollBar4_2"
        Me.HScrollBar4_2.Size = New System.Drawing.Size(49, 21)
        Me.HScrollBar4_2.TabIndex = 74
        'Label42
        Me.Label42.AutoSize = true
        Me.Label42.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label42.Location = New System.Drawing.Point(140, 70)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(30, 14)
        Me.Label42.TabIndex = 73
        Me.Label42.Text = "Ore"
        'TextBox4_1
        Me.TextBox4_1.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox4_1.Location = New System.Drawing.Point(215, 37)
        Me.TextBox4_1.Name = "TextBox4_1"
        Me.TextBox4_1.Size = New System.Drawing.Size(59, 21)
        Me.TextBox4_1.TabIndex = 72
        Me.TextBox4_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'HScrollBar4_1
        Me.HScrollBar4_1.LargeChange = 1
        Me.HScrollBar4_1.Location = New System.Drawing.Point(281, 37)
        Me.HScrollBar4_1.Maximum = 59
        Me.HScrollBar4_1.Name = "HScrollBar4_1"
        Me.HScrollBar4_1.Size = New System.Drawing.Size(49, 21)
        Me.HScrollBar4_1.TabIndex = 71
        'Label43
        Me.Label43.AutoSize = true
        Me.Label43.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label43.Location = New System.Drawing.Point(140, 43)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(44, 14)
        Me.Label43.TabIndex = 70
        Me.Label43.Text = "Minuti"
        'TextBox4_0
        Me.TextBox4_0.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox4_0.Location = New System.Drawing.Point(215, 12)
        Me.TextBox4_0.Name = "TextBox4_0"
        Me.TextBox4_0.Size = New System.Drawing.Size(59, 21)
        Me.TextBox4_0.TabIndex = 69
        Me.TextBox4_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'HScrollBar4_0
        Me.HScrollBar4_0.LargeChange = 1
        Me.HScrollBar4_0.Location = New System.Drawing.Point(281, 12)
        Me.HScrollBar4_0.Maximum = 23
        Me.HScrollBar4_0.Name = "HScrollBar4_0"
        Me.HScrollBar4_0.Size = New System.Drawing.Size(49, 21)
        Me.HScrollBar4_0.TabIndex = 68
        'Label44
        Me.Label44.AutoSize = true
        Me.Label44.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label44.Location = New System.Drawing.Point(140, 20)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(30, 14)
        Me.Label44.TabIndex = 67
        Me.Label44.Text = "Ore"
        'FrmOrologio
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7!, 13!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(538, 346)
        Me.Controls.Add(Me.Slabel1)
        Me.Controls.Add(Me.Slabel0)
        Me.Controls.Add(Me.TabControl1)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"),System.Drawing.Icon)
        Me.MaximizeBox = false
        Me.Name = "FrmOrologio"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Orologio"
        Me.GroupBox3.ResumeLayout(false)
        Me.GroupBox3.PerformLayout
        Me.TabPage3.ResumeLayout(false)
        Me.TabPage1.ResumeLayout(false)
        Me.GroupBox2.ResumeLayout(false)
        Me.GroupBox1.ResumeLayout(false)
        Me.GroupBox1.PerformLayout
        Me.TabControl1.ResumeLayout(false)
        Me.TabPage2.ResumeLayout(false)
        CType(Me.AxiSwitchToggleX1_0,System.ComponentModel.ISupportInitialize).EndInit
        Me.GroupBox4.ResumeLayout(false)
        Me.GroupBox4.PerformLayout
        Me.TabPage4.ResumeLayout(false)
        Me.GroupBox5.ResumeLayout(false)
        Me.GroupBox5.PerformLayout
        Me.ResumeLayout(false)

End Sub

End Class
