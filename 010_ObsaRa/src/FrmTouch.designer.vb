Partial Class FrmTouch
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmTouch))
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label76 = New System.Windows.Forms.Label
        Me.LF5 = New System.Windows.Forms.Label
        Me.LF4 = New System.Windows.Forms.Label
        Me.LF3 = New System.Windows.Forms.Label
        Me.FullCtr5 = New ObsaRa.FullCtr
        Me.FullCtr4 = New ObsaRa.FullCtr
        Me.FullCtr3 = New ObsaRa.FullCtr
        Me.FullCtr2 = New ObsaRa.FullCtr
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.LabelPR1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.FullCtr1 = New ObsaRa.FullCtr
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label77 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.FullCtr10 = New ObsaRa.FullCtr
        Me.FullCtr9 = New ObsaRa.FullCtr
        Me.FullCtr8 = New ObsaRa.FullCtr
        Me.FullCtr7 = New ObsaRa.FullCtr
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.LabelPR2 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.FullCtr6 = New ObsaRa.FullCtr
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label79 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.FullCtr20 = New ObsaRa.FullCtr
        Me.FullCtr19 = New ObsaRa.FullCtr
        Me.FullCtr18 = New ObsaRa.FullCtr
        Me.FullCtr17 = New ObsaRa.FullCtr
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.LabelPR4 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.FullCtr16 = New ObsaRa.FullCtr
        Me.CheckBox4 = New System.Windows.Forms.CheckBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Label78 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.FullCtr15 = New ObsaRa.FullCtr
        Me.FullCtr14 = New ObsaRa.FullCtr
        Me.FullCtr13 = New ObsaRa.FullCtr
        Me.FullCtr12 = New ObsaRa.FullCtr
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.LabelPR3 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.FullCtr11 = New ObsaRa.FullCtr
        Me.CheckBox3 = New System.Windows.Forms.CheckBox
        Me.Label36 = New System.Windows.Forms.Label
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.Label81 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.FullCtr30 = New ObsaRa.FullCtr
        Me.FullCtr29 = New ObsaRa.FullCtr
        Me.FullCtr28 = New ObsaRa.FullCtr
        Me.FullCtr27 = New ObsaRa.FullCtr
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.LabelPR6 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.FullCtr26 = New ObsaRa.FullCtr
        Me.CheckBox6 = New System.Windows.Forms.CheckBox
        Me.Label46 = New System.Windows.Forms.Label
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.Label80 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.FullCtr25 = New ObsaRa.FullCtr
        Me.FullCtr24 = New ObsaRa.FullCtr
        Me.FullCtr23 = New ObsaRa.FullCtr
        Me.FullCtr22 = New ObsaRa.FullCtr
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.LabelPR5 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.FullCtr21 = New ObsaRa.FullCtr
        Me.CheckBox5 = New System.Windows.Forms.CheckBox
        Me.Label56 = New System.Windows.Forms.Label
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.Label34 = New System.Windows.Forms.Label
        Me.FullCtr31 = New ObsaRa.FullCtr
        Me.Label57 = New System.Windows.Forms.Label
        Me.LabelSP1 = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.FullCtr32 = New ObsaRa.FullCtr
        Me.Label24 = New System.Windows.Forms.Label
        Me.LabelSP2 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.Label58 = New System.Windows.Forms.Label
        Me.FullCtr34 = New ObsaRa.FullCtr
        Me.Label61 = New System.Windows.Forms.Label
        Me.LabelSP4 = New System.Windows.Forms.Label
        Me.Label63 = New System.Windows.Forms.Label
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.Label64 = New System.Windows.Forms.Label
        Me.FullCtr33 = New ObsaRa.FullCtr
        Me.Label65 = New System.Windows.Forms.Label
        Me.LabelSP3 = New System.Windows.Forms.Label
        Me.Label67 = New System.Windows.Forms.Label
        Me.GroupBox11 = New System.Windows.Forms.GroupBox
        Me.Label68 = New System.Windows.Forms.Label
        Me.FullCtr36 = New ObsaRa.FullCtr
        Me.Label69 = New System.Windows.Forms.Label
        Me.LabelSP6 = New System.Windows.Forms.Label
        Me.Label71 = New System.Windows.Forms.Label
        Me.GroupBox12 = New System.Windows.Forms.GroupBox
        Me.Label72 = New System.Windows.Forms.Label
        Me.FullCtr35 = New ObsaRa.FullCtr
        Me.Label73 = New System.Windows.Forms.Label
        Me.LabelSP5 = New System.Windows.Forms.Label
        Me.Label75 = New System.Windows.Forms.Label
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.CheckBox7 = New System.Windows.Forms.CheckBox
        Me.CheckBox54 = New System.Windows.Forms.CheckBox
        Me.CheckBox8 = New System.Windows.Forms.CheckBox
        Me.CheckBox53 = New System.Windows.Forms.CheckBox
        Me.CheckBox9 = New System.Windows.Forms.CheckBox
        Me.CheckBox52 = New System.Windows.Forms.CheckBox
        Me.CheckBox10 = New System.Windows.Forms.CheckBox
        Me.CheckBox51 = New System.Windows.Forms.CheckBox
        Me.CheckBox11 = New System.Windows.Forms.CheckBox
        Me.CheckBox50 = New System.Windows.Forms.CheckBox
        Me.CheckBox12 = New System.Windows.Forms.CheckBox
        Me.CheckBox49 = New System.Windows.Forms.CheckBox
        Me.CheckBox13 = New System.Windows.Forms.CheckBox
        Me.CheckBox48 = New System.Windows.Forms.CheckBox
        Me.CheckBox14 = New System.Windows.Forms.CheckBox
        Me.CheckBox47 = New System.Windows.Forms.CheckBox
        Me.CheckBox15 = New System.Windows.Forms.CheckBox
        Me.CheckBox46 = New System.Windows.Forms.CheckBox
        Me.CheckBox16 = New System.Windows.Forms.CheckBox
        Me.CheckBox45 = New System.Windows.Forms.CheckBox
        Me.CheckBox17 = New System.Windows.Forms.CheckBox
        Me.CheckBox44 = New System.Windows.Forms.CheckBox
        Me.CheckBox18 = New System.Windows.Forms.CheckBox
        Me.CheckBox43 = New System.Windows.Forms.CheckBox
        Me.CheckBox19 = New System.Windows.Forms.CheckBox
        Me.CheckBox42 = New System.Windows.Forms.CheckBox
        Me.CheckBox20 = New System.Windows.Forms.CheckBox
        Me.CheckBox41 = New System.Windows.Forms.CheckBox
        Me.CheckBox21 = New System.Windows.Forms.CheckBox
        Me.CheckBox40 = New System.Windows.Forms.CheckBox
        Me.CheckBox22 = New System.Windows.Forms.CheckBox
        Me.CheckBox39 = New System.Windows.Forms.CheckBox
        Me.CheckBox23 = New System.Windows.Forms.CheckBox
        Me.CheckBox38 = New System.Windows.Forms.CheckBox
        Me.CheckBox24 = New System.Windows.Forms.CheckBox
        Me.CheckBox37 = New System.Windows.Forms.CheckBox
        Me.CheckBox25 = New System.Windows.Forms.CheckBox
        Me.CheckBox36 = New System.Windows.Forms.CheckBox
        Me.CheckBox26 = New System.Windows.Forms.CheckBox
        Me.CheckBox35 = New System.Windows.Forms.CheckBox
        Me.CheckBox27 = New System.Windows.Forms.CheckBox
        Me.CheckBox34 = New System.Windows.Forms.CheckBox
        Me.CheckBox28 = New System.Windows.Forms.CheckBox
        Me.CheckBox33 = New System.Windows.Forms.CheckBox
        Me.CheckBox29 = New System.Windows.Forms.CheckBox
        Me.CheckBox32 = New System.Windows.Forms.CheckBox
        Me.CheckBox30 = New System.Windows.Forms.CheckBox
        Me.CheckBox31 = New System.Windows.Forms.CheckBox
        Me.GroupBox1.SuspendLayout()
        CType(Me.FullCtr5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.FullCtr10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.FullCtr20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.FullCtr15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        CType(Me.FullCtr30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr26, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        CType(Me.FullCtr25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr21, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox7.SuspendLayout()
        CType(Me.FullCtr31, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox8.SuspendLayout()
        CType(Me.FullCtr32, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox9.SuspendLayout()
        CType(Me.FullCtr34, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox10.SuspendLayout()
        CType(Me.FullCtr33, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox11.SuspendLayout()
        CType(Me.FullCtr36, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox12.SuspendLayout()
        CType(Me.FullCtr35, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label76)
        Me.GroupBox1.Controls.Add(Me.LF5)
        Me.GroupBox1.Controls.Add(Me.LF4)
        Me.GroupBox1.Controls.Add(Me.LF3)
        Me.GroupBox1.Controls.Add(Me.FullCtr5)
        Me.GroupBox1.Controls.Add(Me.FullCtr4)
        Me.GroupBox1.Controls.Add(Me.FullCtr3)
        Me.GroupBox1.Controls.Add(Me.FullCtr2)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.LabelPR1)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.FullCtr1)
        Me.GroupBox1.Controls.Add(Me.CheckBox1)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Location = New System.Drawing.Point(10, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(165, 187)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Tag = "1"
        Me.GroupBox1.Text = "Promozione 1"
        '
        'Label76
        '
        Me.Label76.AccessibleName = ""
        Me.Label76.AutoEllipsis = True
        Me.Label76.BackColor = System.Drawing.Color.White
        Me.Label76.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.Location = New System.Drawing.Point(91, 92)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(45, 16)
        Me.Label76.TabIndex = 38
        Me.Label76.Tag = ""
        Me.Label76.Text = "none"
        Me.Label76.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LF5
        '
        Me.LF5.AutoEllipsis = True
        Me.LF5.BackColor = System.Drawing.Color.White
        Me.LF5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LF5.Location = New System.Drawing.Point(91, 158)
        Me.LF5.Name = "LF5"
        Me.LF5.Size = New System.Drawing.Size(45, 16)
        Me.LF5.TabIndex = 37
        Me.LF5.Tag = ""
        Me.LF5.Text = "none"
        Me.LF5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LF4
        '
        Me.LF4.AutoEllipsis = True
        Me.LF4.BackColor = System.Drawing.Color.White
        Me.LF4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LF4.Location = New System.Drawing.Point(91, 136)
        Me.LF4.Name = "LF4"
        Me.LF4.Size = New System.Drawing.Size(45, 16)
        Me.LF4.TabIndex = 36
        Me.LF4.Tag = ""
        Me.LF4.Text = "none"
        Me.LF4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LF3
        '
        Me.LF3.AutoEllipsis = True
        Me.LF3.BackColor = System.Drawing.Color.White
        Me.LF3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LF3.Location = New System.Drawing.Point(91, 114)
        Me.LF3.Name = "LF3"
        Me.LF3.Size = New System.Drawing.Size(45, 16)
        Me.LF3.TabIndex = 34
        Me.LF3.Tag = ""
        Me.LF3.Text = "none"
        Me.LF3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FullCtr5
        '
        Me.FullCtr5.AccessibleName = "F"
        Me.FullCtr5.Location = New System.Drawing.Point(90, 157)
        Me.FullCtr5.Maximum = New Decimal(New Integer() {141, 0, 0, 0})
        Me.FullCtr5.Name = "FullCtr5"
        Me.FullCtr5.ShowTextValue = Nothing
        Me.FullCtr5.Size = New System.Drawing.Size(62, 20)
        Me.FullCtr5.TabIndex = 33
        Me.FullCtr5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FullCtr4
        '
        Me.FullCtr4.AccessibleName = "F"
        Me.FullCtr4.Location = New System.Drawing.Point(90, 135)
        Me.FullCtr4.Maximum = New Decimal(New Integer() {141, 0, 0, 0})
        Me.FullCtr4.Name = "FullCtr4"
        Me.FullCtr4.ShowTextValue = Nothing
        Me.FullCtr4.Size = New System.Drawing.Size(62, 20)
        Me.FullCtr4.TabIndex = 32
        Me.FullCtr4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FullCtr3
        '
        Me.FullCtr3.AccessibleName = "F"
        Me.FullCtr3.Location = New System.Drawing.Point(90, 113)
        Me.FullCtr3.Maximum = New Decimal(New Integer() {141, 0, 0, 0})
        Me.FullCtr3.Name = "FullCtr3"
        Me.FullCtr3.ShowTextValue = Nothing
        Me.FullCtr3.Size = New System.Drawing.Size(62, 20)
        Me.FullCtr3.TabIndex = 31
        Me.FullCtr3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FullCtr2
        '
        Me.FullCtr2.AccessibleName = "C"
        Me.FullCtr2.Location = New System.Drawing.Point(90, 91)
        Me.FullCtr2.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.FullCtr2.Name = "FullCtr2"
        Me.FullCtr2.ShowTextValue = Nothing
        Me.FullCtr2.Size = New System.Drawing.Size(62, 20)
        Me.FullCtr2.TabIndex = 30
        Me.FullCtr2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label7
        '
        Me.Label7.AutoEllipsis = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(10, 155)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(77, 20)
        Me.Label7.TabIndex = 29
        Me.Label7.Tag = "24"
        Me.Label7.Text = "Freddo 3"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.AutoEllipsis = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(10, 133)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(77, 20)
        Me.Label6.TabIndex = 27
        Me.Label6.Tag = "23"
        Me.Label6.Text = "Freddo 2"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.AutoEllipsis = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(10, 111)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(77, 20)
        Me.Label5.TabIndex = 25
        Me.Label5.Tag = "22"
        Me.Label5.Text = "Freddo 1"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.AutoEllipsis = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(10, 89)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(77, 20)
        Me.Label4.TabIndex = 24
        Me.Label4.Tag = "21"
        Me.Label4.Text = "Caldo"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelPR1
        '
        Me.LabelPR1.AutoEllipsis = True
        Me.LabelPR1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelPR1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPR1.Location = New System.Drawing.Point(90, 69)
        Me.LabelPR1.Name = "LabelPR1"
        Me.LabelPR1.Size = New System.Drawing.Size(62, 20)
        Me.LabelPR1.TabIndex = 23
        Me.LabelPR1.Tag = ""
        Me.LabelPR1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.AutoEllipsis = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(10, 67)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(77, 20)
        Me.Label2.TabIndex = 22
        Me.Label2.Tag = "20"
        Me.Label2.Text = "Prezzo"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FullCtr1
        '
        Me.FullCtr1.Location = New System.Drawing.Point(90, 47)
        Me.FullCtr1.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.FullCtr1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.FullCtr1.Name = "FullCtr1"
        Me.FullCtr1.ShowTextValue = Nothing
        Me.FullCtr1.Size = New System.Drawing.Size(62, 20)
        Me.FullCtr1.TabIndex = 21
        Me.FullCtr1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.FullCtr1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoEllipsis = True
        Me.CheckBox1.Location = New System.Drawing.Point(13, 23)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(141, 20)
        Me.CheckBox1.TabIndex = 20
        Me.CheckBox1.Tag = "13"
        Me.CheckBox1.Text = "Abilitazione menù 1"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.AutoEllipsis = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(10, 45)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(77, 20)
        Me.Label12.TabIndex = 3
        Me.Label12.Tag = "19"
        Me.Label12.Text = "Ass. prezzo"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label77)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.FullCtr10)
        Me.GroupBox2.Controls.Add(Me.FullCtr9)
        Me.GroupBox2.Controls.Add(Me.FullCtr8)
        Me.GroupBox2.Controls.Add(Me.FullCtr7)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.LabelPR2)
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Controls.Add(Me.FullCtr6)
        Me.GroupBox2.Controls.Add(Me.CheckBox2)
        Me.GroupBox2.Controls.Add(Me.Label16)
        Me.GroupBox2.Location = New System.Drawing.Point(182, 6)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(165, 187)
        Me.GroupBox2.TabIndex = 5
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Tag = "2"
        Me.GroupBox2.Text = "Promozione 2"
        '
        'Label77
        '
        Me.Label77.AccessibleName = ""
        Me.Label77.AutoEllipsis = True
        Me.Label77.BackColor = System.Drawing.Color.White
        Me.Label77.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.Location = New System.Drawing.Point(91, 92)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(45, 16)
        Me.Label77.TabIndex = 39
        Me.Label77.Tag = ""
        Me.Label77.Text = "none"
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.AutoEllipsis = True
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(91, 158)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(45, 16)
        Me.Label1.TabIndex = 37
        Me.Label1.Tag = ""
        Me.Label1.Text = "none"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.AutoEllipsis = True
        Me.Label3.BackColor = System.Drawing.Color.White
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(91, 136)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(45, 16)
        Me.Label3.TabIndex = 36
        Me.Label3.Tag = ""
        Me.Label3.Text = "none"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.AutoEllipsis = True
        Me.Label8.BackColor = System.Drawing.Color.White
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(91, 114)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(45, 16)
        Me.Label8.TabIndex = 34
        Me.Label8.Tag = ""
        Me.Label8.Text = "none"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FullCtr10
        '
        Me.FullCtr10.AccessibleName = "F"
        Me.FullCtr10.Location = New System.Drawing.Point(90, 157)
        Me.FullCtr10.Maximum = New Decimal(New Integer() {141, 0, 0, 0})
        Me.FullCtr10.Name = "FullCtr10"
        Me.FullCtr10.ShowTextValue = Nothing
        Me.FullCtr10.Size = New System.Drawing.Size(62, 20)
        Me.FullCtr10.TabIndex = 33
        Me.FullCtr10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FullCtr9
        '
        Me.FullCtr9.AccessibleName = "F"
        Me.FullCtr9.Location = New System.Drawing.Point(90, 135)
        Me.FullCtr9.Maximum = New Decimal(New Integer() {141, 0, 0, 0})
        Me.FullCtr9.Name = "FullCtr9"
        Me.FullCtr9.ShowTextValue = Nothing
        Me.FullCtr9.Size = New System.Drawing.Size(62, 20)
        Me.FullCtr9.TabIndex = 32
        Me.FullCtr9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FullCtr8
        '
        Me.FullCtr8.AccessibleName = "F"
        Me.FullCtr8.Location = New System.Drawing.Point(90, 113)
        Me.FullCtr8.Maximum = New Decimal(New Integer() {141, 0, 0, 0})
        Me.FullCtr8.Name = "FullCtr8"
        Me.FullCtr8.ShowTextValue = Nothing
        Me.FullCtr8.Size = New System.Drawing.Size(62, 20)
        Me.FullCtr8.TabIndex = 31
        Me.FullCtr8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FullCtr7
        '
        Me.FullCtr7.AccessibleName = "C"
        Me.FullCtr7.Location = New System.Drawing.Point(90, 91)
        Me.FullCtr7.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.FullCtr7.Name = "FullCtr7"
        Me.FullCtr7.ShowTextValue = Nothing
        Me.FullCtr7.Size = New System.Drawing.Size(62, 20)
        Me.FullCtr7.TabIndex = 30
        Me.FullCtr7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label9
        '
        Me.Label9.AutoEllipsis = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(10, 155)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(77, 20)
        Me.Label9.TabIndex = 29
        Me.Label9.Tag = "24"
        Me.Label9.Text = "Freddo 3"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.AutoEllipsis = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(10, 133)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(77, 20)
        Me.Label10.TabIndex = 27
        Me.Label10.Tag = "23"
        Me.Label10.Text = "Freddo 2"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.AutoEllipsis = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(10, 111)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(77, 20)
        Me.Label11.TabIndex = 25
        Me.Label11.Tag = "22"
        Me.Label11.Text = "Freddo 1"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.AutoEllipsis = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(10, 89)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(77, 20)
        Me.Label13.TabIndex = 24
        Me.Label13.Tag = "21"
        Me.Label13.Text = "Caldo"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelPR2
        '
        Me.LabelPR2.AutoEllipsis = True
        Me.LabelPR2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelPR2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPR2.Location = New System.Drawing.Point(90, 69)
        Me.LabelPR2.Name = "LabelPR2"
        Me.LabelPR2.Size = New System.Drawing.Size(62, 20)
        Me.LabelPR2.TabIndex = 23
        Me.LabelPR2.Tag = ""
        Me.LabelPR2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.AutoEllipsis = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(10, 67)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(77, 20)
        Me.Label15.TabIndex = 22
        Me.Label15.Tag = "20"
        Me.Label15.Text = "Prezzo"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FullCtr6
        '
        Me.FullCtr6.Location = New System.Drawing.Point(90, 47)
        Me.FullCtr6.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.FullCtr6.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.FullCtr6.Name = "FullCtr6"
        Me.FullCtr6.ShowTextValue = Nothing
        Me.FullCtr6.Size = New System.Drawing.Size(62, 20)
        Me.FullCtr6.TabIndex = 21
        Me.FullCtr6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.FullCtr6.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoEllipsis = True
        Me.CheckBox2.Location = New System.Drawing.Point(13, 23)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(141, 20)
        Me.CheckBox2.TabIndex = 20
        Me.CheckBox2.Tag = "14"
        Me.CheckBox2.Text = "Abilitazione menù 2"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'Label16
        '
        Me.Label16.AutoEllipsis = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(10, 45)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(77, 20)
        Me.Label16.TabIndex = 3
        Me.Label16.Tag = "19"
        Me.Label16.Text = "Ass. prezzo"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label79)
        Me.GroupBox3.Controls.Add(Me.Label17)
        Me.GroupBox3.Controls.Add(Me.Label18)
        Me.GroupBox3.Controls.Add(Me.Label19)
        Me.GroupBox3.Controls.Add(Me.FullCtr20)
        Me.GroupBox3.Controls.Add(Me.FullCtr19)
        Me.GroupBox3.Controls.Add(Me.FullCtr18)
        Me.GroupBox3.Controls.Add(Me.FullCtr17)
        Me.GroupBox3.Controls.Add(Me.Label20)
        Me.GroupBox3.Controls.Add(Me.Label21)
        Me.GroupBox3.Controls.Add(Me.Label22)
        Me.GroupBox3.Controls.Add(Me.Label23)
        Me.GroupBox3.Controls.Add(Me.LabelPR4)
        Me.GroupBox3.Controls.Add(Me.Label25)
        Me.GroupBox3.Controls.Add(Me.FullCtr16)
        Me.GroupBox3.Controls.Add(Me.CheckBox4)
        Me.GroupBox3.Controls.Add(Me.Label26)
        Me.GroupBox3.Location = New System.Drawing.Point(182, 197)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(165, 187)
        Me.GroupBox3.TabIndex = 7
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Tag = "4"
        Me.GroupBox3.Text = "Promozione 4"
        '
        'Label79
        '
        Me.Label79.AccessibleName = ""
        Me.Label79.AutoEllipsis = True
        Me.Label79.BackColor = System.Drawing.Color.White
        Me.Label79.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.Location = New System.Drawing.Point(91, 92)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(45, 16)
        Me.Label79.TabIndex = 39
        Me.Label79.Tag = ""
        Me.Label79.Text = "none"
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label17
        '
        Me.Label17.AutoEllipsis = True
        Me.Label17.BackColor = System.Drawing.Color.White
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(91, 158)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(45, 16)
        Me.Label17.TabIndex = 37
        Me.Label17.Tag = ""
        Me.Label17.Text = "none"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label18
        '
        Me.Label18.AutoEllipsis = True
        Me.Label18.BackColor = System.Drawing.Color.White
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(91, 136)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(45, 16)
        Me.Label18.TabIndex = 36
        Me.Label18.Tag = ""
        Me.Label18.Text = "none"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label19
        '
        Me.Label19.AutoEllipsis = True
        Me.Label19.BackColor = System.Drawing.Color.White
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(91, 114)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(45, 16)
        Me.Label19.TabIndex = 34
        Me.Label19.Tag = ""
        Me.Label19.Text = "none"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FullCtr20
        '
        Me.FullCtr20.AccessibleName = "F"
        Me.FullCtr20.Location = New System.Drawing.Point(90, 157)
        Me.FullCtr20.Maximum = New Decimal(New Integer() {141, 0, 0, 0})
        Me.FullCtr20.Name = "FullCtr20"
        Me.FullCtr20.ShowTextValue = Nothing
        Me.FullCtr20.Size = New System.Drawing.Size(62, 20)
        Me.FullCtr20.TabIndex = 33
        Me.FullCtr20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FullCtr19
        '
        Me.FullCtr19.AccessibleName = "F"
        Me.FullCtr19.Location = New System.Drawing.Point(90, 135)
        Me.FullCtr19.Maximum = New Decimal(New Integer() {141, 0, 0, 0})
        Me.FullCtr19.Name = "FullCtr19"
        Me.FullCtr19.ShowTextValue = Nothing
        Me.FullCtr19.Size = New System.Drawing.Size(62, 20)
        Me.FullCtr19.TabIndex = 32
        Me.FullCtr19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FullCtr18
        '
        Me.FullCtr18.AccessibleName = "F"
        Me.FullCtr18.Location = New System.Drawing.Point(90, 113)
        Me.FullCtr18.Maximum = New Decimal(New Integer() {141, 0, 0, 0})
        Me.FullCtr18.Name = "FullCtr18"
        Me.FullCtr18.ShowTextValue = Nothing
        Me.FullCtr18.Size = New System.Drawing.Size(62, 20)
        Me.FullCtr18.TabIndex = 31
        Me.FullCtr18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FullCtr17
        '
        Me.FullCtr17.AccessibleName = "C"
        Me.FullCtr17.Location = New System.Drawing.Point(90, 91)
        Me.FullCtr17.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.FullCtr17.Name = "FullCtr17"
        Me.FullCtr17.ShowTextValue = Nothing
        Me.FullCtr17.Size = New System.Drawing.Size(62, 20)
        Me.FullCtr17.TabIndex = 30
        Me.FullCtr17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label20
        '
        Me.Label20.AutoEllipsis = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(10, 155)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(77, 20)
        Me.Label20.TabIndex = 29
        Me.Label20.Tag = "24"
        Me.Label20.Text = "Freddo 3"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label21
        '
        Me.Label21.AutoEllipsis = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(10, 133)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(77, 20)
        Me.Label21.TabIndex = 27
        Me.Label21.Tag = "23"
        Me.Label21.Text = "Freddo 2"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label22
        '
        Me.Label22.AutoEllipsis = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(10, 111)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(77, 20)
        Me.Label22.TabIndex = 25
        Me.Label22.Tag = "22"
        Me.Label22.Text = "Freddo 1"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label23
        '
        Me.Label23.AutoEllipsis = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(10, 89)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(77, 20)
        Me.Label23.TabIndex = 24
        Me.Label23.Tag = "21"
        Me.Label23.Text = "Caldo"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelPR4
        '
        Me.LabelPR4.AutoEllipsis = True
        Me.LabelPR4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelPR4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPR4.Location = New System.Drawing.Point(90, 69)
        Me.LabelPR4.Name = "LabelPR4"
        Me.LabelPR4.Size = New System.Drawing.Size(62, 20)
        Me.LabelPR4.TabIndex = 23
        Me.LabelPR4.Tag = ""
        Me.LabelPR4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label25
        '
        Me.Label25.AutoEllipsis = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(10, 67)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(77, 20)
        Me.Label25.TabIndex = 22
        Me.Label25.Tag = "20"
        Me.Label25.Text = "Prezzo"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FullCtr16
        '
        Me.FullCtr16.Location = New System.Drawing.Point(90, 47)
        Me.FullCtr16.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.FullCtr16.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.FullCtr16.Name = "FullCtr16"
        Me.FullCtr16.ShowTextValue = Nothing
        Me.FullCtr16.Size = New System.Drawing.Size(62, 20)
        Me.FullCtr16.TabIndex = 21
        Me.FullCtr16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.FullCtr16.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoEllipsis = True
        Me.CheckBox4.Location = New System.Drawing.Point(13, 23)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(141, 20)
        Me.CheckBox4.TabIndex = 20
        Me.CheckBox4.Tag = "16"
        Me.CheckBox4.Text = "Abilitazione menù 4"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'Label26
        '
        Me.Label26.AutoEllipsis = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(10, 45)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(77, 20)
        Me.Label26.TabIndex = 3
        Me.Label26.Tag = "19"
        Me.Label26.Text = "Ass. prezzo"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label78)
        Me.GroupBox4.Controls.Add(Me.Label27)
        Me.GroupBox4.Controls.Add(Me.Label28)
        Me.GroupBox4.Controls.Add(Me.Label29)
        Me.GroupBox4.Controls.Add(Me.FullCtr15)
        Me.GroupBox4.Controls.Add(Me.FullCtr14)
        Me.GroupBox4.Controls.Add(Me.FullCtr13)
        Me.GroupBox4.Controls.Add(Me.FullCtr12)
        Me.GroupBox4.Controls.Add(Me.Label30)
        Me.GroupBox4.Controls.Add(Me.Label31)
        Me.GroupBox4.Controls.Add(Me.Label32)
        Me.GroupBox4.Controls.Add(Me.Label33)
        Me.GroupBox4.Controls.Add(Me.LabelPR3)
        Me.GroupBox4.Controls.Add(Me.Label35)
        Me.GroupBox4.Controls.Add(Me.FullCtr11)
        Me.GroupBox4.Controls.Add(Me.CheckBox3)
        Me.GroupBox4.Controls.Add(Me.Label36)
        Me.GroupBox4.Location = New System.Drawing.Point(10, 197)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(165, 187)
        Me.GroupBox4.TabIndex = 6
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Tag = "3"
        Me.GroupBox4.Text = "Promozione 3"
        '
        'Label78
        '
        Me.Label78.AccessibleName = ""
        Me.Label78.AutoEllipsis = True
        Me.Label78.BackColor = System.Drawing.Color.White
        Me.Label78.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.Location = New System.Drawing.Point(91, 92)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(45, 16)
        Me.Label78.TabIndex = 39
        Me.Label78.Tag = ""
        Me.Label78.Text = "none"
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label27
        '
        Me.Label27.AutoEllipsis = True
        Me.Label27.BackColor = System.Drawing.Color.White
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(91, 158)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(45, 16)
        Me.Label27.TabIndex = 37
        Me.Label27.Tag = ""
        Me.Label27.Text = "none"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label28
        '
        Me.Label28.AutoEllipsis = True
        Me.Label28.BackColor = System.Drawing.Color.White
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(91, 136)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(45, 16)
        Me.Label28.TabIndex = 36
        Me.Label28.Tag = ""
        Me.Label28.Text = "none"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label29
        '
        Me.Label29.AutoEllipsis = True
        Me.Label29.BackColor = System.Drawing.Color.White
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(91, 114)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(45, 16)
        Me.Label29.TabIndex = 34
        Me.Label29.Tag = ""
        Me.Label29.Text = "none"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FullCtr15
        '
        Me.FullCtr15.AccessibleName = "F"
        Me.FullCtr15.Location = New System.Drawing.Point(90, 157)
        Me.FullCtr15.Maximum = New Decimal(New Integer() {141, 0, 0, 0})
        Me.FullCtr15.Name = "FullCtr15"
        Me.FullCtr15.ShowTextValue = Nothing
        Me.FullCtr15.Size = New System.Drawing.Size(62, 20)
        Me.FullCtr15.TabIndex = 33
        Me.FullCtr15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FullCtr14
        '
        Me.FullCtr14.AccessibleName = "F"
        Me.FullCtr14.Location = New System.Drawing.Point(90, 135)
        Me.FullCtr14.Maximum = New Decimal(New Integer() {141, 0, 0, 0})
        Me.FullCtr14.Name = "FullCtr14"
        Me.FullCtr14.ShowTextValue = Nothing
        Me.FullCtr14.Size = New System.Drawing.Size(62, 20)
        Me.FullCtr14.TabIndex = 32
        Me.FullCtr14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FullCtr13
        '
        Me.FullCtr13.AccessibleName = "F"
        Me.FullCtr13.Location = New System.Drawing.Point(90, 113)
        Me.FullCtr13.Maximum = New Decimal(New Integer() {141, 0, 0, 0})
        Me.FullCtr13.Name = "FullCtr13"
        Me.FullCtr13.ShowTextValue = Nothing
        Me.FullCtr13.Size = New System.Drawing.Size(62, 20)
        Me.FullCtr13.TabIndex = 31
        Me.FullCtr13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FullCtr12
        '
        Me.FullCtr12.AccessibleName = "C"
        Me.FullCtr12.Location = New System.Drawing.Point(90, 91)
        Me.FullCtr12.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.FullCtr12.Name = "FullCtr12"
        Me.FullCtr12.ShowTextValue = Nothing
        Me.FullCtr12.Size = New System.Drawing.Size(62, 20)
        Me.FullCtr12.TabIndex = 30
        Me.FullCtr12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label30
        '
        Me.Label30.AutoEllipsis = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(10, 155)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(77, 20)
        Me.Label30.TabIndex = 29
        Me.Label30.Tag = "24"
        Me.Label30.Text = "Freddo 3"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label31
        '
        Me.Label31.AutoEllipsis = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(10, 133)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(77, 20)
        Me.Label31.TabIndex = 27
        Me.Label31.Tag = "23"
        Me.Label31.Text = "Freddo 2"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label32
        '
        Me.Label32.AutoEllipsis = True
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(10, 111)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(77, 20)
        Me.Label32.TabIndex = 25
        Me.Label32.Tag = "22"
        Me.Label32.Text = "Freddo 1"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label33
        '
        Me.Label33.AutoEllipsis = True
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(10, 89)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(77, 20)
        Me.Label33.TabIndex = 24
        Me.Label33.Tag = "21"
        Me.Label33.Text = "Caldo"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelPR3
        '
        Me.LabelPR3.AutoEllipsis = True
        Me.LabelPR3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelPR3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPR3.Location = New System.Drawing.Point(90, 69)
        Me.LabelPR3.Name = "LabelPR3"
        Me.LabelPR3.Size = New System.Drawing.Size(62, 20)
        Me.LabelPR3.TabIndex = 23
        Me.LabelPR3.Tag = ""
        Me.LabelPR3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label35
        '
        Me.Label35.AutoEllipsis = True
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(10, 67)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(77, 20)
        Me.Label35.TabIndex = 22
        Me.Label35.Tag = "20"
        Me.Label35.Text = "Prezzo"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FullCtr11
        '
        Me.FullCtr11.Location = New System.Drawing.Point(90, 47)
        Me.FullCtr11.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.FullCtr11.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.FullCtr11.Name = "FullCtr11"
        Me.FullCtr11.ShowTextValue = Nothing
        Me.FullCtr11.Size = New System.Drawing.Size(62, 20)
        Me.FullCtr11.TabIndex = 21
        Me.FullCtr11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.FullCtr11.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoEllipsis = True
        Me.CheckBox3.Location = New System.Drawing.Point(13, 23)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(141, 20)
        Me.CheckBox3.TabIndex = 20
        Me.CheckBox3.Tag = "15"
        Me.CheckBox3.Text = "Abilitazione menù 3"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'Label36
        '
        Me.Label36.AutoEllipsis = True
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(10, 45)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(77, 20)
        Me.Label36.TabIndex = 3
        Me.Label36.Tag = "19"
        Me.Label36.Text = "Ass. prezzo"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label81)
        Me.GroupBox5.Controls.Add(Me.Label37)
        Me.GroupBox5.Controls.Add(Me.Label38)
        Me.GroupBox5.Controls.Add(Me.Label39)
        Me.GroupBox5.Controls.Add(Me.FullCtr30)
        Me.GroupBox5.Controls.Add(Me.FullCtr29)
        Me.GroupBox5.Controls.Add(Me.FullCtr28)
        Me.GroupBox5.Controls.Add(Me.FullCtr27)
        Me.GroupBox5.Controls.Add(Me.Label40)
        Me.GroupBox5.Controls.Add(Me.Label41)
        Me.GroupBox5.Controls.Add(Me.Label42)
        Me.GroupBox5.Controls.Add(Me.Label43)
        Me.GroupBox5.Controls.Add(Me.LabelPR6)
        Me.GroupBox5.Controls.Add(Me.Label45)
        Me.GroupBox5.Controls.Add(Me.FullCtr26)
        Me.GroupBox5.Controls.Add(Me.CheckBox6)
        Me.GroupBox5.Controls.Add(Me.Label46)
        Me.GroupBox5.Location = New System.Drawing.Point(182, 388)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(165, 187)
        Me.GroupBox5.TabIndex = 9
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Tag = "6"
        Me.GroupBox5.Text = "Promozione 6"
        '
        'Label81
        '
        Me.Label81.AccessibleName = ""
        Me.Label81.AutoEllipsis = True
        Me.Label81.BackColor = System.Drawing.Color.White
        Me.Label81.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.Location = New System.Drawing.Point(91, 92)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(45, 16)
        Me.Label81.TabIndex = 39
        Me.Label81.Tag = ""
        Me.Label81.Text = "none"
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label37
        '
        Me.Label37.AutoEllipsis = True
        Me.Label37.BackColor = System.Drawing.Color.White
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(91, 158)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(45, 16)
        Me.Label37.TabIndex = 37
        Me.Label37.Tag = ""
        Me.Label37.Text = "none"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label38
        '
        Me.Label38.AutoEllipsis = True
        Me.Label38.BackColor = System.Drawing.Color.White
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(91, 136)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(45, 16)
        Me.Label38.TabIndex = 36
        Me.Label38.Tag = ""
        Me.Label38.Text = "none"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label39
        '
        Me.Label39.AutoEllipsis = True
        Me.Label39.BackColor = System.Drawing.Color.White
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(91, 114)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(45, 16)
        Me.Label39.TabIndex = 34
        Me.Label39.Tag = ""
        Me.Label39.Text = "none"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FullCtr30
        '
        Me.FullCtr30.AccessibleName = "F"
        Me.FullCtr30.Location = New System.Drawing.Point(90, 157)
        Me.FullCtr30.Maximum = New Decimal(New Integer() {141, 0, 0, 0})
        Me.FullCtr30.Name = "FullCtr30"
        Me.FullCtr30.ShowTextValue = Nothing
        Me.FullCtr30.Size = New System.Drawing.Size(62, 20)
        Me.FullCtr30.TabIndex = 33
        Me.FullCtr30.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FullCtr29
        '
        Me.FullCtr29.AccessibleName = "F"
        Me.FullCtr29.Location = New System.Drawing.Point(90, 135)
        Me.FullCtr29.Maximum = New Decimal(New Integer() {141, 0, 0, 0})
        Me.FullCtr29.Name = "FullCtr29"
        Me.FullCtr29.ShowTextValue = Nothing
        Me.FullCtr29.Size = New System.Drawing.Size(62, 20)
        Me.FullCtr29.TabIndex = 32
        Me.FullCtr29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FullCtr28
        '
        Me.FullCtr28.AccessibleName = "F"
        Me.FullCtr28.Location = New System.Drawing.Point(90, 113)
        Me.FullCtr28.Maximum = New Decimal(New Integer() {141, 0, 0, 0})
        Me.FullCtr28.Name = "FullCtr28"
        Me.FullCtr28.ShowTextValue = Nothing
        Me.FullCtr28.Size = New System.Drawing.Size(62, 20)
        Me.FullCtr28.TabIndex = 31
        Me.FullCtr28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FullCtr27
        '
        Me.FullCtr27.AccessibleName = "C"
        Me.FullCtr27.Location = New System.Drawing.Point(90, 91)
        Me.FullCtr27.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.FullCtr27.Name = "FullCtr27"
        Me.FullCtr27.ShowTextValue = Nothing
        Me.FullCtr27.Size = New System.Drawing.Size(62, 20)
        Me.FullCtr27.TabIndex = 30
        Me.FullCtr27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label40
        '
        Me.Label40.AutoEllipsis = True
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(10, 155)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(77, 20)
        Me.Label40.TabIndex = 29
        Me.Label40.Tag = "24"
        Me.Label40.Text = "Freddo 3"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label41
        '
        Me.Label41.AutoEllipsis = True
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(10, 133)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(77, 20)
        Me.Label41.TabIndex = 27
        Me.Label41.Tag = "23"
        Me.Label41.Text = "Freddo 2"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label42
        '
        Me.Label42.AutoEllipsis = True
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(10, 111)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(77, 20)
        Me.Label42.TabIndex = 25
        Me.Label42.Tag = "22"
        Me.Label42.Text = "Freddo 1"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label43
        '
        Me.Label43.AutoEllipsis = True
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(10, 89)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(77, 20)
        Me.Label43.TabIndex = 24
        Me.Label43.Tag = "21"
        Me.Label43.Text = "Caldo"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelPR6
        '
        Me.LabelPR6.AutoEllipsis = True
        Me.LabelPR6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelPR6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPR6.Location = New System.Drawing.Point(90, 69)
        Me.LabelPR6.Name = "LabelPR6"
        Me.LabelPR6.Size = New System.Drawing.Size(62, 20)
        Me.LabelPR6.TabIndex = 23
        Me.LabelPR6.Tag = ""
        Me.LabelPR6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label45
        '
        Me.Label45.AutoEllipsis = True
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(10, 67)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(77, 20)
        Me.Label45.TabIndex = 22
        Me.Label45.Tag = "20"
        Me.Label45.Text = "Prezzo"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FullCtr26
        '
        Me.FullCtr26.Location = New System.Drawing.Point(90, 47)
        Me.FullCtr26.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.FullCtr26.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.FullCtr26.Name = "FullCtr26"
        Me.FullCtr26.ShowTextValue = Nothing
        Me.FullCtr26.Size = New System.Drawing.Size(62, 20)
        Me.FullCtr26.TabIndex = 21
        Me.FullCtr26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.FullCtr26.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'CheckBox6
        '
        Me.CheckBox6.AutoEllipsis = True
        Me.CheckBox6.Location = New System.Drawing.Point(13, 23)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(141, 20)
        Me.CheckBox6.TabIndex = 20
        Me.CheckBox6.Tag = "18"
        Me.CheckBox6.Text = "Abilitazione menù 6"
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'Label46
        '
        Me.Label46.AutoEllipsis = True
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(10, 45)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(77, 20)
        Me.Label46.TabIndex = 3
        Me.Label46.Tag = "19"
        Me.Label46.Text = "Ass. prezzo"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Label80)
        Me.GroupBox6.Controls.Add(Me.Label47)
        Me.GroupBox6.Controls.Add(Me.Label48)
        Me.GroupBox6.Controls.Add(Me.Label49)
        Me.GroupBox6.Controls.Add(Me.FullCtr25)
        Me.GroupBox6.Controls.Add(Me.FullCtr24)
        Me.GroupBox6.Controls.Add(Me.FullCtr23)
        Me.GroupBox6.Controls.Add(Me.FullCtr22)
        Me.GroupBox6.Controls.Add(Me.Label50)
        Me.GroupBox6.Controls.Add(Me.Label51)
        Me.GroupBox6.Controls.Add(Me.Label52)
        Me.GroupBox6.Controls.Add(Me.Label53)
        Me.GroupBox6.Controls.Add(Me.LabelPR5)
        Me.GroupBox6.Controls.Add(Me.Label55)
        Me.GroupBox6.Controls.Add(Me.FullCtr21)
        Me.GroupBox6.Controls.Add(Me.CheckBox5)
        Me.GroupBox6.Controls.Add(Me.Label56)
        Me.GroupBox6.Location = New System.Drawing.Point(10, 388)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(165, 187)
        Me.GroupBox6.TabIndex = 8
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Tag = "5"
        Me.GroupBox6.Text = "Promozione 5"
        '
        'Label80
        '
        Me.Label80.AccessibleName = ""
        Me.Label80.AutoEllipsis = True
        Me.Label80.BackColor = System.Drawing.Color.White
        Me.Label80.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.Location = New System.Drawing.Point(91, 92)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(45, 16)
        Me.Label80.TabIndex = 39
        Me.Label80.Tag = ""
        Me.Label80.Text = "none"
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label47
        '
        Me.Label47.AutoEllipsis = True
        Me.Label47.BackColor = System.Drawing.Color.White
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(91, 158)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(45, 16)
        Me.Label47.TabIndex = 37
        Me.Label47.Tag = ""
        Me.Label47.Text = "none"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label48
        '
        Me.Label48.AutoEllipsis = True
        Me.Label48.BackColor = System.Drawing.Color.White
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(91, 136)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(45, 16)
        Me.Label48.TabIndex = 36
        Me.Label48.Tag = ""
        Me.Label48.Text = "none"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label49
        '
        Me.Label49.AutoEllipsis = True
        Me.Label49.BackColor = System.Drawing.Color.White
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(91, 114)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(45, 16)
        Me.Label49.TabIndex = 34
        Me.Label49.Tag = ""
        Me.Label49.Text = "none"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FullCtr25
        '
        Me.FullCtr25.AccessibleName = "F"
        Me.FullCtr25.Location = New System.Drawing.Point(90, 157)
        Me.FullCtr25.Maximum = New Decimal(New Integer() {141, 0, 0, 0})
        Me.FullCtr25.Name = "FullCtr25"
        Me.FullCtr25.ShowTextValue = Nothing
        Me.FullCtr25.Size = New System.Drawing.Size(62, 20)
        Me.FullCtr25.TabIndex = 33
        Me.FullCtr25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FullCtr24
        '
        Me.FullCtr24.AccessibleName = "F"
        Me.FullCtr24.Location = New System.Drawing.Point(90, 135)
        Me.FullCtr24.Maximum = New Decimal(New Integer() {141, 0, 0, 0})
        Me.FullCtr24.Name = "FullCtr24"
        Me.FullCtr24.ShowTextValue = Nothing
        Me.FullCtr24.Size = New System.Drawing.Size(62, 20)
        Me.FullCtr24.TabIndex = 32
        Me.FullCtr24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FullCtr23
        '
        Me.FullCtr23.AccessibleName = "F"
        Me.FullCtr23.Location = New System.Drawing.Point(90, 113)
        Me.FullCtr23.Maximum = New Decimal(New Integer() {141, 0, 0, 0})
        Me.FullCtr23.Name = "FullCtr23"
        Me.FullCtr23.ShowTextValue = Nothing
        Me.FullCtr23.Size = New System.Drawing.Size(62, 20)
        Me.FullCtr23.TabIndex = 31
        Me.FullCtr23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FullCtr22
        '
        Me.FullCtr22.AccessibleName = "C"
        Me.FullCtr22.Location = New System.Drawing.Point(90, 91)
        Me.FullCtr22.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.FullCtr22.Name = "FullCtr22"
        Me.FullCtr22.ShowTextValue = Nothing
        Me.FullCtr22.Size = New System.Drawing.Size(62, 20)
        Me.FullCtr22.TabIndex = 30
        Me.FullCtr22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label50
        '
        Me.Label50.AutoEllipsis = True
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(10, 155)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(77, 20)
        Me.Label50.TabIndex = 29
        Me.Label50.Tag = "24"
        Me.Label50.Text = "Freddo 3"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label51
        '
        Me.Label51.AutoEllipsis = True
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(10, 133)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(77, 20)
        Me.Label51.TabIndex = 27
        Me.Label51.Tag = "23"
        Me.Label51.Text = "Freddo 2"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label52
        '
        Me.Label52.AutoEllipsis = True
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(10, 111)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(77, 20)
        Me.Label52.TabIndex = 25
        Me.Label52.Tag = "22"
        Me.Label52.Text = "Freddo 1"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label53
        '
        Me.Label53.AutoEllipsis = True
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(10, 89)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(77, 20)
        Me.Label53.TabIndex = 24
        Me.Label53.Tag = "21"
        Me.Label53.Text = "Caldo"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelPR5
        '
        Me.LabelPR5.AutoEllipsis = True
        Me.LabelPR5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelPR5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPR5.Location = New System.Drawing.Point(90, 69)
        Me.LabelPR5.Name = "LabelPR5"
        Me.LabelPR5.Size = New System.Drawing.Size(62, 20)
        Me.LabelPR5.TabIndex = 23
        Me.LabelPR5.Tag = ""
        Me.LabelPR5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label55
        '
        Me.Label55.AutoEllipsis = True
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(10, 67)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(77, 20)
        Me.Label55.TabIndex = 22
        Me.Label55.Tag = "20"
        Me.Label55.Text = "Prezzo"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FullCtr21
        '
        Me.FullCtr21.Location = New System.Drawing.Point(90, 47)
        Me.FullCtr21.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.FullCtr21.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.FullCtr21.Name = "FullCtr21"
        Me.FullCtr21.ShowTextValue = Nothing
        Me.FullCtr21.Size = New System.Drawing.Size(62, 20)
        Me.FullCtr21.TabIndex = 21
        Me.FullCtr21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.FullCtr21.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'CheckBox5
        '
        Me.CheckBox5.AutoEllipsis = True
        Me.CheckBox5.Location = New System.Drawing.Point(13, 23)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(141, 20)
        Me.CheckBox5.TabIndex = 20
        Me.CheckBox5.Tag = "17"
        Me.CheckBox5.Text = "Abilitazione menù 5"
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'Label56
        '
        Me.Label56.AutoEllipsis = True
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.Location = New System.Drawing.Point(10, 45)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(77, 20)
        Me.Label56.TabIndex = 3
        Me.Label56.Tag = "19"
        Me.Label56.Text = "Ass. prezzo"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Label34)
        Me.GroupBox7.Controls.Add(Me.FullCtr31)
        Me.GroupBox7.Controls.Add(Me.Label57)
        Me.GroupBox7.Controls.Add(Me.LabelSP1)
        Me.GroupBox7.Controls.Add(Me.Label60)
        Me.GroupBox7.Location = New System.Drawing.Point(384, 6)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(165, 187)
        Me.GroupBox7.TabIndex = 10
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Tag = "7"
        Me.GroupBox7.Text = "Spirale 1"
        '
        'Label34
        '
        Me.Label34.AutoEllipsis = True
        Me.Label34.BackColor = System.Drawing.Color.White
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(91, 46)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(45, 16)
        Me.Label34.TabIndex = 34
        Me.Label34.Tag = ""
        Me.Label34.Text = "none"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FullCtr31
        '
        Me.FullCtr31.AccessibleDescription = ""
        Me.FullCtr31.AccessibleName = "F"
        Me.FullCtr31.Location = New System.Drawing.Point(90, 45)
        Me.FullCtr31.Maximum = New Decimal(New Integer() {141, 0, 0, 0})
        Me.FullCtr31.Name = "FullCtr31"
        Me.FullCtr31.ShowTextValue = Nothing
        Me.FullCtr31.Size = New System.Drawing.Size(62, 20)
        Me.FullCtr31.TabIndex = 31
        Me.FullCtr31.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label57
        '
        Me.Label57.AutoEllipsis = True
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.Location = New System.Drawing.Point(10, 43)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(77, 20)
        Me.Label57.TabIndex = 25
        Me.Label57.Tag = "25"
        Me.Label57.Text = "Ass. spirale"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelSP1
        '
        Me.LabelSP1.AutoEllipsis = True
        Me.LabelSP1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelSP1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSP1.Location = New System.Drawing.Point(90, 67)
        Me.LabelSP1.Name = "LabelSP1"
        Me.LabelSP1.Size = New System.Drawing.Size(62, 20)
        Me.LabelSP1.TabIndex = 23
        Me.LabelSP1.Tag = ""
        Me.LabelSP1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label60
        '
        Me.Label60.AutoEllipsis = True
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.Location = New System.Drawing.Point(10, 65)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(77, 20)
        Me.Label60.TabIndex = 22
        Me.Label60.Tag = "20"
        Me.Label60.Text = "Prezzo"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Label14)
        Me.GroupBox8.Controls.Add(Me.FullCtr32)
        Me.GroupBox8.Controls.Add(Me.Label24)
        Me.GroupBox8.Controls.Add(Me.LabelSP2)
        Me.GroupBox8.Controls.Add(Me.Label54)
        Me.GroupBox8.Location = New System.Drawing.Point(557, 6)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(165, 187)
        Me.GroupBox8.TabIndex = 11
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Tag = "8"
        Me.GroupBox8.Text = "Spirale 2"
        '
        'Label14
        '
        Me.Label14.AutoEllipsis = True
        Me.Label14.BackColor = System.Drawing.Color.White
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(91, 46)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(45, 16)
        Me.Label14.TabIndex = 34
        Me.Label14.Tag = ""
        Me.Label14.Text = "none"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FullCtr32
        '
        Me.FullCtr32.AccessibleDescription = ""
        Me.FullCtr32.AccessibleName = "F"
        Me.FullCtr32.Location = New System.Drawing.Point(90, 45)
        Me.FullCtr32.Maximum = New Decimal(New Integer() {141, 0, 0, 0})
        Me.FullCtr32.Name = "FullCtr32"
        Me.FullCtr32.ShowTextValue = Nothing
        Me.FullCtr32.Size = New System.Drawing.Size(62, 20)
        Me.FullCtr32.TabIndex = 31
        Me.FullCtr32.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label24
        '
        Me.Label24.AutoEllipsis = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(10, 43)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(77, 20)
        Me.Label24.TabIndex = 25
        Me.Label24.Tag = "25"
        Me.Label24.Text = "Ass. spirale"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelSP2
        '
        Me.LabelSP2.AutoEllipsis = True
        Me.LabelSP2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelSP2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSP2.Location = New System.Drawing.Point(90, 67)
        Me.LabelSP2.Name = "LabelSP2"
        Me.LabelSP2.Size = New System.Drawing.Size(62, 20)
        Me.LabelSP2.TabIndex = 23
        Me.LabelSP2.Tag = ""
        Me.LabelSP2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label54
        '
        Me.Label54.AutoEllipsis = True
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(10, 65)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(77, 20)
        Me.Label54.TabIndex = 22
        Me.Label54.Tag = "20"
        Me.Label54.Text = "Prezzo"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.Label58)
        Me.GroupBox9.Controls.Add(Me.FullCtr34)
        Me.GroupBox9.Controls.Add(Me.Label61)
        Me.GroupBox9.Controls.Add(Me.LabelSP4)
        Me.GroupBox9.Controls.Add(Me.Label63)
        Me.GroupBox9.Location = New System.Drawing.Point(557, 197)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(165, 187)
        Me.GroupBox9.TabIndex = 13
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Tag = "10"
        Me.GroupBox9.Text = "Spirale 4"
        '
        'Label58
        '
        Me.Label58.AutoEllipsis = True
        Me.Label58.BackColor = System.Drawing.Color.White
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(91, 46)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(45, 16)
        Me.Label58.TabIndex = 34
        Me.Label58.Tag = ""
        Me.Label58.Text = "none"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FullCtr34
        '
        Me.FullCtr34.AccessibleDescription = ""
        Me.FullCtr34.AccessibleName = "F"
        Me.FullCtr34.Location = New System.Drawing.Point(90, 45)
        Me.FullCtr34.Maximum = New Decimal(New Integer() {141, 0, 0, 0})
        Me.FullCtr34.Name = "FullCtr34"
        Me.FullCtr34.ShowTextValue = Nothing
        Me.FullCtr34.Size = New System.Drawing.Size(62, 20)
        Me.FullCtr34.TabIndex = 31
        Me.FullCtr34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label61
        '
        Me.Label61.AutoEllipsis = True
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.Location = New System.Drawing.Point(10, 43)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(77, 20)
        Me.Label61.TabIndex = 25
        Me.Label61.Tag = "25"
        Me.Label61.Text = "Ass. spirale"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelSP4
        '
        Me.LabelSP4.AutoEllipsis = True
        Me.LabelSP4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelSP4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSP4.Location = New System.Drawing.Point(90, 67)
        Me.LabelSP4.Name = "LabelSP4"
        Me.LabelSP4.Size = New System.Drawing.Size(62, 20)
        Me.LabelSP4.TabIndex = 23
        Me.LabelSP4.Tag = ""
        Me.LabelSP4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label63
        '
        Me.Label63.AutoEllipsis = True
        Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.Location = New System.Drawing.Point(10, 65)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(77, 20)
        Me.Label63.TabIndex = 22
        Me.Label63.Tag = "20"
        Me.Label63.Text = "Prezzo"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.Label64)
        Me.GroupBox10.Controls.Add(Me.FullCtr33)
        Me.GroupBox10.Controls.Add(Me.Label65)
        Me.GroupBox10.Controls.Add(Me.LabelSP3)
        Me.GroupBox10.Controls.Add(Me.Label67)
        Me.GroupBox10.Location = New System.Drawing.Point(384, 197)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(165, 187)
        Me.GroupBox10.TabIndex = 12
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Tag = "9"
        Me.GroupBox10.Text = "Spirale 3"
        '
        'Label64
        '
        Me.Label64.AutoEllipsis = True
        Me.Label64.BackColor = System.Drawing.Color.White
        Me.Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.Location = New System.Drawing.Point(91, 46)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(45, 16)
        Me.Label64.TabIndex = 34
        Me.Label64.Tag = ""
        Me.Label64.Text = "none"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FullCtr33
        '
        Me.FullCtr33.AccessibleDescription = ""
        Me.FullCtr33.AccessibleName = "F"
        Me.FullCtr33.Location = New System.Drawing.Point(90, 45)
        Me.FullCtr33.Maximum = New Decimal(New Integer() {141, 0, 0, 0})
        Me.FullCtr33.Name = "FullCtr33"
        Me.FullCtr33.ShowTextValue = Nothing
        Me.FullCtr33.Size = New System.Drawing.Size(62, 20)
        Me.FullCtr33.TabIndex = 31
        Me.FullCtr33.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label65
        '
        Me.Label65.AutoEllipsis = True
        Me.Label65.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.Location = New System.Drawing.Point(10, 43)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(77, 20)
        Me.Label65.TabIndex = 25
        Me.Label65.Tag = "25"
        Me.Label65.Text = "Ass. spirale"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelSP3
        '
        Me.LabelSP3.AutoEllipsis = True
        Me.LabelSP3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelSP3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSP3.Location = New System.Drawing.Point(90, 67)
        Me.LabelSP3.Name = "LabelSP3"
        Me.LabelSP3.Size = New System.Drawing.Size(62, 20)
        Me.LabelSP3.TabIndex = 23
        Me.LabelSP3.Tag = ""
        Me.LabelSP3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label67
        '
        Me.Label67.AutoEllipsis = True
        Me.Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.Location = New System.Drawing.Point(10, 65)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(77, 20)
        Me.Label67.TabIndex = 22
        Me.Label67.Tag = "20"
        Me.Label67.Text = "Prezzo"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.Label68)
        Me.GroupBox11.Controls.Add(Me.FullCtr36)
        Me.GroupBox11.Controls.Add(Me.Label69)
        Me.GroupBox11.Controls.Add(Me.LabelSP6)
        Me.GroupBox11.Controls.Add(Me.Label71)
        Me.GroupBox11.Location = New System.Drawing.Point(557, 388)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(165, 187)
        Me.GroupBox11.TabIndex = 15
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Tag = "12"
        Me.GroupBox11.Text = "Spirale 6"
        '
        'Label68
        '
        Me.Label68.AutoEllipsis = True
        Me.Label68.BackColor = System.Drawing.Color.White
        Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.Location = New System.Drawing.Point(91, 46)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(45, 16)
        Me.Label68.TabIndex = 34
        Me.Label68.Tag = ""
        Me.Label68.Text = "none"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FullCtr36
        '
        Me.FullCtr36.AccessibleDescription = ""
        Me.FullCtr36.AccessibleName = "F"
        Me.FullCtr36.Location = New System.Drawing.Point(90, 45)
        Me.FullCtr36.Maximum = New Decimal(New Integer() {141, 0, 0, 0})
        Me.FullCtr36.Name = "FullCtr36"
        Me.FullCtr36.ShowTextValue = Nothing
        Me.FullCtr36.Size = New System.Drawing.Size(62, 20)
        Me.FullCtr36.TabIndex = 31
        Me.FullCtr36.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label69
        '
        Me.Label69.AutoEllipsis = True
        Me.Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.Location = New System.Drawing.Point(10, 43)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(77, 20)
        Me.Label69.TabIndex = 25
        Me.Label69.Tag = "25"
        Me.Label69.Text = "Ass. spirale"
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelSP6
        '
        Me.LabelSP6.AutoEllipsis = True
        Me.LabelSP6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelSP6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSP6.Location = New System.Drawing.Point(90, 67)
        Me.LabelSP6.Name = "LabelSP6"
        Me.LabelSP6.Size = New System.Drawing.Size(62, 20)
        Me.LabelSP6.TabIndex = 23
        Me.LabelSP6.Tag = ""
        Me.LabelSP6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label71
        '
        Me.Label71.AutoEllipsis = True
        Me.Label71.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.Location = New System.Drawing.Point(10, 65)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(77, 20)
        Me.Label71.TabIndex = 22
        Me.Label71.Tag = "20"
        Me.Label71.Text = "Prezzo"
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.Label72)
        Me.GroupBox12.Controls.Add(Me.FullCtr35)
        Me.GroupBox12.Controls.Add(Me.Label73)
        Me.GroupBox12.Controls.Add(Me.LabelSP5)
        Me.GroupBox12.Controls.Add(Me.Label75)
        Me.GroupBox12.Location = New System.Drawing.Point(384, 388)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(165, 187)
        Me.GroupBox12.TabIndex = 14
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Tag = "11"
        Me.GroupBox12.Text = "Spirale 5"
        '
        'Label72
        '
        Me.Label72.AutoEllipsis = True
        Me.Label72.BackColor = System.Drawing.Color.White
        Me.Label72.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.Location = New System.Drawing.Point(91, 46)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(45, 16)
        Me.Label72.TabIndex = 34
        Me.Label72.Tag = ""
        Me.Label72.Text = "none"
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FullCtr35
        '
        Me.FullCtr35.AccessibleDescription = ""
        Me.FullCtr35.AccessibleName = "F"
        Me.FullCtr35.Location = New System.Drawing.Point(90, 45)
        Me.FullCtr35.Maximum = New Decimal(New Integer() {141, 0, 0, 0})
        Me.FullCtr35.Name = "FullCtr35"
        Me.FullCtr35.ShowTextValue = Nothing
        Me.FullCtr35.Size = New System.Drawing.Size(62, 20)
        Me.FullCtr35.TabIndex = 31
        Me.FullCtr35.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label73
        '
        Me.Label73.AutoEllipsis = True
        Me.Label73.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.Location = New System.Drawing.Point(10, 43)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(77, 20)
        Me.Label73.TabIndex = 25
        Me.Label73.Tag = "25"
        Me.Label73.Text = "Ass. spirale"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelSP5
        '
        Me.LabelSP5.AutoEllipsis = True
        Me.LabelSP5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelSP5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSP5.Location = New System.Drawing.Point(90, 67)
        Me.LabelSP5.Name = "LabelSP5"
        Me.LabelSP5.Size = New System.Drawing.Size(62, 20)
        Me.LabelSP5.TabIndex = 23
        Me.LabelSP5.Tag = ""
        Me.LabelSP5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label75
        '
        Me.Label75.AutoEllipsis = True
        Me.Label75.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.Location = New System.Drawing.Point(10, 65)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(77, 20)
        Me.Label75.TabIndex = 22
        Me.Label75.Tag = "20"
        Me.Label75.Text = "Prezzo"
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(6, 5)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(740, 609)
        Me.TabControl1.TabIndex = 16
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Controls.Add(Me.GroupBox11)
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Controls.Add(Me.GroupBox12)
        Me.TabPage1.Controls.Add(Me.GroupBox4)
        Me.TabPage1.Controls.Add(Me.GroupBox9)
        Me.TabPage1.Controls.Add(Me.GroupBox3)
        Me.TabPage1.Controls.Add(Me.GroupBox10)
        Me.TabPage1.Controls.Add(Me.GroupBox6)
        Me.TabPage1.Controls.Add(Me.GroupBox8)
        Me.TabPage1.Controls.Add(Me.GroupBox5)
        Me.TabPage1.Controls.Add(Me.GroupBox7)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(732, 583)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Tag = "26"
        Me.TabPage1.Text = "Configurazione"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.CheckBox7)
        Me.TabPage2.Controls.Add(Me.CheckBox54)
        Me.TabPage2.Controls.Add(Me.CheckBox8)
        Me.TabPage2.Controls.Add(Me.CheckBox53)
        Me.TabPage2.Controls.Add(Me.CheckBox9)
        Me.TabPage2.Controls.Add(Me.CheckBox52)
        Me.TabPage2.Controls.Add(Me.CheckBox10)
        Me.TabPage2.Controls.Add(Me.CheckBox51)
        Me.TabPage2.Controls.Add(Me.CheckBox11)
        Me.TabPage2.Controls.Add(Me.CheckBox50)
        Me.TabPage2.Controls.Add(Me.CheckBox12)
        Me.TabPage2.Controls.Add(Me.CheckBox49)
        Me.TabPage2.Controls.Add(Me.CheckBox13)
        Me.TabPage2.Controls.Add(Me.CheckBox48)
        Me.TabPage2.Controls.Add(Me.CheckBox14)
        Me.TabPage2.Controls.Add(Me.CheckBox47)
        Me.TabPage2.Controls.Add(Me.CheckBox15)
        Me.TabPage2.Controls.Add(Me.CheckBox46)
        Me.TabPage2.Controls.Add(Me.CheckBox16)
        Me.TabPage2.Controls.Add(Me.CheckBox45)
        Me.TabPage2.Controls.Add(Me.CheckBox17)
        Me.TabPage2.Controls.Add(Me.CheckBox44)
        Me.TabPage2.Controls.Add(Me.CheckBox18)
        Me.TabPage2.Controls.Add(Me.CheckBox43)
        Me.TabPage2.Controls.Add(Me.CheckBox19)
        Me.TabPage2.Controls.Add(Me.CheckBox42)
        Me.TabPage2.Controls.Add(Me.CheckBox20)
        Me.TabPage2.Controls.Add(Me.CheckBox41)
        Me.TabPage2.Controls.Add(Me.CheckBox21)
        Me.TabPage2.Controls.Add(Me.CheckBox40)
        Me.TabPage2.Controls.Add(Me.CheckBox22)
        Me.TabPage2.Controls.Add(Me.CheckBox39)
        Me.TabPage2.Controls.Add(Me.CheckBox23)
        Me.TabPage2.Controls.Add(Me.CheckBox38)
        Me.TabPage2.Controls.Add(Me.CheckBox24)
        Me.TabPage2.Controls.Add(Me.CheckBox37)
        Me.TabPage2.Controls.Add(Me.CheckBox25)
        Me.TabPage2.Controls.Add(Me.CheckBox36)
        Me.TabPage2.Controls.Add(Me.CheckBox26)
        Me.TabPage2.Controls.Add(Me.CheckBox35)
        Me.TabPage2.Controls.Add(Me.CheckBox27)
        Me.TabPage2.Controls.Add(Me.CheckBox34)
        Me.TabPage2.Controls.Add(Me.CheckBox28)
        Me.TabPage2.Controls.Add(Me.CheckBox33)
        Me.TabPage2.Controls.Add(Me.CheckBox29)
        Me.TabPage2.Controls.Add(Me.CheckBox32)
        Me.TabPage2.Controls.Add(Me.CheckBox30)
        Me.TabPage2.Controls.Add(Me.CheckBox31)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(732, 583)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Tag = "27"
        Me.TabPage2.Text = "Funzioni di manutenzione"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'CheckBox7
        '
        Me.CheckBox7.AccessibleName = "0"
        Me.CheckBox7.AutoEllipsis = True
        Me.CheckBox7.Location = New System.Drawing.Point(28, 54)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(218, 17)
        Me.CheckBox7.TabIndex = 68
        Me.CheckBox7.Tag = "28"
        Me.CheckBox7.Text = "1"
        Me.CheckBox7.UseVisualStyleBackColor = True
        '
        'CheckBox54
        '
        Me.CheckBox54.AccessibleName = "47"
        Me.CheckBox54.AutoEllipsis = True
        Me.CheckBox54.Location = New System.Drawing.Point(494, 459)
        Me.CheckBox54.Name = "CheckBox54"
        Me.CheckBox54.Size = New System.Drawing.Size(218, 17)
        Me.CheckBox54.TabIndex = 115
        Me.CheckBox54.Tag = ""
        Me.CheckBox54.Text = "48"
        Me.CheckBox54.UseVisualStyleBackColor = True
        '
        'CheckBox8
        '
        Me.CheckBox8.AccessibleName = "1"
        Me.CheckBox8.AutoEllipsis = True
        Me.CheckBox8.Location = New System.Drawing.Point(28, 81)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(218, 17)
        Me.CheckBox8.TabIndex = 69
        Me.CheckBox8.Tag = "29"
        Me.CheckBox8.Text = "2"
        Me.CheckBox8.UseVisualStyleBackColor = True
        '
        'CheckBox53
        '
        Me.CheckBox53.AccessibleName = "46"
        Me.CheckBox53.AutoEllipsis = True
        Me.CheckBox53.Location = New System.Drawing.Point(494, 432)
        Me.CheckBox53.Name = "CheckBox53"
        Me.CheckBox53.Size = New System.Drawing.Size(218, 17)
        Me.CheckBox53.TabIndex = 114
        Me.CheckBox53.Tag = ""
        Me.CheckBox53.Text = "47"
        Me.CheckBox53.UseVisualStyleBackColor = True
        '
        'CheckBox9
        '
        Me.CheckBox9.AccessibleName = "2"
        Me.CheckBox9.AutoEllipsis = True
        Me.CheckBox9.Location = New System.Drawing.Point(28, 108)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Size = New System.Drawing.Size(218, 17)
        Me.CheckBox9.TabIndex = 70
        Me.CheckBox9.Tag = "30"
        Me.CheckBox9.Text = "3"
        Me.CheckBox9.UseVisualStyleBackColor = True
        '
        'CheckBox52
        '
        Me.CheckBox52.AccessibleName = "45"
        Me.CheckBox52.AutoEllipsis = True
        Me.CheckBox52.Location = New System.Drawing.Point(494, 405)
        Me.CheckBox52.Name = "CheckBox52"
        Me.CheckBox52.Size = New System.Drawing.Size(218, 17)
        Me.CheckBox52.TabIndex = 113
        Me.CheckBox52.Tag = ""
        Me.CheckBox52.Text = "46"
        Me.CheckBox52.UseVisualStyleBackColor = True
        '
        'CheckBox10
        '
        Me.CheckBox10.AccessibleName = "3"
        Me.CheckBox10.AutoEllipsis = True
        Me.CheckBox10.Location = New System.Drawing.Point(28, 135)
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Size = New System.Drawing.Size(218, 17)
        Me.CheckBox10.TabIndex = 71
        Me.CheckBox10.Tag = "31"
        Me.CheckBox10.Text = "4"
        Me.CheckBox10.UseVisualStyleBackColor = True
        '
        'CheckBox51
        '
        Me.CheckBox51.AccessibleName = "44"
        Me.CheckBox51.AutoEllipsis = True
        Me.CheckBox51.Location = New System.Drawing.Point(494, 378)
        Me.CheckBox51.Name = "CheckBox51"
        Me.CheckBox51.Size = New System.Drawing.Size(218, 17)
        Me.CheckBox51.TabIndex = 112
        Me.CheckBox51.Tag = ""
        Me.CheckBox51.Text = "45"
        Me.CheckBox51.UseVisualStyleBackColor = True
        '
        'CheckBox11
        '
        Me.CheckBox11.AccessibleName = "4"
        Me.CheckBox11.AutoEllipsis = True
        Me.CheckBox11.Location = New System.Drawing.Point(28, 162)
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.Size = New System.Drawing.Size(218, 17)
        Me.CheckBox11.TabIndex = 72
        Me.CheckBox11.Tag = "32"
        Me.CheckBox11.Text = "5"
        Me.CheckBox11.UseVisualStyleBackColor = True
        '
        'CheckBox50
        '
        Me.CheckBox50.AccessibleName = "43"
        Me.CheckBox50.AutoEllipsis = True
        Me.CheckBox50.Location = New System.Drawing.Point(494, 351)
        Me.CheckBox50.Name = "CheckBox50"
        Me.CheckBox50.Size = New System.Drawing.Size(218, 17)
        Me.CheckBox50.TabIndex = 111
        Me.CheckBox50.Tag = ""
        Me.CheckBox50.Text = "44"
        Me.CheckBox50.UseVisualStyleBackColor = True
        '
        'CheckBox12
        '
        Me.CheckBox12.AccessibleName = "5"
        Me.CheckBox12.AutoEllipsis = True
        Me.CheckBox12.Location = New System.Drawing.Point(28, 189)
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.Size = New System.Drawing.Size(218, 17)
        Me.CheckBox12.TabIndex = 73
        Me.CheckBox12.Tag = "33"
        Me.CheckBox12.Text = "6"
        Me.CheckBox12.UseVisualStyleBackColor = True
        '
        'CheckBox49
        '
        Me.CheckBox49.AccessibleName = "42"
        Me.CheckBox49.AutoEllipsis = True
        Me.CheckBox49.Location = New System.Drawing.Point(494, 324)
        Me.CheckBox49.Name = "CheckBox49"
        Me.CheckBox49.Size = New System.Drawing.Size(218, 17)
        Me.CheckBox49.TabIndex = 110
        Me.CheckBox49.Tag = ""
        Me.CheckBox49.Text = "43"
        Me.CheckBox49.UseVisualStyleBackColor = True
        '
        'CheckBox13
        '
        Me.CheckBox13.AccessibleName = "6"
        Me.CheckBox13.AutoEllipsis = True
        Me.CheckBox13.Location = New System.Drawing.Point(28, 216)
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.Size = New System.Drawing.Size(218, 17)
        Me.CheckBox13.TabIndex = 74
        Me.CheckBox13.Tag = "34"
        Me.CheckBox13.Text = "7"
        Me.CheckBox13.UseVisualStyleBackColor = True
        '
        'CheckBox48
        '
        Me.CheckBox48.AccessibleName = "41"
        Me.CheckBox48.AutoEllipsis = True
        Me.CheckBox48.Location = New System.Drawing.Point(494, 297)
        Me.CheckBox48.Name = "CheckBox48"
        Me.CheckBox48.Size = New System.Drawing.Size(218, 17)
        Me.CheckBox48.TabIndex = 109
        Me.CheckBox48.Tag = ""
        Me.CheckBox48.Text = "42"
        Me.CheckBox48.UseVisualStyleBackColor = True
        '
        'CheckBox14
        '
        Me.CheckBox14.AccessibleName = "7"
        Me.CheckBox14.AutoEllipsis = True
        Me.CheckBox14.Location = New System.Drawing.Point(28, 243)
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.Size = New System.Drawing.Size(218, 17)
        Me.CheckBox14.TabIndex = 75
        Me.CheckBox14.Tag = "35"
        Me.CheckBox14.Text = "8"
        Me.CheckBox14.UseVisualStyleBackColor = True
        '
        'CheckBox47
        '
        Me.CheckBox47.AccessibleName = "40"
        Me.CheckBox47.AutoEllipsis = True
        Me.CheckBox47.Location = New System.Drawing.Point(494, 270)
        Me.CheckBox47.Name = "CheckBox47"
        Me.CheckBox47.Size = New System.Drawing.Size(218, 17)
        Me.CheckBox47.TabIndex = 108
        Me.CheckBox47.Tag = ""
        Me.CheckBox47.Text = "41"
        Me.CheckBox47.UseVisualStyleBackColor = True
        '
        'CheckBox15
        '
        Me.CheckBox15.AccessibleName = "8"
        Me.CheckBox15.AutoEllipsis = True
        Me.CheckBox15.Location = New System.Drawing.Point(28, 270)
        Me.CheckBox15.Name = "CheckBox15"
        Me.CheckBox15.Size = New System.Drawing.Size(218, 17)
        Me.CheckBox15.TabIndex = 76
        Me.CheckBox15.Tag = "36"
        Me.CheckBox15.Text = "9"
        Me.CheckBox15.UseVisualStyleBackColor = True
        '
        'CheckBox46
        '
        Me.CheckBox46.AccessibleName = "39"
        Me.CheckBox46.AutoEllipsis = True
        Me.CheckBox46.Location = New System.Drawing.Point(494, 243)
        Me.CheckBox46.Name = "CheckBox46"
        Me.CheckBox46.Size = New System.Drawing.Size(218, 17)
        Me.CheckBox46.TabIndex = 107
        Me.CheckBox46.Tag = ""
        Me.CheckBox46.Text = "40"
        Me.CheckBox46.UseVisualStyleBackColor = True
        '
        'CheckBox16
        '
        Me.CheckBox16.AccessibleName = "9"
        Me.CheckBox16.AutoEllipsis = True
        Me.CheckBox16.Location = New System.Drawing.Point(28, 297)
        Me.CheckBox16.Name = "CheckBox16"
        Me.CheckBox16.Size = New System.Drawing.Size(218, 17)
        Me.CheckBox16.TabIndex = 77
        Me.CheckBox16.Tag = "37"
        Me.CheckBox16.Text = "10"
        Me.CheckBox16.UseVisualStyleBackColor = True
        '
        'CheckBox45
        '
        Me.CheckBox45.AccessibleName = "38"
        Me.CheckBox45.AutoEllipsis = True
        Me.CheckBox45.Location = New System.Drawing.Point(494, 216)
        Me.CheckBox45.Name = "CheckBox45"
        Me.CheckBox45.Size = New System.Drawing.Size(218, 17)
        Me.CheckBox45.TabIndex = 106
        Me.CheckBox45.Tag = ""
        Me.CheckBox45.Text = "39"
        Me.CheckBox45.UseVisualStyleBackColor = True
        '
        'CheckBox17
        '
        Me.CheckBox17.AccessibleName = "10"
        Me.CheckBox17.AutoEllipsis = True
        Me.CheckBox17.Location = New System.Drawing.Point(28, 324)
        Me.CheckBox17.Name = "CheckBox17"
        Me.CheckBox17.Size = New System.Drawing.Size(218, 17)
        Me.CheckBox17.TabIndex = 78
        Me.CheckBox17.Tag = "38"
        Me.CheckBox17.Text = "11"
        Me.CheckBox17.UseVisualStyleBackColor = True
        '
        'CheckBox44
        '
        Me.CheckBox44.AccessibleName = "37"
        Me.CheckBox44.AutoEllipsis = True
        Me.CheckBox44.Location = New System.Drawing.Point(494, 189)
        Me.CheckBox44.Name = "CheckBox44"
        Me.CheckBox44.Size = New System.Drawing.Size(218, 17)
        Me.CheckBox44.TabIndex = 105
        Me.CheckBox44.Tag = ""
        Me.CheckBox44.Text = "38"
        Me.CheckBox44.UseVisualStyleBackColor = True
        '
        'CheckBox18
        '
        Me.CheckBox18.AccessibleName = "11"
        Me.CheckBox18.AutoEllipsis = True
        Me.CheckBox18.Location = New System.Drawing.Point(28, 351)
        Me.CheckBox18.Name = "CheckBox18"
        Me.CheckBox18.Size = New System.Drawing.Size(218, 17)
        Me.CheckBox18.TabIndex = 79
        Me.CheckBox18.Tag = "39"
        Me.CheckBox18.Text = "12"
        Me.CheckBox18.UseVisualStyleBackColor = True
        '
        'CheckBox43
        '
        Me.CheckBox43.AccessibleName = "36"
        Me.CheckBox43.AutoEllipsis = True
        Me.CheckBox43.Location = New System.Drawing.Point(494, 162)
        Me.CheckBox43.Name = "CheckBox43"
        Me.CheckBox43.Size = New System.Drawing.Size(218, 17)
        Me.CheckBox43.TabIndex = 104
        Me.CheckBox43.Tag = ""
        Me.CheckBox43.Text = "37"
        Me.CheckBox43.UseVisualStyleBackColor = True
        '
        'CheckBox19
        '
        Me.CheckBox19.AccessibleName = "12"
        Me.CheckBox19.AutoEllipsis = True
        Me.CheckBox19.Location = New System.Drawing.Point(28, 378)
        Me.CheckBox19.Name = "CheckBox19"
        Me.CheckBox19.Size = New System.Drawing.Size(218, 17)
        Me.CheckBox19.TabIndex = 80
        Me.CheckBox19.Tag = "40"
        Me.CheckBox19.Text = "13"
        Me.CheckBox19.UseVisualStyleBackColor = True
        '
        'CheckBox42
        '
        Me.CheckBox42.AccessibleName = "35"
        Me.CheckBox42.AutoEllipsis = True
        Me.CheckBox42.Location = New System.Drawing.Point(494, 135)
        Me.CheckBox42.Name = "CheckBox42"
        Me.CheckBox42.Size = New System.Drawing.Size(218, 17)
        Me.CheckBox42.TabIndex = 103
        Me.CheckBox42.Tag = ""
        Me.CheckBox42.Text = "36"
        Me.CheckBox42.UseVisualStyleBackColor = True
        '
        'CheckBox20
        '
        Me.CheckBox20.AccessibleName = "13"
        Me.CheckBox20.AutoEllipsis = True
        Me.CheckBox20.Location = New System.Drawing.Point(28, 405)
        Me.CheckBox20.Name = "CheckBox20"
        Me.CheckBox20.Size = New System.Drawing.Size(218, 17)
        Me.CheckBox20.TabIndex = 81
        Me.CheckBox20.Tag = "41"
        Me.CheckBox20.Text = "14"
        Me.CheckBox20.UseVisualStyleBackColor = True
        '
        'CheckBox41
        '
        Me.CheckBox41.AccessibleName = "34"
        Me.CheckBox41.AutoEllipsis = True
        Me.CheckBox41.Location = New System.Drawing.Point(494, 108)
        Me.CheckBox41.Name = "CheckBox41"
        Me.CheckBox41.Size = New System.Drawing.Size(218, 17)
        Me.CheckBox41.TabIndex = 102
        Me.CheckBox41.Tag = ""
        Me.CheckBox41.Text = "35"
        Me.CheckBox41.UseVisualStyleBackColor = True
        '
        'CheckBox21
        '
        Me.CheckBox21.AccessibleName = "14"
        Me.CheckBox21.AutoEllipsis = True
        Me.CheckBox21.Location = New System.Drawing.Point(28, 432)
        Me.CheckBox21.Name = "CheckBox21"
        Me.CheckBox21.Size = New System.Drawing.Size(218, 17)
        Me.CheckBox21.TabIndex = 82
        Me.CheckBox21.Tag = "42"
        Me.CheckBox21.Text = "15"
        Me.CheckBox21.UseVisualStyleBackColor = True
        '
        'CheckBox40
        '
        Me.CheckBox40.AccessibleName = "33"
        Me.CheckBox40.AutoEllipsis = True
        Me.CheckBox40.Location = New System.Drawing.Point(494, 81)
        Me.CheckBox40.Name = "CheckBox40"
        Me.CheckBox40.Size = New System.Drawing.Size(218, 17)
        Me.CheckBox40.TabIndex = 101
        Me.CheckBox40.Tag = ""
        Me.CheckBox40.Text = "34"
        Me.CheckBox40.UseVisualStyleBackColor = True
        '
        'CheckBox22
        '
        Me.CheckBox22.AccessibleName = "15"
        Me.CheckBox22.AutoEllipsis = True
        Me.CheckBox22.Location = New System.Drawing.Point(28, 459)
        Me.CheckBox22.Name = "CheckBox22"
        Me.CheckBox22.Size = New System.Drawing.Size(218, 17)
        Me.CheckBox22.TabIndex = 83
        Me.CheckBox22.Tag = "43"
        Me.CheckBox22.Text = "16"
        Me.CheckBox22.UseVisualStyleBackColor = True
        '
        'CheckBox39
        '
        Me.CheckBox39.AccessibleName = "32"
        Me.CheckBox39.AutoEllipsis = True
        Me.CheckBox39.Location = New System.Drawing.Point(494, 54)
        Me.CheckBox39.Name = "CheckBox39"
        Me.CheckBox39.Size = New System.Drawing.Size(218, 17)
        Me.CheckBox39.TabIndex = 100
        Me.CheckBox39.Tag = ""
        Me.CheckBox39.Text = "33"
        Me.CheckBox39.UseVisualStyleBackColor = True
        '
        'CheckBox23
        '
        Me.CheckBox23.AccessibleName = "16"
        Me.CheckBox23.AutoEllipsis = True
        Me.CheckBox23.Location = New System.Drawing.Point(261, 54)
        Me.CheckBox23.Name = "CheckBox23"
        Me.CheckBox23.Size = New System.Drawing.Size(218, 17)
        Me.CheckBox23.TabIndex = 84
        Me.CheckBox23.Tag = "44"
        Me.CheckBox23.Text = "17"
        Me.CheckBox23.UseVisualStyleBackColor = True
        '
        'CheckBox38
        '
        Me.CheckBox38.AccessibleName = "31"
        Me.CheckBox38.AutoEllipsis = True
        Me.CheckBox38.Location = New System.Drawing.Point(261, 459)
        Me.CheckBox38.Name = "CheckBox38"
        Me.CheckBox38.Size = New System.Drawing.Size(218, 17)
        Me.CheckBox38.TabIndex = 99
        Me.CheckBox38.Tag = ""
        Me.CheckBox38.Text = "32"
        Me.CheckBox38.UseVisualStyleBackColor = True
        '
        'CheckBox24
        '
        Me.CheckBox24.AccessibleName = "17"
        Me.CheckBox24.AutoEllipsis = True
        Me.CheckBox24.Location = New System.Drawing.Point(261, 81)
        Me.CheckBox24.Name = "CheckBox24"
        Me.CheckBox24.Size = New System.Drawing.Size(218, 17)
        Me.CheckBox24.TabIndex = 85
        Me.CheckBox24.Tag = "45"
        Me.CheckBox24.Text = "18"
        Me.CheckBox24.UseVisualStyleBackColor = True
        '
        'CheckBox37
        '
        Me.CheckBox37.AccessibleName = "30"
        Me.CheckBox37.AutoEllipsis = True
        Me.CheckBox37.Location = New System.Drawing.Point(261, 432)
        Me.CheckBox37.Name = "CheckBox37"
        Me.CheckBox37.Size = New System.Drawing.Size(218, 17)
        Me.CheckBox37.TabIndex = 98
        Me.CheckBox37.Tag = ""
        Me.CheckBox37.Text = "31"
        Me.CheckBox37.UseVisualStyleBackColor = True
        '
        'CheckBox25
        '
        Me.CheckBox25.AccessibleName = "18"
        Me.CheckBox25.AutoEllipsis = True
        Me.CheckBox25.Location = New System.Drawing.Point(261, 108)
        Me.CheckBox25.Name = "CheckBox25"
        Me.CheckBox25.Size = New System.Drawing.Size(218, 17)
        Me.CheckBox25.TabIndex = 86
        Me.CheckBox25.Tag = "46"
        Me.CheckBox25.Text = "19"
        Me.CheckBox25.UseVisualStyleBackColor = True
        '
        'CheckBox36
        '
        Me.CheckBox36.AccessibleName = "29"
        Me.CheckBox36.AutoEllipsis = True
        Me.CheckBox36.Location = New System.Drawing.Point(261, 405)
        Me.CheckBox36.Name = "CheckBox36"
        Me.CheckBox36.Size = New System.Drawing.Size(218, 17)
        Me.CheckBox36.TabIndex = 97
        Me.CheckBox36.Tag = "57"
        Me.CheckBox36.Text = "30"
        Me.CheckBox36.UseVisualStyleBackColor = True
        '
        'CheckBox26
        '
        Me.CheckBox26.AccessibleName = "19"
        Me.CheckBox26.AutoEllipsis = True
        Me.CheckBox26.Location = New System.Drawing.Point(261, 135)
        Me.CheckBox26.Name = "CheckBox26"
        Me.CheckBox26.Size = New System.Drawing.Size(218, 17)
        Me.CheckBox26.TabIndex = 87
        Me.CheckBox26.Tag = "47"
        Me.CheckBox26.Text = "20"
        Me.CheckBox26.UseVisualStyleBackColor = True
        '
        'CheckBox35
        '
        Me.CheckBox35.AccessibleName = "28"
        Me.CheckBox35.AutoEllipsis = True
        Me.CheckBox35.Location = New System.Drawing.Point(261, 378)
        Me.CheckBox35.Name = "CheckBox35"
        Me.CheckBox35.Size = New System.Drawing.Size(218, 17)
        Me.CheckBox35.TabIndex = 96
        Me.CheckBox35.Tag = "56"
        Me.CheckBox35.Text = "29"
        Me.CheckBox35.UseVisualStyleBackColor = True
        '
        'CheckBox27
        '
        Me.CheckBox27.AccessibleName = "20"
        Me.CheckBox27.AutoEllipsis = True
        Me.CheckBox27.Location = New System.Drawing.Point(261, 162)
        Me.CheckBox27.Name = "CheckBox27"
        Me.CheckBox27.Size = New System.Drawing.Size(218, 17)
        Me.CheckBox27.TabIndex = 88
        Me.CheckBox27.Tag = "48"
        Me.CheckBox27.Text = "21"
        Me.CheckBox27.UseVisualStyleBackColor = True
        '
        'CheckBox34
        '
        Me.CheckBox34.AccessibleName = "27"
        Me.CheckBox34.AutoEllipsis = True
        Me.CheckBox34.Location = New System.Drawing.Point(261, 351)
        Me.CheckBox34.Name = "CheckBox34"
        Me.CheckBox34.Size = New System.Drawing.Size(218, 17)
        Me.CheckBox34.TabIndex = 95
        Me.CheckBox34.Tag = "55"
        Me.CheckBox34.Text = "28"
        Me.CheckBox34.UseVisualStyleBackColor = True
        '
        'CheckBox28
        '
        Me.CheckBox28.AccessibleName = "21"
        Me.CheckBox28.AutoEllipsis = True
        Me.CheckBox28.Location = New System.Drawing.Point(261, 189)
        Me.CheckBox28.Name = "CheckBox28"
        Me.CheckBox28.Size = New System.Drawing.Size(218, 17)
        Me.CheckBox28.TabIndex = 89
        Me.CheckBox28.Tag = "49"
        Me.CheckBox28.Text = "22"
        Me.CheckBox28.UseVisualStyleBackColor = True
        '
        'CheckBox33
        '
        Me.CheckBox33.AccessibleName = "26"
        Me.CheckBox33.AutoEllipsis = True
        Me.CheckBox33.Location = New System.Drawing.Point(261, 324)
        Me.CheckBox33.Name = "CheckBox33"
        Me.CheckBox33.Size = New System.Drawing.Size(218, 17)
        Me.CheckBox33.TabIndex = 94
        Me.CheckBox33.Tag = "54"
        Me.CheckBox33.Text = "27"
        Me.CheckBox33.UseVisualStyleBackColor = True
        '
        'CheckBox29
        '
        Me.CheckBox29.AccessibleName = "22"
        Me.CheckBox29.AutoEllipsis = True
        Me.CheckBox29.Location = New System.Drawing.Point(261, 216)
        Me.CheckBox29.Name = "CheckBox29"
        Me.CheckBox29.Size = New System.Drawing.Size(218, 17)
        Me.CheckBox29.TabIndex = 90
        Me.CheckBox29.Tag = "50"
        Me.CheckBox29.Text = "23"
        Me.CheckBox29.UseVisualStyleBackColor = True
        '
        'CheckBox32
        '
        Me.CheckBox32.AccessibleName = "25"
        Me.CheckBox32.AutoEllipsis = True
        Me.CheckBox32.Location = New System.Drawing.Point(261, 297)
        Me.CheckBox32.Name = "CheckBox32"
        Me.CheckBox32.Size = New System.Drawing.Size(218, 17)
        Me.CheckBox32.TabIndex = 93
        Me.CheckBox32.Tag = "53"
        Me.CheckBox32.Text = "26"
        Me.CheckBox32.UseVisualStyleBackColor = True
        '
        'CheckBox30
        '
        Me.CheckBox30.AccessibleName = "23"
        Me.CheckBox30.AutoEllipsis = True
        Me.CheckBox30.Location = New System.Drawing.Point(261, 243)
        Me.CheckBox30.Name = "CheckBox30"
        Me.CheckBox30.Size = New System.Drawing.Size(218, 17)
        Me.CheckBox30.TabIndex = 91
        Me.CheckBox30.Tag = "51"
        Me.CheckBox30.Text = "24"
        Me.CheckBox30.UseVisualStyleBackColor = True
        '
        'CheckBox31
        '
        Me.CheckBox31.AccessibleName = "24"
        Me.CheckBox31.AutoEllipsis = True
        Me.CheckBox31.Location = New System.Drawing.Point(261, 270)
        Me.CheckBox31.Name = "CheckBox31"
        Me.CheckBox31.Size = New System.Drawing.Size(218, 17)
        Me.CheckBox31.TabIndex = 92
        Me.CheckBox31.Tag = "52"
        Me.CheckBox31.Text = "25"
        Me.CheckBox31.UseVisualStyleBackColor = True
        '
        'FrmTouch
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.ClientSize = New System.Drawing.Size(749, 616)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "FrmTouch"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = ""
        Me.Text = "Touch"
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.FullCtr5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.FullCtr10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.FullCtr20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        CType(Me.FullCtr15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        CType(Me.FullCtr30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr26, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        CType(Me.FullCtr25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr21, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox7.ResumeLayout(False)
        CType(Me.FullCtr31, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox8.ResumeLayout(False)
        CType(Me.FullCtr32, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox9.ResumeLayout(False)
        CType(Me.FullCtr34, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox10.ResumeLayout(False)
        CType(Me.FullCtr33, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox11.ResumeLayout(False)
        CType(Me.FullCtr36, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox12.ResumeLayout(False)
        CType(Me.FullCtr35, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
