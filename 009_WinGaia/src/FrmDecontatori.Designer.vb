Partial Class FrmDecontatori
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmDecontatori))
        Me.Slabel0 = New System.Windows.Forms.Label
        Me.Slabel1 = New System.Windows.Forms.Label
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.TabControl2 = New System.Windows.Forms.TabControl
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.GroupBox15 = New System.Windows.Forms.GroupBox
        Me.ENABL_1 = New System.Windows.Forms.Label
        Me.ENAB_1 = New System.Windows.Forms.NumericUpDown
        Me.ENABL_0 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.ENAB_0 = New System.Windows.Forms.NumericUpDown
        Me.LabelAb_1 = New System.Windows.Forms.Label
        Me.LabelAb_0 = New System.Windows.Forms.Label
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.Group_Dec_8 = New System.Windows.Forms.GroupBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.TextBox2_7 = New System.Windows.Forms.TextBox
        Me.TextBox0_7 = New System.Windows.Forms.TextBox
        Me.TextBox1_7 = New System.Windows.Forms.TextBox
        Me.Group_Dec_7 = New System.Windows.Forms.GroupBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.TextBox2_6 = New System.Windows.Forms.TextBox
        Me.TextBox0_6 = New System.Windows.Forms.TextBox
        Me.TextBox1_6 = New System.Windows.Forms.TextBox
        Me.Group_Dec_6 = New System.Windows.Forms.GroupBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.TextBox2_5 = New System.Windows.Forms.TextBox
        Me.TextBox0_5 = New System.Windows.Forms.TextBox
        Me.TextBox1_5 = New System.Windows.Forms.TextBox
        Me.Group_Dec_5 = New System.Windows.Forms.GroupBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.TextBox2_4 = New System.Windows.Forms.TextBox
        Me.TextBox0_4 = New System.Windows.Forms.TextBox
        Me.TextBox1_4 = New System.Windows.Forms.TextBox
        Me.Group_Dec_4 = New System.Windows.Forms.GroupBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.TextBox2_3 = New System.Windows.Forms.TextBox
        Me.TextBox0_3 = New System.Windows.Forms.TextBox
        Me.TextBox1_3 = New System.Windows.Forms.TextBox
        Me.Group_Dec_3 = New System.Windows.Forms.GroupBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.TextBox2_2 = New System.Windows.Forms.TextBox
        Me.TextBox0_2 = New System.Windows.Forms.TextBox
        Me.TextBox1_2 = New System.Windows.Forms.TextBox
        Me.Group_Dec_2 = New System.Windows.Forms.GroupBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.TextBox2_1 = New System.Windows.Forms.TextBox
        Me.TextBox0_1 = New System.Windows.Forms.TextBox
        Me.TextBox1_1 = New System.Windows.Forms.TextBox
        Me.Group_Dec_1 = New System.Windows.Forms.GroupBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.TextBox2_0 = New System.Windows.Forms.TextBox
        Me.TextBox0_0 = New System.Windows.Forms.TextBox
        Me.TextBox1_0 = New System.Windows.Forms.TextBox
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.ENABL_3 = New System.Windows.Forms.Label
        Me.ENAB_3 = New System.Windows.Forms.NumericUpDown
        Me.ENABL_2 = New System.Windows.Forms.Label
        Me.ENAB_2 = New System.Windows.Forms.NumericUpDown
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.TextBox7_2 = New System.Windows.Forms.TextBox
        Me.TextBox7_0 = New System.Windows.Forms.TextBox
        Me.TextBox7_1 = New System.Windows.Forms.TextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label6_7 = New System.Windows.Forms.Label
        Me.Label6_6 = New System.Windows.Forms.Label
        Me.Label6_5 = New System.Windows.Forms.Label
        Me.Label6_4 = New System.Windows.Forms.Label
        Me.Label6_3 = New System.Windows.Forms.Label
        Me.Label6_2 = New System.Windows.Forms.Label
        Me.Label6_1 = New System.Windows.Forms.Label
        Me.Label6_0 = New System.Windows.Forms.Label
        Me.Label5_7 = New System.Windows.Forms.Label
        Me.Label5_6 = New System.Windows.Forms.Label
        Me.Label5_5 = New System.Windows.Forms.Label
        Me.Label5_4 = New System.Windows.Forms.Label
        Me.Label5_3 = New System.Windows.Forms.Label
        Me.Label5_2 = New System.Windows.Forms.Label
        Me.Label5_1 = New System.Windows.Forms.Label
        Me.Label5_0 = New System.Windows.Forms.Label
        Me.Label4_7 = New System.Windows.Forms.Label
        Me.Label4_6 = New System.Windows.Forms.Label
        Me.Label4_5 = New System.Windows.Forms.Label
        Me.Label4_4 = New System.Windows.Forms.Label
        Me.Label4_3 = New System.Windows.Forms.Label
        Me.Label4_2 = New System.Windows.Forms.Label
        Me.Label4_1 = New System.Windows.Forms.Label
        Me.Label4_0 = New System.Windows.Forms.Label
        Me.Label3_7 = New System.Windows.Forms.Label
        Me.Label3_6 = New System.Windows.Forms.Label
        Me.Label3_5 = New System.Windows.Forms.Label
        Me.Label3_4 = New System.Windows.Forms.Label
        Me.Label3_3 = New System.Windows.Forms.Label
        Me.Label3_2 = New System.Windows.Forms.Label
        Me.Label3_1 = New System.Windows.Forms.Label
        Me.Label3_0 = New System.Windows.Forms.Label
        Me.Label2_4 = New System.Windows.Forms.Label
        Me.Label2_3 = New System.Windows.Forms.Label
        Me.Label2_2 = New System.Windows.Forms.Label
        Me.Label2_1 = New System.Windows.Forms.Label
        Me.Label2_0 = New System.Windows.Forms.Label
        Me.Label2_7 = New System.Windows.Forms.Label
        Me.Label2_6 = New System.Windows.Forms.Label
        Me.Label2_5 = New System.Windows.Forms.Label
        Me.Label1_7 = New System.Windows.Forms.Label
        Me.Label1_6 = New System.Windows.Forms.Label
        Me.Label1_5 = New System.Windows.Forms.Label
        Me.Label1_4 = New System.Windows.Forms.Label
        Me.Label1_3 = New System.Windows.Forms.Label
        Me.Label1_2 = New System.Windows.Forms.Label
        Me.Label1_1 = New System.Windows.Forms.Label
        Me.Label1_0 = New System.Windows.Forms.Label
        Me.Label0_7 = New System.Windows.Forms.Label
        Me.Label0_6 = New System.Windows.Forms.Label
        Me.Label0_5 = New System.Windows.Forms.Label
        Me.Label0_4 = New System.Windows.Forms.Label
        Me.Label0_3 = New System.Windows.Forms.Label
        Me.Label0_2 = New System.Windows.Forms.Label
        Me.Label0_1 = New System.Windows.Forms.Label
        Me.Label0_0 = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabControl2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        CType(Me.ENAB_1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.ENAB_0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        Me.Group_Dec_8.SuspendLayout()
        Me.Group_Dec_7.SuspendLayout()
        Me.Group_Dec_6.SuspendLayout()
        Me.Group_Dec_5.SuspendLayout()
        Me.Group_Dec_4.SuspendLayout()
        Me.Group_Dec_3.SuspendLayout()
        Me.Group_Dec_2.SuspendLayout()
        Me.Group_Dec_1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.ENAB_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ENAB_2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Slabel0
        '
        Me.Slabel0.BackColor = System.Drawing.Color.Red
        Me.Slabel0.Location = New System.Drawing.Point(13, 509)
        Me.Slabel0.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Slabel0.Name = "Slabel0"
        Me.Slabel0.Size = New System.Drawing.Size(61, 17)
        Me.Slabel0.TabIndex = 252
        Me.Slabel0.Visible = False
        '
        'Slabel1
        '
        Me.Slabel1.BackColor = System.Drawing.Color.Red
        Me.Slabel1.Location = New System.Drawing.Point(83, 509)
        Me.Slabel1.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Slabel1.Name = "Slabel1"
        Me.Slabel1.Size = New System.Drawing.Size(61, 17)
        Me.Slabel1.TabIndex = 253
        Me.Slabel1.Visible = False
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(9, 10)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(655, 482)
        Me.TabControl1.TabIndex = 258
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.TabControl2)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(647, 456)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Tag = "2"
        Me.TabPage1.Text = "Caldo"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabControl2
        '
        Me.TabControl2.Controls.Add(Me.TabPage3)
        Me.TabControl2.Controls.Add(Me.TabPage4)
        Me.TabControl2.Location = New System.Drawing.Point(34, 15)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(579, 427)
        Me.TabControl2.TabIndex = 259
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.GroupBox15)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(571, 401)
        Me.TabPage3.TabIndex = 3
        Me.TabPage3.Tag = "3"
        Me.TabPage3.Text = "Abilitazioni"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.ENABL_1)
        Me.GroupBox15.Controls.Add(Me.ENAB_1)
        Me.GroupBox15.Controls.Add(Me.ENABL_0)
        Me.GroupBox15.Controls.Add(Me.GroupBox3)
        Me.GroupBox15.Controls.Add(Me.ENAB_0)
        Me.GroupBox15.Controls.Add(Me.LabelAb_1)
        Me.GroupBox15.Controls.Add(Me.LabelAb_0)
        Me.GroupBox15.Location = New System.Drawing.Point(157, 62)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(257, 250)
        Me.GroupBox15.TabIndex = 13
        Me.GroupBox15.TabStop = False
        '
        'ENABL_1
        '
        Me.ENABL_1.BackColor = System.Drawing.Color.White
        Me.ENABL_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ENABL_1.Location = New System.Drawing.Point(178, 93)
        Me.ENABL_1.Name = "ENABL_1"
        Me.ENABL_1.Size = New System.Drawing.Size(36, 20)
        Me.ENABL_1.TabIndex = 263
        Me.ENABL_1.Text = "Off"
        Me.ENABL_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ENAB_1
        '
        Me.ENAB_1.Location = New System.Drawing.Point(178, 93)
        Me.ENAB_1.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ENAB_1.Name = "ENAB_1"
        Me.ENAB_1.Size = New System.Drawing.Size(52, 21)
        Me.ENAB_1.TabIndex = 262
        '
        'ENABL_0
        '
        Me.ENABL_0.BackColor = System.Drawing.Color.White
        Me.ENABL_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ENABL_0.Location = New System.Drawing.Point(178, 64)
        Me.ENABL_0.Name = "ENABL_0"
        Me.ENABL_0.Size = New System.Drawing.Size(36, 20)
        Me.ENABL_0.TabIndex = 261
        Me.ENABL_0.Text = "Off"
        Me.ENABL_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.RadioButton2)
        Me.GroupBox3.Controls.Add(Me.RadioButton1)
        Me.GroupBox3.Location = New System.Drawing.Point(54, 139)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(139, 85)
        Me.GroupBox3.TabIndex = 148
        Me.GroupBox3.TabStop = False
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(22, 49)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(57, 17)
        Me.RadioButton2.TabIndex = 147
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Tag = "7"
        Me.RadioButton2.Text = "Reset"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(22, 16)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(83, 17)
        Me.RadioButton1.TabIndex = 146
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Tag = "6"
        Me.RadioButton1.Text = "Chip Card"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'ENAB_0
        '
        Me.ENAB_0.Location = New System.Drawing.Point(178, 64)
        Me.ENAB_0.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ENAB_0.Name = "ENAB_0"
        Me.ENAB_0.Size = New System.Drawing.Size(52, 21)
        Me.ENAB_0.TabIndex = 260
        '
        'LabelAb_1
        '
        Me.LabelAb_1.AutoSize = True
        Me.LabelAb_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAb_1.Location = New System.Drawing.Point(20, 96)
        Me.LabelAb_1.Name = "LabelAb_1"
        Me.LabelAb_1.Size = New System.Drawing.Size(64, 14)
        Me.LabelAb_1.TabIndex = 135
        Me.LabelAb_1.Tag = "5"
        Me.LabelAb_1.Text = "Riserva ?"
        '
        'LabelAb_0
        '
        Me.LabelAb_0.AutoSize = True
        Me.LabelAb_0.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAb_0.Location = New System.Drawing.Point(20, 67)
        Me.LabelAb_0.Name = "LabelAb_0"
        Me.LabelAb_0.Size = New System.Drawing.Size(91, 14)
        Me.LabelAb_0.TabIndex = 131
        Me.LabelAb_0.Tag = "4"
        Me.LabelAb_0.Text = "Decontatori ?"
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.Group_Dec_8)
        Me.TabPage4.Controls.Add(Me.Group_Dec_7)
        Me.TabPage4.Controls.Add(Me.Group_Dec_6)
        Me.TabPage4.Controls.Add(Me.Group_Dec_5)
        Me.TabPage4.Controls.Add(Me.Group_Dec_4)
        Me.TabPage4.Controls.Add(Me.Group_Dec_3)
        Me.TabPage4.Controls.Add(Me.Group_Dec_2)
        Me.TabPage4.Controls.Add(Me.Group_Dec_1)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(571, 401)
        Me.TabPage4.TabIndex = 5
        Me.TabPage4.Tag = "8"
        Me.TabPage4.Text = "Decontatori"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'Group_Dec_8
        '
        Me.Group_Dec_8.Controls.Add(Me.Label9)
        Me.Group_Dec_8.Controls.Add(Me.Label10)
        Me.Group_Dec_8.Controls.Add(Me.Label11)
        Me.Group_Dec_8.Controls.Add(Me.TextBox2_7)
        Me.Group_Dec_8.Controls.Add(Me.TextBox0_7)
        Me.Group_Dec_8.Controls.Add(Me.TextBox1_7)
        Me.Group_Dec_8.Location = New System.Drawing.Point(200, 259)
        Me.Group_Dec_8.Name = "Group_Dec_8"
        Me.Group_Dec_8.Size = New System.Drawing.Size(174, 103)
        Me.Group_Dec_8.TabIndex = 115
        Me.Group_Dec_8.TabStop = False
        Me.Group_Dec_8.Tag = "19"
        Me.Group_Dec_8.Text = "Caffè"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(9, 77)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(77, 13)
        Me.Label9.TabIndex = 3
        Me.Label9.Tag = "12"
        Me.Label9.Text = "Decontatore"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(9, 50)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(52, 13)
        Me.Label10.TabIndex = 2
        Me.Label10.Tag = "11"
        Me.Label10.Text = "Ricarica"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(9, 22)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(50, 13)
        Me.Label11.TabIndex = 1
        Me.Label11.Tag = "10"
        Me.Label11.Text = "Riserva"
        '
        'TextBox2_7
        '
        Me.TextBox2_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TextBox2_7.Location = New System.Drawing.Point(103, 17)
        Me.TextBox2_7.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox2_7.MaxLength = 7
        Me.TextBox2_7.Name = "TextBox2_7"
        Me.TextBox2_7.Size = New System.Drawing.Size(63, 21)
        Me.TextBox2_7.TabIndex = 112
        Me.TextBox2_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox0_7
        '
        Me.TextBox0_7.BackColor = System.Drawing.Color.White
        Me.TextBox0_7.Location = New System.Drawing.Point(103, 72)
        Me.TextBox0_7.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox0_7.Name = "TextBox0_7"
        Me.TextBox0_7.ReadOnly = True
        Me.TextBox0_7.Size = New System.Drawing.Size(63, 21)
        Me.TextBox0_7.TabIndex = 114
        Me.TextBox0_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1_7
        '
        Me.TextBox1_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TextBox1_7.Location = New System.Drawing.Point(103, 44)
        Me.TextBox1_7.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox1_7.MaxLength = 7
        Me.TextBox1_7.Name = "TextBox1_7"
        Me.TextBox1_7.Size = New System.Drawing.Size(63, 21)
        Me.TextBox1_7.TabIndex = 113
        Me.TextBox1_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Group_Dec_7
        '
        Me.Group_Dec_7.Controls.Add(Me.Label6)
        Me.Group_Dec_7.Controls.Add(Me.Label7)
        Me.Group_Dec_7.Controls.Add(Me.Label8)
        Me.Group_Dec_7.Controls.Add(Me.TextBox2_6)
        Me.Group_Dec_7.Controls.Add(Me.TextBox0_6)
        Me.Group_Dec_7.Controls.Add(Me.TextBox1_6)
        Me.Group_Dec_7.Location = New System.Drawing.Point(20, 259)
        Me.Group_Dec_7.Name = "Group_Dec_7"
        Me.Group_Dec_7.Size = New System.Drawing.Size(174, 103)
        Me.Group_Dec_7.TabIndex = 22
        Me.Group_Dec_7.TabStop = False
        Me.Group_Dec_7.Tag = "18"
        Me.Group_Dec_7.Text = "Bicchiere"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(9, 77)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(77, 13)
        Me.Label6.TabIndex = 3
        Me.Label6.Tag = "12"
        Me.Label6.Text = "Decontatore"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(9, 50)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(52, 13)
        Me.Label7.TabIndex = 2
        Me.Label7.Tag = "11"
        Me.Label7.Text = "Ricarica"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(9, 22)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(50, 13)
        Me.Label8.TabIndex = 1
        Me.Label8.Tag = "10"
        Me.Label8.Text = "Riserva"
        '
        'TextBox2_6
        '
        Me.TextBox2_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TextBox2_6.Location = New System.Drawing.Point(104, 17)
        Me.TextBox2_6.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox2_6.MaxLength = 4
        Me.TextBox2_6.Name = "TextBox2_6"
        Me.TextBox2_6.Size = New System.Drawing.Size(62, 21)
        Me.TextBox2_6.TabIndex = 112
        Me.TextBox2_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox0_6
        '
        Me.TextBox0_6.BackColor = System.Drawing.Color.White
        Me.TextBox0_6.Location = New System.Drawing.Point(104, 72)
        Me.TextBox0_6.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox0_6.Name = "TextBox0_6"
        Me.TextBox0_6.ReadOnly = True
        Me.TextBox0_6.Size = New System.Drawing.Size(62, 21)
        Me.TextBox0_6.TabIndex = 114
        Me.TextBox0_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1_6
        '
        Me.TextBox1_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TextBox1_6.Location = New System.Drawing.Point(104, 44)
        Me.TextBox1_6.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox1_6.MaxLength = 4
        Me.TextBox1_6.Name = "TextBox1_6"
        Me.TextBox1_6.Size = New System.Drawing.Size(62, 21)
        Me.TextBox1_6.TabIndex = 113
        Me.TextBox1_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Group_Dec_6
        '
        Me.Group_Dec_6.Controls.Add(Me.Label30)
        Me.Group_Dec_6.Controls.Add(Me.Label31)
        Me.Group_Dec_6.Controls.Add(Me.Label32)
        Me.Group_Dec_6.Controls.Add(Me.TextBox2_5)
        Me.Group_Dec_6.Controls.Add(Me.TextBox0_5)
        Me.Group_Dec_6.Controls.Add(Me.TextBox1_5)
        Me.Group_Dec_6.Location = New System.Drawing.Point(380, 150)
        Me.Group_Dec_6.Name = "Group_Dec_6"
        Me.Group_Dec_6.Size = New System.Drawing.Size(174, 103)
        Me.Group_Dec_6.TabIndex = 6
        Me.Group_Dec_6.TabStop = False
        Me.Group_Dec_6.Tag = "17"
        Me.Group_Dec_6.Text = "Polvere 6"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(9, 79)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(77, 13)
        Me.Label30.TabIndex = 3
        Me.Label30.Tag = "12"
        Me.Label30.Text = "Decontatore"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(9, 52)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(52, 13)
        Me.Label31.TabIndex = 2
        Me.Label31.Tag = "11"
        Me.Label31.Text = "Ricarica"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(9, 24)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(50, 13)
        Me.Label32.TabIndex = 1
        Me.Label32.Tag = "10"
        Me.Label32.Text = "Riserva"
        '
        'TextBox2_5
        '
        Me.TextBox2_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TextBox2_5.Location = New System.Drawing.Point(103, 19)
        Me.TextBox2_5.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox2_5.MaxLength = 7
        Me.TextBox2_5.Name = "TextBox2_5"
        Me.TextBox2_5.Size = New System.Drawing.Size(63, 21)
        Me.TextBox2_5.TabIndex = 112
        Me.TextBox2_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox0_5
        '
        Me.TextBox0_5.BackColor = System.Drawing.Color.White
        Me.TextBox0_5.Location = New System.Drawing.Point(103, 74)
        Me.TextBox0_5.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox0_5.Name = "TextBox0_5"
        Me.TextBox0_5.ReadOnly = True
        Me.TextBox0_5.Size = New System.Drawing.Size(63, 21)
        Me.TextBox0_5.TabIndex = 114
        Me.TextBox0_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1_5
        '
        Me.TextBox1_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TextBox1_5.Location = New System.Drawing.Point(103, 46)
        Me.TextBox1_5.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox1_5.MaxLength = 7
        Me.TextBox1_5.Name = "TextBox1_5"
        Me.TextBox1_5.Size = New System.Drawing.Size(63, 21)
        Me.TextBox1_5.TabIndex = 113
        Me.TextBox1_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Group_Dec_5
        '
        Me.Group_Dec_5.Controls.Add(Me.Label27)
        Me.Group_Dec_5.Controls.Add(Me.Label28)
        Me.Group_Dec_5.Controls.Add(Me.Label29)
        Me.Group_Dec_5.Controls.Add(Me.TextBox2_4)
        Me.Group_Dec_5.Controls.Add(Me.TextBox0_4)
        Me.Group_Dec_5.Controls.Add(Me.TextBox1_4)
        Me.Group_Dec_5.Location = New System.Drawing.Point(200, 150)
        Me.Group_Dec_5.Name = "Group_Dec_5"
        Me.Group_Dec_5.Size = New System.Drawing.Size(174, 103)
        Me.Group_Dec_5.TabIndex = 5
        Me.Group_Dec_5.TabStop = False
        Me.Group_Dec_5.Tag = "16"
        Me.Group_Dec_5.Text = "Polvere 5"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(9, 81)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(77, 13)
        Me.Label27.TabIndex = 3
        Me.Label27.Tag = "12"
        Me.Label27.Text = "Decontatore"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(9, 54)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(52, 13)
        Me.Label28.TabIndex = 2
        Me.Label28.Tag = "11"
        Me.Label28.Text = "Ricarica"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(9, 26)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(50, 13)
        Me.Label29.TabIndex = 1
        Me.Label29.Tag = "10"
        Me.Label29.Text = "Riserva"
        '
        'TextBox2_4
        '
        Me.TextBox2_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TextBox2_4.Location = New System.Drawing.Point(103, 21)
        Me.TextBox2_4.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox2_4.MaxLength = 7
        Me.TextBox2_4.Name = "TextBox2_4"
        Me.TextBox2_4.Size = New System.Drawing.Size(63, 21)
        Me.TextBox2_4.TabIndex = 112
        Me.TextBox2_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox0_4
        '
        Me.TextBox0_4.BackColor = System.Drawing.Color.White
        Me.TextBox0_4.Location = New System.Drawing.Point(103, 76)
        Me.TextBox0_4.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox0_4.Name = "TextBox0_4"
        Me.TextBox0_4.ReadOnly = True
        Me.TextBox0_4.Size = New System.Drawing.Size(63, 21)
        Me.TextBox0_4.TabIndex = 114
        Me.TextBox0_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1_4
        '
        Me.TextBox1_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TextBox1_4.Location = New System.Drawing.Point(103, 48)
        Me.TextBox1_4.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox1_4.MaxLength = 7
        Me.TextBox1_4.Name = "TextBox1_4"
        Me.TextBox1_4.Size = New System.Drawing.Size(63, 21)
        Me.TextBox1_4.TabIndex = 113
        Me.TextBox1_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Group_Dec_4
        '
        Me.Group_Dec_4.Controls.Add(Me.Label24)
        Me.Group_Dec_4.Controls.Add(Me.Label25)
        Me.Group_Dec_4.Controls.Add(Me.Label26)
        Me.Group_Dec_4.Controls.Add(Me.TextBox2_3)
        Me.Group_Dec_4.Controls.Add(Me.TextBox0_3)
        Me.Group_Dec_4.Controls.Add(Me.TextBox1_3)
        Me.Group_Dec_4.Location = New System.Drawing.Point(20, 150)
        Me.Group_Dec_4.Name = "Group_Dec_4"
        Me.Group_Dec_4.Size = New System.Drawing.Size(174, 103)
        Me.Group_Dec_4.TabIndex = 4
        Me.Group_Dec_4.TabStop = False
        Me.Group_Dec_4.Tag = "15"
        Me.Group_Dec_4.Text = "Polvere 4"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(9, 79)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(77, 13)
        Me.Label24.TabIndex = 3
        Me.Label24.Tag = "12"
        Me.Label24.Text = "Decontatore"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(9, 52)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(52, 13)
        Me.Label25.TabIndex = 2
        Me.Label25.Tag = "11"
        Me.Label25.Text = "Ricarica"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(9, 24)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(50, 13)
        Me.Label26.TabIndex = 1
        Me.Label26.Tag = "10"
        Me.Label26.Text = "Riserva"
        '
        'TextBox2_3
        '
        Me.TextBox2_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TextBox2_3.Location = New System.Drawing.Point(104, 19)
        Me.TextBox2_3.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox2_3.MaxLength = 7
        Me.TextBox2_3.Name = "TextBox2_3"
        Me.TextBox2_3.Size = New System.Drawing.Size(62, 21)
        Me.TextBox2_3.TabIndex = 112
        Me.TextBox2_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox0_3
        '
        Me.TextBox0_3.BackColor = System.Drawing.Color.White
        Me.TextBox0_3.Location = New System.Drawing.Point(104, 74)
        Me.TextBox0_3.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox0_3.Name = "TextBox0_3"
        Me.TextBox0_3.ReadOnly = True
        Me.TextBox0_3.Size = New System.Drawing.Size(62, 21)
        Me.TextBox0_3.TabIndex = 114
        Me.TextBox0_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1_3
        '
        Me.TextBox1_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TextBox1_3.Location = New System.Drawing.Point(104, 46)
        Me.TextBox1_3.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox1_3.MaxLength = 7
        Me.TextBox1_3.Name = "TextBox1_3"
        Me.TextBox1_3.Size = New System.Drawing.Size(62, 21)
        Me.TextBox1_3.TabIndex = 113
        Me.TextBox1_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Group_Dec_3
        '
        Me.Group_Dec_3.Controls.Add(Me.Label21)
        Me.Group_Dec_3.Controls.Add(Me.Label22)
        Me.Group_Dec_3.Controls.Add(Me.Label23)
        Me.Group_Dec_3.Controls.Add(Me.TextBox2_2)
        Me.Group_Dec_3.Controls.Add(Me.TextBox0_2)
        Me.Group_Dec_3.Controls.Add(Me.TextBox1_2)
        Me.Group_Dec_3.Location = New System.Drawing.Point(380, 38)
        Me.Group_Dec_3.Name = "Group_Dec_3"
        Me.Group_Dec_3.Size = New System.Drawing.Size(174, 103)
        Me.Group_Dec_3.TabIndex = 3
        Me.Group_Dec_3.TabStop = False
        Me.Group_Dec_3.Tag = "14"
        Me.Group_Dec_3.Text = "Polvere 3"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(9, 77)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(77, 13)
        Me.Label21.TabIndex = 3
        Me.Label21.Tag = "12"
        Me.Label21.Text = "Decontatore"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(9, 50)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(52, 13)
        Me.Label22.TabIndex = 2
        Me.Label22.Tag = "11"
        Me.Label22.Text = "Ricarica"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(9, 22)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(50, 13)
        Me.Label23.TabIndex = 1
        Me.Label23.Tag = "10"
        Me.Label23.Text = "Riserva"
        '
        'TextBox2_2
        '
        Me.TextBox2_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TextBox2_2.Location = New System.Drawing.Point(103, 17)
        Me.TextBox2_2.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox2_2.MaxLength = 7
        Me.TextBox2_2.Name = "TextBox2_2"
        Me.TextBox2_2.Size = New System.Drawing.Size(63, 21)
        Me.TextBox2_2.TabIndex = 112
        Me.TextBox2_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox0_2
        '
        Me.TextBox0_2.BackColor = System.Drawing.Color.White
        Me.TextBox0_2.Location = New System.Drawing.Point(103, 72)
        Me.TextBox0_2.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox0_2.Name = "TextBox0_2"
        Me.TextBox0_2.ReadOnly = True
        Me.TextBox0_2.Size = New System.Drawing.Size(63, 21)
        Me.TextBox0_2.TabIndex = 114
        Me.TextBox0_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1_2
        '
        Me.TextBox1_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TextBox1_2.Location = New System.Drawing.Point(103, 44)
        Me.TextBox1_2.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox1_2.MaxLength = 7
        Me.TextBox1_2.Name = "TextBox1_2"
        Me.TextBox1_2.Size = New System.Drawing.Size(63, 21)
        Me.TextBox1_2.TabIndex = 113
        Me.TextBox1_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Group_Dec_2
        '
        Me.Group_Dec_2.Controls.Add(Me.Label18)
        Me.Group_Dec_2.Controls.Add(Me.Label19)
        Me.Group_Dec_2.Controls.Add(Me.Label20)
        Me.Group_Dec_2.Controls.Add(Me.TextBox2_1)
        Me.Group_Dec_2.Controls.Add(Me.TextBox0_1)
        Me.Group_Dec_2.Controls.Add(Me.TextBox1_1)
        Me.Group_Dec_2.Location = New System.Drawing.Point(197, 38)
        Me.Group_Dec_2.Name = "Group_Dec_2"
        Me.Group_Dec_2.Size = New System.Drawing.Size(174, 103)
        Me.Group_Dec_2.TabIndex = 2
        Me.Group_Dec_2.TabStop = False
        Me.Group_Dec_2.Tag = "13"
        Me.Group_Dec_2.Text = "Polvere 2"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(9, 77)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(77, 13)
        Me.Label18.TabIndex = 3
        Me.Label18.Tag = "12"
        Me.Label18.Text = "Decontatore"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(9, 50)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(52, 13)
        Me.Label19.TabIndex = 2
        Me.Label19.Tag = "11"
        Me.Label19.Text = "Ricarica"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(9, 22)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(50, 13)
        Me.Label20.TabIndex = 1
        Me.Label20.Tag = "10"
        Me.Label20.Text = "Riserva"
        '
        'TextBox2_1
        '
        Me.TextBox2_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TextBox2_1.Location = New System.Drawing.Point(106, 17)
        Me.TextBox2_1.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox2_1.MaxLength = 7
        Me.TextBox2_1.Name = "TextBox2_1"
        Me.TextBox2_1.Size = New System.Drawing.Size(60, 21)
        Me.TextBox2_1.TabIndex = 1
        Me.TextBox2_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox0_1
        '
        Me.TextBox0_1.BackColor = System.Drawing.Color.White
        Me.TextBox0_1.Location = New System.Drawing.Point(106, 72)
        Me.TextBox0_1.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox0_1.Name = "TextBox0_1"
        Me.TextBox0_1.ReadOnly = True
        Me.TextBox0_1.Size = New System.Drawing.Size(60, 21)
        Me.TextBox0_1.TabIndex = 3
        Me.TextBox0_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1_1
        '
        Me.TextBox1_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TextBox1_1.Location = New System.Drawing.Point(106, 44)
        Me.TextBox1_1.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox1_1.MaxLength = 7
        Me.TextBox1_1.Name = "TextBox1_1"
        Me.TextBox1_1.Size = New System.Drawing.Size(60, 21)
        Me.TextBox1_1.TabIndex = 2
        Me.TextBox1_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Group_Dec_1
        '
        Me.Group_Dec_1.Controls.Add(Me.Label15)
        Me.Group_Dec_1.Controls.Add(Me.Label16)
        Me.Group_Dec_1.Controls.Add(Me.Label17)
        Me.Group_Dec_1.Controls.Add(Me.TextBox2_0)
        Me.Group_Dec_1.Controls.Add(Me.TextBox0_0)
        Me.Group_Dec_1.Controls.Add(Me.TextBox1_0)
        Me.Group_Dec_1.Location = New System.Drawing.Point(17, 38)
        Me.Group_Dec_1.Name = "Group_Dec_1"
        Me.Group_Dec_1.Size = New System.Drawing.Size(174, 103)
        Me.Group_Dec_1.TabIndex = 1
        Me.Group_Dec_1.TabStop = False
        Me.Group_Dec_1.Tag = "9"
        Me.Group_Dec_1.Text = "Polvere 1"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(6, 77)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(77, 13)
        Me.Label15.TabIndex = 3
        Me.Label15.Tag = "12"
        Me.Label15.Text = "Decontatore"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(6, 50)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(52, 13)
        Me.Label16.TabIndex = 2
        Me.Label16.Tag = "11"
        Me.Label16.Text = "Ricarica"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(6, 22)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(50, 13)
        Me.Label17.TabIndex = 1
        Me.Label17.Tag = "10"
        Me.Label17.Text = "Riserva"
        '
        'TextBox2_0
        '
        Me.TextBox2_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TextBox2_0.Location = New System.Drawing.Point(107, 17)
        Me.TextBox2_0.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox2_0.MaxLength = 7
        Me.TextBox2_0.Name = "TextBox2_0"
        Me.TextBox2_0.Size = New System.Drawing.Size(56, 21)
        Me.TextBox2_0.TabIndex = 1
        Me.TextBox2_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox0_0
        '
        Me.TextBox0_0.BackColor = System.Drawing.Color.White
        Me.TextBox0_0.Location = New System.Drawing.Point(107, 72)
        Me.TextBox0_0.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox0_0.Name = "TextBox0_0"
        Me.TextBox0_0.ReadOnly = True
        Me.TextBox0_0.Size = New System.Drawing.Size(56, 21)
        Me.TextBox0_0.TabIndex = 3
        Me.TextBox0_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1_0
        '
        Me.TextBox1_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TextBox1_0.Location = New System.Drawing.Point(107, 44)
        Me.TextBox1_0.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox1_0.MaxLength = 7
        Me.TextBox1_0.Name = "TextBox1_0"
        Me.TextBox1_0.Size = New System.Drawing.Size(56, 21)
        Me.TextBox1_0.TabIndex = 2
        Me.TextBox1_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.GroupBox2)
        Me.TabPage2.Controls.Add(Me.GroupBox1)
        Me.TabPage2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(647, 456)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Tag = "20"
        Me.TabPage2.Text = "Vega"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.ENABL_3)
        Me.GroupBox2.Controls.Add(Me.ENAB_3)
        Me.GroupBox2.Controls.Add(Me.ENABL_2)
        Me.GroupBox2.Controls.Add(Me.ENAB_2)
        Me.GroupBox2.Controls.Add(Me.Label35)
        Me.GroupBox2.Controls.Add(Me.Label36)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.TextBox7_2)
        Me.GroupBox2.Controls.Add(Me.TextBox7_0)
        Me.GroupBox2.Controls.Add(Me.TextBox7_1)
        Me.GroupBox2.Enabled = False
        Me.GroupBox2.Location = New System.Drawing.Point(400, 31)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(237, 395)
        Me.GroupBox2.TabIndex = 259
        Me.GroupBox2.TabStop = False
        '
        'ENABL_3
        '
        Me.ENABL_3.BackColor = System.Drawing.Color.White
        Me.ENABL_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ENABL_3.Location = New System.Drawing.Point(176, 155)
        Me.ENABL_3.Name = "ENABL_3"
        Me.ENABL_3.Size = New System.Drawing.Size(36, 20)
        Me.ENABL_3.TabIndex = 265
        Me.ENABL_3.Text = "Off"
        Me.ENABL_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ENAB_3
        '
        Me.ENAB_3.Location = New System.Drawing.Point(176, 155)
        Me.ENAB_3.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ENAB_3.Name = "ENAB_3"
        Me.ENAB_3.Size = New System.Drawing.Size(52, 21)
        Me.ENAB_3.TabIndex = 264
        '
        'ENABL_2
        '
        Me.ENABL_2.BackColor = System.Drawing.Color.White
        Me.ENABL_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ENABL_2.Location = New System.Drawing.Point(176, 75)
        Me.ENABL_2.Name = "ENABL_2"
        Me.ENABL_2.Size = New System.Drawing.Size(36, 20)
        Me.ENABL_2.TabIndex = 263
        Me.ENABL_2.Text = "Off"
        Me.ENABL_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ENAB_2
        '
        Me.ENAB_2.Location = New System.Drawing.Point(176, 75)
        Me.ENAB_2.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ENAB_2.Name = "ENAB_2"
        Me.ENAB_2.Size = New System.Drawing.Size(52, 21)
        Me.ENAB_2.TabIndex = 262
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(10, 158)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(160, 14)
        Me.Label35.TabIndex = 108
        Me.Label35.Tag = "22"
        Me.Label35.Text = "Allarme Riserva Settori ?"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(10, 78)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(91, 14)
        Me.Label36.TabIndex = 106
        Me.Label36.Tag = "4"
        Me.Label36.Text = "Decontatori ?"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(26, 330)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(77, 13)
        Me.Label3.TabIndex = 3
        Me.Label3.Tag = "12"
        Me.Label3.Text = "Decontatore"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(26, 303)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(52, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Tag = "11"
        Me.Label2.Text = "Ricarica"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(26, 276)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(50, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Tag = "10"
        Me.Label1.Text = "Riserva"
        '
        'TextBox7_2
        '
        Me.TextBox7_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TextBox7_2.Location = New System.Drawing.Point(137, 273)
        Me.TextBox7_2.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox7_2.MaxLength = 2
        Me.TextBox7_2.Name = "TextBox7_2"
        Me.TextBox7_2.Size = New System.Drawing.Size(75, 21)
        Me.TextBox7_2.TabIndex = 100
        Me.TextBox7_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox7_0
        '
        Me.TextBox7_0.BackColor = System.Drawing.Color.White
        Me.TextBox7_0.Location = New System.Drawing.Point(137, 327)
        Me.TextBox7_0.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox7_0.Name = "TextBox7_0"
        Me.TextBox7_0.ReadOnly = True
        Me.TextBox7_0.Size = New System.Drawing.Size(75, 21)
        Me.TextBox7_0.TabIndex = 102
        Me.TextBox7_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox7_1
        '
        Me.TextBox7_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TextBox7_1.Location = New System.Drawing.Point(137, 300)
        Me.TextBox7_1.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox7_1.MaxLength = 2
        Me.TextBox7_1.Name = "TextBox7_1"
        Me.TextBox7_1.Size = New System.Drawing.Size(75, 21)
        Me.TextBox7_1.TabIndex = 101
        Me.TextBox7_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label6_7)
        Me.GroupBox1.Controls.Add(Me.Label6_6)
        Me.GroupBox1.Controls.Add(Me.Label6_5)
        Me.GroupBox1.Controls.Add(Me.Label6_4)
        Me.GroupBox1.Controls.Add(Me.Label6_3)
        Me.GroupBox1.Controls.Add(Me.Label6_2)
        Me.GroupBox1.Controls.Add(Me.Label6_1)
        Me.GroupBox1.Controls.Add(Me.Label6_0)
        Me.GroupBox1.Controls.Add(Me.Label5_7)
        Me.GroupBox1.Controls.Add(Me.Label5_6)
        Me.GroupBox1.Controls.Add(Me.Label5_5)
        Me.GroupBox1.Controls.Add(Me.Label5_4)
        Me.GroupBox1.Controls.Add(Me.Label5_3)
        Me.GroupBox1.Controls.Add(Me.Label5_2)
        Me.GroupBox1.Controls.Add(Me.Label5_1)
        Me.GroupBox1.Controls.Add(Me.Label5_0)
        Me.GroupBox1.Controls.Add(Me.Label4_7)
        Me.GroupBox1.Controls.Add(Me.Label4_6)
        Me.GroupBox1.Controls.Add(Me.Label4_5)
        Me.GroupBox1.Controls.Add(Me.Label4_4)
        Me.GroupBox1.Controls.Add(Me.Label4_3)
        Me.GroupBox1.Controls.Add(Me.Label4_2)
        Me.GroupBox1.Controls.Add(Me.Label4_1)
        Me.GroupBox1.Controls.Add(Me.Label4_0)
        Me.GroupBox1.Controls.Add(Me.Label3_7)
        Me.GroupBox1.Controls.Add(Me.Label3_6)
        Me.GroupBox1.Controls.Add(Me.Label3_5)
        Me.GroupBox1.Controls.Add(Me.Label3_4)
        Me.GroupBox1.Controls.Add(Me.Label3_3)
        Me.GroupBox1.Controls.Add(Me.Label3_2)
        Me.GroupBox1.Controls.Add(Me.Label3_1)
        Me.GroupBox1.Controls.Add(Me.Label3_0)
        Me.GroupBox1.Controls.Add(Me.Label2_4)
        Me.GroupBox1.Controls.Add(Me.Label2_3)
        Me.GroupBox1.Controls.Add(Me.Label2_2)
        Me.GroupBox1.Controls.Add(Me.Label2_1)
        Me.GroupBox1.Controls.Add(Me.Label2_0)
        Me.GroupBox1.Controls.Add(Me.Label2_7)
        Me.GroupBox1.Controls.Add(Me.Label2_6)
        Me.GroupBox1.Controls.Add(Me.Label2_5)
        Me.GroupBox1.Controls.Add(Me.Label1_7)
        Me.GroupBox1.Controls.Add(Me.Label1_6)
        Me.GroupBox1.Controls.Add(Me.Label1_5)
        Me.GroupBox1.Controls.Add(Me.Label1_4)
        Me.GroupBox1.Controls.Add(Me.Label1_3)
        Me.GroupBox1.Controls.Add(Me.Label1_2)
        Me.GroupBox1.Controls.Add(Me.Label1_1)
        Me.GroupBox1.Controls.Add(Me.Label1_0)
        Me.GroupBox1.Controls.Add(Me.Label0_7)
        Me.GroupBox1.Controls.Add(Me.Label0_6)
        Me.GroupBox1.Controls.Add(Me.Label0_5)
        Me.GroupBox1.Controls.Add(Me.Label0_4)
        Me.GroupBox1.Controls.Add(Me.Label0_3)
        Me.GroupBox1.Controls.Add(Me.Label0_2)
        Me.GroupBox1.Controls.Add(Me.Label0_1)
        Me.GroupBox1.Controls.Add(Me.Label0_0)
        Me.GroupBox1.Enabled = False
        Me.GroupBox1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(10, 31)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(384, 395)
        Me.GroupBox1.TabIndex = 258
        Me.GroupBox1.TabStop = False
        '
        'Label6_7
        '
        Me.Label6_7.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label6_7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label6_7.ForeColor = System.Drawing.Color.White
        Me.Label6_7.Location = New System.Drawing.Point(305, 279)
        Me.Label6_7.Name = "Label6_7"
        Me.Label6_7.Size = New System.Drawing.Size(67, 17)
        Me.Label6_7.TabIndex = 78
        Me.Label6_7.Tag = "21"
        Me.Label6_7.Text = "Settore 78"
        '
        'Label6_6
        '
        Me.Label6_6.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label6_6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label6_6.ForeColor = System.Drawing.Color.White
        Me.Label6_6.Location = New System.Drawing.Point(305, 258)
        Me.Label6_6.Name = "Label6_6"
        Me.Label6_6.Size = New System.Drawing.Size(67, 17)
        Me.Label6_6.TabIndex = 77
        Me.Label6_6.Tag = "21"
        Me.Label6_6.Text = "Settore 77"
        '
        'Label6_5
        '
        Me.Label6_5.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label6_5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label6_5.ForeColor = System.Drawing.Color.White
        Me.Label6_5.Location = New System.Drawing.Point(305, 237)
        Me.Label6_5.Name = "Label6_5"
        Me.Label6_5.Size = New System.Drawing.Size(67, 17)
        Me.Label6_5.TabIndex = 76
        Me.Label6_5.Tag = "21"
        Me.Label6_5.Text = "Settore 76"
        '
        'Label6_4
        '
        Me.Label6_4.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label6_4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label6_4.ForeColor = System.Drawing.Color.White
        Me.Label6_4.Location = New System.Drawing.Point(305, 216)
        Me.Label6_4.Name = "Label6_4"
        Me.Label6_4.Size = New System.Drawing.Size(67, 17)
        Me.Label6_4.TabIndex = 75
        Me.Label6_4.Tag = "21"
        Me.Label6_4.Text = "Settore 75"
        '
        'Label6_3
        '
        Me.Label6_3.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label6_3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label6_3.ForeColor = System.Drawing.Color.White
        Me.Label6_3.Location = New System.Drawing.Point(306, 173)
        Me.Label6_3.Name = "Label6_3"
        Me.Label6_3.Size = New System.Drawing.Size(67, 17)
        Me.Label6_3.TabIndex = 74
        Me.Label6_3.Tag = "21"
        Me.Label6_3.Text = "Settore 74"
        '
        'Label6_2
        '
        Me.Label6_2.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label6_2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label6_2.ForeColor = System.Drawing.Color.White
        Me.Label6_2.Location = New System.Drawing.Point(306, 152)
        Me.Label6_2.Name = "Label6_2"
        Me.Label6_2.Size = New System.Drawing.Size(67, 17)
        Me.Label6_2.TabIndex = 73
        Me.Label6_2.Tag = "21"
        Me.Label6_2.Text = "Settore 73"
        '
        'Label6_1
        '
        Me.Label6_1.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label6_1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label6_1.ForeColor = System.Drawing.Color.White
        Me.Label6_1.Location = New System.Drawing.Point(306, 130)
        Me.Label6_1.Name = "Label6_1"
        Me.Label6_1.Size = New System.Drawing.Size(67, 17)
        Me.Label6_1.TabIndex = 72
        Me.Label6_1.Tag = "21"
        Me.Label6_1.Text = "Settore 72"
        '
        'Label6_0
        '
        Me.Label6_0.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label6_0.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label6_0.ForeColor = System.Drawing.Color.White
        Me.Label6_0.Location = New System.Drawing.Point(305, 111)
        Me.Label6_0.Name = "Label6_0"
        Me.Label6_0.Size = New System.Drawing.Size(67, 17)
        Me.Label6_0.TabIndex = 71
        Me.Label6_0.Tag = "21"
        Me.Label6_0.Text = "Settore 71"
        '
        'Label5_7
        '
        Me.Label5_7.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label5_7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label5_7.ForeColor = System.Drawing.Color.White
        Me.Label5_7.Location = New System.Drawing.Point(208, 363)
        Me.Label5_7.Name = "Label5_7"
        Me.Label5_7.Size = New System.Drawing.Size(67, 17)
        Me.Label5_7.TabIndex = 68
        Me.Label5_7.Tag = "21"
        Me.Label5_7.Text = "Settore 68"
        '
        'Label5_6
        '
        Me.Label5_6.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label5_6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label5_6.ForeColor = System.Drawing.Color.White
        Me.Label5_6.Location = New System.Drawing.Point(208, 342)
        Me.Label5_6.Name = "Label5_6"
        Me.Label5_6.Size = New System.Drawing.Size(67, 17)
        Me.Label5_6.TabIndex = 67
        Me.Label5_6.Tag = "21"
        Me.Label5_6.Text = "Settore 67"
        '
        'Label5_5
        '
        Me.Label5_5.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label5_5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label5_5.ForeColor = System.Drawing.Color.White
        Me.Label5_5.Location = New System.Drawing.Point(208, 321)
        Me.Label5_5.Name = "Label5_5"
        Me.Label5_5.Size = New System.Drawing.Size(67, 17)
        Me.Label5_5.TabIndex = 66
        Me.Label5_5.Tag = "21"
        Me.Label5_5.Text = "Settore 66"
        '
        'Label5_4
        '
        Me.Label5_4.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label5_4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label5_4.ForeColor = System.Drawing.Color.White
        Me.Label5_4.Location = New System.Drawing.Point(208, 300)
        Me.Label5_4.Name = "Label5_4"
        Me.Label5_4.Size = New System.Drawing.Size(67, 17)
        Me.Label5_4.TabIndex = 65
        Me.Label5_4.Tag = "21"
        Me.Label5_4.Text = "Settore 65"
        '
        'Label5_3
        '
        Me.Label5_3.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label5_3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label5_3.ForeColor = System.Drawing.Color.White
        Me.Label5_3.Location = New System.Drawing.Point(208, 279)
        Me.Label5_3.Name = "Label5_3"
        Me.Label5_3.Size = New System.Drawing.Size(67, 17)
        Me.Label5_3.TabIndex = 64
        Me.Label5_3.Tag = "21"
        Me.Label5_3.Text = "Settore 64"
        '
        'Label5_2
        '
        Me.Label5_2.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label5_2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label5_2.ForeColor = System.Drawing.Color.White
        Me.Label5_2.Location = New System.Drawing.Point(208, 258)
        Me.Label5_2.Name = "Label5_2"
        Me.Label5_2.Size = New System.Drawing.Size(67, 17)
        Me.Label5_2.TabIndex = 63
        Me.Label5_2.Tag = "21"
        Me.Label5_2.Text = "Settore 63"
        '
        'Label5_1
        '
        Me.Label5_1.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label5_1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label5_1.ForeColor = System.Drawing.Color.White
        Me.Label5_1.Location = New System.Drawing.Point(208, 237)
        Me.Label5_1.Name = "Label5_1"
        Me.Label5_1.Size = New System.Drawing.Size(67, 17)
        Me.Label5_1.TabIndex = 62
        Me.Label5_1.Tag = "21"
        Me.Label5_1.Text = "Settore 62"
        '
        'Label5_0
        '
        Me.Label5_0.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label5_0.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label5_0.ForeColor = System.Drawing.Color.White
        Me.Label5_0.Location = New System.Drawing.Point(208, 216)
        Me.Label5_0.Name = "Label5_0"
        Me.Label5_0.Size = New System.Drawing.Size(67, 17)
        Me.Label5_0.TabIndex = 61
        Me.Label5_0.Tag = "21"
        Me.Label5_0.Text = "Settore 61"
        '
        'Label4_7
        '
        Me.Label4_7.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label4_7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label4_7.ForeColor = System.Drawing.Color.White
        Me.Label4_7.Location = New System.Drawing.Point(109, 363)
        Me.Label4_7.Name = "Label4_7"
        Me.Label4_7.Size = New System.Drawing.Size(67, 17)
        Me.Label4_7.TabIndex = 58
        Me.Label4_7.Tag = "21"
        Me.Label4_7.Text = "Settore 58"
        '
        'Label4_6
        '
        Me.Label4_6.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label4_6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label4_6.ForeColor = System.Drawing.Color.White
        Me.Label4_6.Location = New System.Drawing.Point(109, 342)
        Me.Label4_6.Name = "Label4_6"
        Me.Label4_6.Size = New System.Drawing.Size(67, 17)
        Me.Label4_6.TabIndex = 57
        Me.Label4_6.Tag = "21"
        Me.Label4_6.Text = "Settore 57"
        '
        'Label4_5
        '
        Me.Label4_5.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label4_5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label4_5.ForeColor = System.Drawing.Color.White
        Me.Label4_5.Location = New System.Drawing.Point(110, 322)
        Me.Label4_5.Name = "Label4_5"
        Me.Label4_5.Size = New System.Drawing.Size(67, 17)
        Me.Label4_5.TabIndex = 56
        Me.Label4_5.Tag = "21"
        Me.Label4_5.Text = "Settore 56"
        '
        'Label4_4
        '
        Me.Label4_4.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label4_4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label4_4.ForeColor = System.Drawing.Color.White
        Me.Label4_4.Location = New System.Drawing.Point(110, 301)
        Me.Label4_4.Name = "Label4_4"
        Me.Label4_4.Size = New System.Drawing.Size(67, 17)
        Me.Label4_4.TabIndex = 55
        Me.Label4_4.Tag = "21"
        Me.Label4_4.Text = "Settore 55"
        '
        'Label4_3
        '
        Me.Label4_3.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label4_3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label4_3.ForeColor = System.Drawing.Color.White
        Me.Label4_3.Location = New System.Drawing.Point(110, 280)
        Me.Label4_3.Name = "Label4_3"
        Me.Label4_3.Size = New System.Drawing.Size(67, 17)
        Me.Label4_3.TabIndex = 54
        Me.Label4_3.Tag = "21"
        Me.Label4_3.Text = "Settore 54"
        '
        'Label4_2
        '
        Me.Label4_2.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label4_2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label4_2.ForeColor = System.Drawing.Color.White
        Me.Label4_2.Location = New System.Drawing.Point(110, 259)
        Me.Label4_2.Name = "Label4_2"
        Me.Label4_2.Size = New System.Drawing.Size(67, 17)
        Me.Label4_2.TabIndex = 53
        Me.Label4_2.Tag = "21"
        Me.Label4_2.Text = "Settore 53"
        '
        'Label4_1
        '
        Me.Label4_1.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label4_1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label4_1.ForeColor = System.Drawing.Color.White
        Me.Label4_1.Location = New System.Drawing.Point(110, 237)
        Me.Label4_1.Name = "Label4_1"
        Me.Label4_1.Size = New System.Drawing.Size(67, 17)
        Me.Label4_1.TabIndex = 52
        Me.Label4_1.Tag = "21"
        Me.Label4_1.Text = "Settore 52"
        '
        'Label4_0
        '
        Me.Label4_0.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label4_0.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label4_0.ForeColor = System.Drawing.Color.White
        Me.Label4_0.Location = New System.Drawing.Point(110, 216)
        Me.Label4_0.Name = "Label4_0"
        Me.Label4_0.Size = New System.Drawing.Size(67, 17)
        Me.Label4_0.TabIndex = 51
        Me.Label4_0.Tag = "21"
        Me.Label4_0.Text = "Settore 51"
        '
        'Label3_7
        '
        Me.Label3_7.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label3_7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label3_7.ForeColor = System.Drawing.Color.White
        Me.Label3_7.Location = New System.Drawing.Point(12, 363)
        Me.Label3_7.Name = "Label3_7"
        Me.Label3_7.Size = New System.Drawing.Size(67, 17)
        Me.Label3_7.TabIndex = 48
        Me.Label3_7.Tag = "21"
        Me.Label3_7.Text = "Settore 48"
        '
        'Label3_6
        '
        Me.Label3_6.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label3_6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label3_6.ForeColor = System.Drawing.Color.White
        Me.Label3_6.Location = New System.Drawing.Point(12, 342)
        Me.Label3_6.Name = "Label3_6"
        Me.Label3_6.Size = New System.Drawing.Size(67, 17)
        Me.Label3_6.TabIndex = 47
        Me.Label3_6.Tag = "21"
        Me.Label3_6.Text = "Settore 47"
        '
        'Label3_5
        '
        Me.Label3_5.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label3_5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label3_5.ForeColor = System.Drawing.Color.White
        Me.Label3_5.Location = New System.Drawing.Point(12, 321)
        Me.Label3_5.Name = "Label3_5"
        Me.Label3_5.Size = New System.Drawing.Size(67, 17)
        Me.Label3_5.TabIndex = 46
        Me.Label3_5.Tag = "21"
        Me.Label3_5.Text = "Settore 46"
        '
        'Label3_4
        '
        Me.Label3_4.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label3_4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label3_4.ForeColor = System.Drawing.Color.White
        Me.Label3_4.Location = New System.Drawing.Point(12, 300)
        Me.Label3_4.Name = "Label3_4"
        Me.Label3_4.Size = New System.Drawing.Size(67, 17)
        Me.Label3_4.TabIndex = 45
        Me.Label3_4.Tag = "21"
        Me.Label3_4.Text = "Settore 45"
        '
        'Label3_3
        '
        Me.Label3_3.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label3_3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label3_3.ForeColor = System.Drawing.Color.White
        Me.Label3_3.Location = New System.Drawing.Point(12, 279)
        Me.Label3_3.Name = "Label3_3"
        Me.Label3_3.Size = New System.Drawing.Size(67, 17)
        Me.Label3_3.TabIndex = 44
        Me.Label3_3.Tag = "21"
        Me.Label3_3.Text = "Settore 44"
        '
        'Label3_2
        '
        Me.Label3_2.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label3_2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label3_2.ForeColor = System.Drawing.Color.White
        Me.Label3_2.Location = New System.Drawing.Point(12, 258)
        Me.Label3_2.Name = "Label3_2"
        Me.Label3_2.Size = New System.Drawing.Size(67, 17)
        Me.Label3_2.TabIndex = 43
        Me.Label3_2.Tag = "21"
        Me.Label3_2.Text = "Settore 43"
        '
        'Label3_1
        '
        Me.Label3_1.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label3_1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label3_1.ForeColor = System.Drawing.Color.White
        Me.Label3_1.Location = New System.Drawing.Point(12, 237)
        Me.Label3_1.Name = "Label3_1"
        Me.Label3_1.Size = New System.Drawing.Size(67, 17)
        Me.Label3_1.TabIndex = 42
        Me.Label3_1.Tag = "21"
        Me.Label3_1.Text = "Settore 42"
        '
        'Label3_0
        '
        Me.Label3_0.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label3_0.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label3_0.ForeColor = System.Drawing.Color.White
        Me.Label3_0.Location = New System.Drawing.Point(12, 216)
        Me.Label3_0.Name = "Label3_0"
        Me.Label3_0.Size = New System.Drawing.Size(67, 17)
        Me.Label3_0.TabIndex = 41
        Me.Label3_0.Tag = "21"
        Me.Label3_0.Text = "Settore 41"
        '
        'Label2_4
        '
        Me.Label2_4.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label2_4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label2_4.ForeColor = System.Drawing.Color.White
        Me.Label2_4.Location = New System.Drawing.Point(208, 109)
        Me.Label2_4.Name = "Label2_4"
        Me.Label2_4.Size = New System.Drawing.Size(67, 17)
        Me.Label2_4.TabIndex = 35
        Me.Label2_4.Tag = "21"
        Me.Label2_4.Text = "Settore 35"
        '
        'Label2_3
        '
        Me.Label2_3.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label2_3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label2_3.ForeColor = System.Drawing.Color.White
        Me.Label2_3.Location = New System.Drawing.Point(208, 88)
        Me.Label2_3.Name = "Label2_3"
        Me.Label2_3.Size = New System.Drawing.Size(67, 17)
        Me.Label2_3.TabIndex = 34
        Me.Label2_3.Tag = "21"
        Me.Label2_3.Text = "Settore 34"
        '
        'Label2_2
        '
        Me.Label2_2.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label2_2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label2_2.ForeColor = System.Drawing.Color.White
        Me.Label2_2.Location = New System.Drawing.Point(208, 67)
        Me.Label2_2.Name = "Label2_2"
        Me.Label2_2.Size = New System.Drawing.Size(67, 17)
        Me.Label2_2.TabIndex = 33
        Me.Label2_2.Tag = "21"
        Me.Label2_2.Text = "Settore 33"
        '
        'Label2_1
        '
        Me.Label2_1.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label2_1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label2_1.ForeColor = System.Drawing.Color.White
        Me.Label2_1.Location = New System.Drawing.Point(208, 46)
        Me.Label2_1.Name = "Label2_1"
        Me.Label2_1.Size = New System.Drawing.Size(67, 17)
        Me.Label2_1.TabIndex = 32
        Me.Label2_1.Tag = "21"
        Me.Label2_1.Text = "Settore 32"
        '
        'Label2_0
        '
        Me.Label2_0.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label2_0.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label2_0.ForeColor = System.Drawing.Color.White
        Me.Label2_0.Location = New System.Drawing.Point(208, 25)
        Me.Label2_0.Name = "Label2_0"
        Me.Label2_0.Size = New System.Drawing.Size(67, 17)
        Me.Label2_0.TabIndex = 31
        Me.Label2_0.Tag = "21"
        Me.Label2_0.Text = "Settore 31"
        '
        'Label2_7
        '
        Me.Label2_7.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label2_7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label2_7.ForeColor = System.Drawing.Color.White
        Me.Label2_7.Location = New System.Drawing.Point(208, 173)
        Me.Label2_7.Name = "Label2_7"
        Me.Label2_7.Size = New System.Drawing.Size(67, 17)
        Me.Label2_7.TabIndex = 38
        Me.Label2_7.Tag = "21"
        Me.Label2_7.Text = "Settore 38"
        '
        'Label2_6
        '
        Me.Label2_6.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label2_6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label2_6.ForeColor = System.Drawing.Color.White
        Me.Label2_6.Location = New System.Drawing.Point(208, 152)
        Me.Label2_6.Name = "Label2_6"
        Me.Label2_6.Size = New System.Drawing.Size(67, 17)
        Me.Label2_6.TabIndex = 37
        Me.Label2_6.Tag = "21"
        Me.Label2_6.Text = "Settore 37"
        '
        'Label2_5
        '
        Me.Label2_5.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label2_5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label2_5.ForeColor = System.Drawing.Color.White
        Me.Label2_5.Location = New System.Drawing.Point(208, 130)
        Me.Label2_5.Name = "Label2_5"
        Me.Label2_5.Size = New System.Drawing.Size(67, 17)
        Me.Label2_5.TabIndex = 36
        Me.Label2_5.Tag = "21"
        Me.Label2_5.Text = "Settore 36"
        '
        'Label1_7
        '
        Me.Label1_7.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label1_7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label1_7.ForeColor = System.Drawing.Color.White
        Me.Label1_7.Location = New System.Drawing.Point(109, 173)
        Me.Label1_7.Name = "Label1_7"
        Me.Label1_7.Size = New System.Drawing.Size(67, 17)
        Me.Label1_7.TabIndex = 28
        Me.Label1_7.Tag = "21"
        Me.Label1_7.Text = "Settore 28"
        '
        'Label1_6
        '
        Me.Label1_6.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label1_6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label1_6.ForeColor = System.Drawing.Color.White
        Me.Label1_6.Location = New System.Drawing.Point(109, 152)
        Me.Label1_6.Name = "Label1_6"
        Me.Label1_6.Size = New System.Drawing.Size(67, 17)
        Me.Label1_6.TabIndex = 27
        Me.Label1_6.Tag = "21"
        Me.Label1_6.Text = "Settore 27"
        '
        'Label1_5
        '
        Me.Label1_5.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label1_5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label1_5.ForeColor = System.Drawing.Color.White
        Me.Label1_5.Location = New System.Drawing.Point(109, 131)
        Me.Label1_5.Name = "Label1_5"
        Me.Label1_5.Size = New System.Drawing.Size(67, 17)
        Me.Label1_5.TabIndex = 26
        Me.Label1_5.Tag = "21"
        Me.Label1_5.Text = "Settore 26"
        '
        'Label1_4
        '
        Me.Label1_4.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label1_4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label1_4.ForeColor = System.Drawing.Color.White
        Me.Label1_4.Location = New System.Drawing.Point(109, 110)
        Me.Label1_4.Name = "Label1_4"
        Me.Label1_4.Size = New System.Drawing.Size(67, 17)
        Me.Label1_4.TabIndex = 25
        Me.Label1_4.Tag = "21"
        Me.Label1_4.Text = "Settore 25"
        '
        'Label1_3
        '
        Me.Label1_3.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label1_3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label1_3.ForeColor = System.Drawing.Color.White
        Me.Label1_3.Location = New System.Drawing.Point(109, 89)
        Me.Label1_3.Name = "Label1_3"
        Me.Label1_3.Size = New System.Drawing.Size(67, 17)
        Me.Label1_3.TabIndex = 24
        Me.Label1_3.Tag = "21"
        Me.Label1_3.Text = "Settore 24"
        '
        'Label1_2
        '
        Me.Label1_2.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label1_2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label1_2.ForeColor = System.Drawing.Color.White
        Me.Label1_2.Location = New System.Drawing.Point(109, 68)
        Me.Label1_2.Name = "Label1_2"
        Me.Label1_2.Size = New System.Drawing.Size(67, 17)
        Me.Label1_2.TabIndex = 23
        Me.Label1_2.Tag = "21"
        Me.Label1_2.Text = "Settore 23"
        '
        'Label1_1
        '
        Me.Label1_1.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label1_1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label1_1.ForeColor = System.Drawing.Color.White
        Me.Label1_1.Location = New System.Drawing.Point(109, 47)
        Me.Label1_1.Name = "Label1_1"
        Me.Label1_1.Size = New System.Drawing.Size(67, 17)
        Me.Label1_1.TabIndex = 22
        Me.Label1_1.Tag = "21"
        Me.Label1_1.Text = "Settore 22"
        '
        'Label1_0
        '
        Me.Label1_0.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label1_0.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label1_0.ForeColor = System.Drawing.Color.White
        Me.Label1_0.Location = New System.Drawing.Point(109, 26)
        Me.Label1_0.Name = "Label1_0"
        Me.Label1_0.Size = New System.Drawing.Size(67, 17)
        Me.Label1_0.TabIndex = 21
        Me.Label1_0.Tag = "21"
        Me.Label1_0.Text = "Settore 21"
        '
        'Label0_7
        '
        Me.Label0_7.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label0_7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label0_7.ForeColor = System.Drawing.Color.White
        Me.Label0_7.Location = New System.Drawing.Point(12, 173)
        Me.Label0_7.Name = "Label0_7"
        Me.Label0_7.Size = New System.Drawing.Size(67, 17)
        Me.Label0_7.TabIndex = 18
        Me.Label0_7.Tag = "21"
        Me.Label0_7.Text = "Settore 18"
        '
        'Label0_6
        '
        Me.Label0_6.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label0_6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label0_6.ForeColor = System.Drawing.Color.White
        Me.Label0_6.Location = New System.Drawing.Point(12, 152)
        Me.Label0_6.Name = "Label0_6"
        Me.Label0_6.Size = New System.Drawing.Size(67, 17)
        Me.Label0_6.TabIndex = 17
        Me.Label0_6.Tag = "21"
        Me.Label0_6.Text = "Settore 17"
        '
        'Label0_5
        '
        Me.Label0_5.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label0_5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label0_5.ForeColor = System.Drawing.Color.White
        Me.Label0_5.Location = New System.Drawing.Point(12, 131)
        Me.Label0_5.Name = "Label0_5"
        Me.Label0_5.Size = New System.Drawing.Size(67, 17)
        Me.Label0_5.TabIndex = 16
        Me.Label0_5.Tag = "21"
        Me.Label0_5.Text = "Settore 16"
        '
        'Label0_4
        '
        Me.Label0_4.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label0_4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label0_4.ForeColor = System.Drawing.Color.White
        Me.Label0_4.Location = New System.Drawing.Point(12, 110)
        Me.Label0_4.Name = "Label0_4"
        Me.Label0_4.Size = New System.Drawing.Size(67, 17)
        Me.Label0_4.TabIndex = 15
        Me.Label0_4.Tag = "21"
        Me.Label0_4.Text = "Settore 15"
        '
        'Label0_3
        '
        Me.Label0_3.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label0_3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label0_3.ForeColor = System.Drawing.Color.White
        Me.Label0_3.Location = New System.Drawing.Point(12, 89)
        Me.Label0_3.Name = "Label0_3"
        Me.Label0_3.Size = New System.Drawing.Size(67, 17)
        Me.Label0_3.TabIndex = 14
        Me.Label0_3.Tag = "21"
        Me.Label0_3.Text = "Settore 14"
        '
        'Label0_2
        '
        Me.Label0_2.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label0_2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label0_2.ForeColor = System.Drawing.Color.White
        Me.Label0_2.Location = New System.Drawing.Point(12, 68)
        Me.Label0_2.Name = "Label0_2"
        Me.Label0_2.Size = New System.Drawing.Size(67, 17)
        Me.Label0_2.TabIndex = 13
        Me.Label0_2.Tag = "21"
        Me.Label0_2.Text = "Settore 13"
        '
        'Label0_1
        '
        Me.Label0_1.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label0_1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label0_1.ForeColor = System.Drawing.Color.White
        Me.Label0_1.Location = New System.Drawing.Point(12, 47)
        Me.Label0_1.Name = "Label0_1"
        Me.Label0_1.Size = New System.Drawing.Size(67, 17)
        Me.Label0_1.TabIndex = 12
        Me.Label0_1.Tag = "21"
        Me.Label0_1.Text = "Settore 12"
        '
        'Label0_0
        '
        Me.Label0_0.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label0_0.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label0_0.ForeColor = System.Drawing.Color.White
        Me.Label0_0.Location = New System.Drawing.Point(12, 26)
        Me.Label0_0.Name = "Label0_0"
        Me.Label0_0.Size = New System.Drawing.Size(67, 17)
        Me.Label0_0.TabIndex = 11
        Me.Label0_0.Tag = "21"
        Me.Label0_0.Text = "Settore 11"
        '
        'Timer1
        '
        Me.Timer1.Interval = 50
        '
        'FrmDecontatori
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(673, 502)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Slabel0)
        Me.Controls.Add(Me.Slabel1)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "FrmDecontatori"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = "1"
        Me.Text = "Decontatori"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabControl2.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        CType(Me.ENAB_1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.ENAB_0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.Group_Dec_8.ResumeLayout(False)
        Me.Group_Dec_8.PerformLayout()
        Me.Group_Dec_7.ResumeLayout(False)
        Me.Group_Dec_7.PerformLayout()
        Me.Group_Dec_6.ResumeLayout(False)
        Me.Group_Dec_6.PerformLayout()
        Me.Group_Dec_5.ResumeLayout(False)
        Me.Group_Dec_5.PerformLayout()
        Me.Group_Dec_4.ResumeLayout(False)
        Me.Group_Dec_4.PerformLayout()
        Me.Group_Dec_3.ResumeLayout(False)
        Me.Group_Dec_3.PerformLayout()
        Me.Group_Dec_2.ResumeLayout(False)
        Me.Group_Dec_2.PerformLayout()
        Me.Group_Dec_1.ResumeLayout(False)
        Me.Group_Dec_1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.ENAB_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ENAB_2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
