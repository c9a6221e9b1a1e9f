Partial Class FrmConfCaldo
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmConfCaldo))
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.TextBox4_4 = New System.Windows.Forms.TextBox
        Me.TextBox4_3 = New System.Windows.Forms.TextBox
        Me.TextBox4_2 = New System.Windows.Forms.TextBox
        Me.TextBox4_1 = New System.Windows.Forms.TextBox
        Me.TextBox4_0 = New System.Windows.Forms.TextBox
        Me.HScrollBar4_4 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar4_3 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar4_2 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar4_1 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar4_0 = New System.Windows.Forms.HScrollBar
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.HScrollBar2 = New System.Windows.Forms.HScrollBar
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.HScrollBar3 = New System.Windows.Forms.HScrollBar
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.TextBox7_4 = New System.Windows.Forms.TextBox
        Me.TextBox7_3 = New System.Windows.Forms.TextBox
        Me.TextBox7_2 = New System.Windows.Forms.TextBox
        Me.TextBox7_1 = New System.Windows.Forms.TextBox
        Me.TextBox7_0 = New System.Windows.Forms.TextBox
        Me.HScrollBar7_4 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar7_3 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar7_2 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar7_1 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar7_0 = New System.Windows.Forms.HScrollBar
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.ENABL_14 = New System.Windows.Forms.Label
        Me.ENAB_14 = New System.Windows.Forms.NumericUpDown
        Me.Label2 = New System.Windows.Forms.Label
        Me.ENABL_13 = New System.Windows.Forms.Label
        Me.ENAB_13 = New System.Windows.Forms.NumericUpDown
        Me.Label1 = New System.Windows.Forms.Label
        Me.ENABL_12 = New System.Windows.Forms.Label
        Me.ENAB_12 = New System.Windows.Forms.NumericUpDown
        Me.ENABL_4 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.ENAB_4 = New System.Windows.Forms.NumericUpDown
        Me.Label10 = New System.Windows.Forms.Label
        Me.ENABL_7 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.ENABL_9 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.ENAB_7 = New System.Windows.Forms.NumericUpDown
        Me.Label17 = New System.Windows.Forms.Label
        Me.ENABL_8 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.ENABL_10 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.ENAB_8 = New System.Windows.Forms.NumericUpDown
        Me.Label9 = New System.Windows.Forms.Label
        Me.ENABL_11 = New System.Windows.Forms.Label
        Me.ENAB_9 = New System.Windows.Forms.NumericUpDown
        Me.Label16 = New System.Windows.Forms.Label
        Me.ENAB_10 = New System.Windows.Forms.NumericUpDown
        Me.Label11 = New System.Windows.Forms.Label
        Me.ENAB_11 = New System.Windows.Forms.NumericUpDown
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.ENABL_6 = New System.Windows.Forms.Label
        Me.ENABL_5 = New System.Windows.Forms.Label
        Me.ENAB_5 = New System.Windows.Forms.NumericUpDown
        Me.ENABL_3 = New System.Windows.Forms.Label
        Me.ENAB_3 = New System.Windows.Forms.NumericUpDown
        Me.ENABL_1 = New System.Windows.Forms.Label
        Me.ENABL_2 = New System.Windows.Forms.Label
        Me.ENAB_1 = New System.Windows.Forms.NumericUpDown
        Me.ENAB_2 = New System.Windows.Forms.NumericUpDown
        Me.ENABL_0 = New System.Windows.Forms.Label
        Me.ENAB_6 = New System.Windows.Forms.NumericUpDown
        Me.ENAB_0 = New System.Windows.Forms.NumericUpDown
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.TextBox5_4 = New System.Windows.Forms.TextBox
        Me.TextBox5_3 = New System.Windows.Forms.TextBox
        Me.TextBox5_2 = New System.Windows.Forms.TextBox
        Me.TextBox5_1 = New System.Windows.Forms.TextBox
        Me.TextBox5_0 = New System.Windows.Forms.TextBox
        Me.HScrollBar5_4 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar5_3 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar5_2 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar5_1 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar5_0 = New System.Windows.Forms.HScrollBar
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.TextBox3_4 = New System.Windows.Forms.TextBox
        Me.TextBox3_3 = New System.Windows.Forms.TextBox
        Me.TextBox3_2 = New System.Windows.Forms.TextBox
        Me.TextBox3_1 = New System.Windows.Forms.TextBox
        Me.TextBox3_0 = New System.Windows.Forms.TextBox
        Me.HScrollBar3_4 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar3_3 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar3_2 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar3_1 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar3_0 = New System.Windows.Forms.HScrollBar
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.TextBox2_4 = New System.Windows.Forms.TextBox
        Me.TextBox2_3 = New System.Windows.Forms.TextBox
        Me.TextBox2_2 = New System.Windows.Forms.TextBox
        Me.TextBox2_1 = New System.Windows.Forms.TextBox
        Me.TextBox2_0 = New System.Windows.Forms.TextBox
        Me.HScrollBar2_4 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar2_3 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar2_2 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar2_1 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar2_0 = New System.Windows.Forms.HScrollBar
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
        Me.Slabel0 = New System.Windows.Forms.Label
        Me.Slabel1 = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.RadioButton3 = New System.Windows.Forms.RadioButton
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.RadioButton0 = New System.Windows.Forms.RadioButton
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        CType(Me.ENAB_14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ENAB_13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ENAB_12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ENAB_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ENAB_7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ENAB_8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ENAB_9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ENAB_10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ENAB_11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ENAB_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ENAB_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ENAB_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ENAB_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ENAB_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ENAB_0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.TextBox4_4)
        Me.GroupBox4.Controls.Add(Me.TextBox4_3)
        Me.GroupBox4.Controls.Add(Me.TextBox4_2)
        Me.GroupBox4.Controls.Add(Me.TextBox4_1)
        Me.GroupBox4.Controls.Add(Me.TextBox4_0)
        Me.GroupBox4.Controls.Add(Me.HScrollBar4_4)
        Me.GroupBox4.Controls.Add(Me.HScrollBar4_3)
        Me.GroupBox4.Controls.Add(Me.HScrollBar4_2)
        Me.GroupBox4.Controls.Add(Me.HScrollBar4_1)
        Me.GroupBox4.Controls.Add(Me.HScrollBar4_0)
        Me.GroupBox4.Location = New System.Drawing.Point(327, 12)
        Me.GroupBox4.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Padding = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.GroupBox4.Size = New System.Drawing.Size(134, 166)
        Me.GroupBox4.TabIndex = 251
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Tag = "13"
        Me.GroupBox4.Text = "EV - 3° Polvere"
        '
        'TextBox4_4
        '
        Me.TextBox4_4.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox4_4.Location = New System.Drawing.Point(72, 130)
        Me.TextBox4_4.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox4_4.Name = "TextBox4_4"
        Me.TextBox4_4.ReadOnly = True
        Me.TextBox4_4.Size = New System.Drawing.Size(51, 20)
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
        Me.TextBox4_3.Size = New System.Drawing.Size(51, 20)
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
        Me.TextBox4_2.Size = New System.Drawing.Size(51, 20)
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
        Me.TextBox4_1.Size = New System.Drawing.Size(51, 20)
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
        Me.TextBox4_0.Size = New System.Drawing.Size(51, 20)
        Me.TextBox4_0.TabIndex = 194
        Me.TextBox4_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HScrollBar4_4
        '
        Me.HScrollBar4_4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar4_4.LargeChange = 1
        Me.HScrollBar4_4.Location = New System.Drawing.Point(12, 131)
        Me.HScrollBar4_4.Maximum = 6
        Me.HScrollBar4_4.Name = "HScrollBar4_4"
        Me.HScrollBar4_4.Size = New System.Drawing.Size(55, 21)
        Me.HScrollBar4_4.TabIndex = 180
        '
        'HScrollBar4_3
        '
        Me.HScrollBar4_3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar4_3.LargeChange = 1
        Me.HScrollBar4_3.Location = New System.Drawing.Point(12, 103)
        Me.HScrollBar4_3.Maximum = 6
        Me.HScrollBar4_3.Name = "HScrollBar4_3"
        Me.HScrollBar4_3.Size = New System.Drawing.Size(55, 21)
        Me.HScrollBar4_3.TabIndex = 190
        '
        'HScrollBar4_2
        '
        Me.HScrollBar4_2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar4_2.LargeChange = 1
        Me.HScrollBar4_2.Location = New System.Drawing.Point(12, 75)
        Me.HScrollBar4_2.Maximum = 6
        Me.HScrollBar4_2.Name = "HScrollBar4_2"
        Me.HScrollBar4_2.Size = New System.Drawing.Size(55, 21)
        Me.HScrollBar4_2.TabIndex = 189
        '
        'HScrollBar4_1
        '
        Me.HScrollBar4_1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar4_1.LargeChange = 1
        Me.HScrollBar4_1.Location = New System.Drawing.Point(11, 45)
        Me.HScrollBar4_1.Maximum = 6
        Me.HScrollBar4_1.Name = "HScrollBar4_1"
        Me.HScrollBar4_1.Size = New System.Drawing.Size(55, 21)
        Me.HScrollBar4_1.TabIndex = 188
        '
        'HScrollBar4_0
        '
        Me.HScrollBar4_0.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar4_0.LargeChange = 1
        Me.HScrollBar4_0.Location = New System.Drawing.Point(12, 18)
        Me.HScrollBar4_0.Maximum = 6
        Me.HScrollBar4_0.Name = "HScrollBar4_0"
        Me.HScrollBar4_0.Size = New System.Drawing.Size(55, 21)
        Me.HScrollBar4_0.TabIndex = 187
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Label3)
        Me.GroupBox8.Controls.Add(Me.Label4)
        Me.GroupBox8.Controls.Add(Me.TextBox2)
        Me.GroupBox8.Controls.Add(Me.HScrollBar2)
        Me.GroupBox8.Controls.Add(Me.TextBox3)
        Me.GroupBox8.Controls.Add(Me.HScrollBar3)
        Me.GroupBox8.Location = New System.Drawing.Point(579, 327)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(196, 108)
        Me.GroupBox8.TabIndex = 255
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Tag = "19"
        Me.GroupBox8.Text = "Tempo Pompa"
        '
        'Label3
        '
        Me.Label3.AutoEllipsis = True
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(9, 51)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(28, 13)
        Me.Label3.TabIndex = 246
        Me.Label3.Tag = ""
        Me.Label3.Text = "OFF"
        '
        'Label4
        '
        Me.Label4.AutoEllipsis = True
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(9, 24)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(45, 13)
        Me.Label4.TabIndex = 245
        Me.Label4.Tag = ""
        Me.Label4.Text = "START"
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox2.Location = New System.Drawing.Point(134, 21)
        Me.TextBox2.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(51, 20)
        Me.TextBox2.TabIndex = 244
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HScrollBar2
        '
        Me.HScrollBar2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar2.Location = New System.Drawing.Point(74, 21)
        Me.HScrollBar2.Maximum = 255
        Me.HScrollBar2.Name = "HScrollBar2"
        Me.HScrollBar2.Size = New System.Drawing.Size(55, 21)
        Me.HScrollBar2.TabIndex = 243
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox3.Location = New System.Drawing.Point(134, 48)
        Me.TextBox3.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.Size = New System.Drawing.Size(51, 20)
        Me.TextBox3.TabIndex = 242
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HScrollBar3
        '
        Me.HScrollBar3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar3.Location = New System.Drawing.Point(74, 48)
        Me.HScrollBar3.Maximum = 255
        Me.HScrollBar3.Name = "HScrollBar3"
        Me.HScrollBar3.Size = New System.Drawing.Size(55, 21)
        Me.HScrollBar3.TabIndex = 241
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.TextBox7_4)
        Me.GroupBox6.Controls.Add(Me.TextBox7_3)
        Me.GroupBox6.Controls.Add(Me.TextBox7_2)
        Me.GroupBox6.Controls.Add(Me.TextBox7_1)
        Me.GroupBox6.Controls.Add(Me.TextBox7_0)
        Me.GroupBox6.Controls.Add(Me.HScrollBar7_4)
        Me.GroupBox6.Controls.Add(Me.HScrollBar7_3)
        Me.GroupBox6.Controls.Add(Me.HScrollBar7_2)
        Me.GroupBox6.Controls.Add(Me.HScrollBar7_1)
        Me.GroupBox6.Controls.Add(Me.HScrollBar7_0)
        Me.GroupBox6.Location = New System.Drawing.Point(641, 12)
        Me.GroupBox6.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Padding = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.GroupBox6.Size = New System.Drawing.Size(134, 166)
        Me.GroupBox6.TabIndex = 254
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Tag = "21"
        Me.GroupBox6.Text = "Tempo Pausa F. "
        '
        'TextBox7_4
        '
        Me.TextBox7_4.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox7_4.Location = New System.Drawing.Point(72, 130)
        Me.TextBox7_4.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox7_4.Name = "TextBox7_4"
        Me.TextBox7_4.ReadOnly = True
        Me.TextBox7_4.Size = New System.Drawing.Size(51, 20)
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
        Me.TextBox7_3.Size = New System.Drawing.Size(51, 20)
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
        Me.TextBox7_2.Size = New System.Drawing.Size(51, 20)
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
        Me.TextBox7_1.Size = New System.Drawing.Size(51, 20)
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
        Me.TextBox7_0.Size = New System.Drawing.Size(51, 20)
        Me.TextBox7_0.TabIndex = 194
        Me.TextBox7_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HScrollBar7_4
        '
        Me.HScrollBar7_4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar7_4.Location = New System.Drawing.Point(12, 131)
        Me.HScrollBar7_4.Maximum = 255
        Me.HScrollBar7_4.Name = "HScrollBar7_4"
        Me.HScrollBar7_4.Size = New System.Drawing.Size(55, 21)
        Me.HScrollBar7_4.TabIndex = 180
        '
        'HScrollBar7_3
        '
        Me.HScrollBar7_3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar7_3.Location = New System.Drawing.Point(12, 103)
        Me.HScrollBar7_3.Maximum = 255
        Me.HScrollBar7_3.Name = "HScrollBar7_3"
        Me.HScrollBar7_3.Size = New System.Drawing.Size(55, 21)
        Me.HScrollBar7_3.TabIndex = 190
        '
        'HScrollBar7_2
        '
        Me.HScrollBar7_2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar7_2.Location = New System.Drawing.Point(12, 75)
        Me.HScrollBar7_2.Maximum = 255
        Me.HScrollBar7_2.Name = "HScrollBar7_2"
        Me.HScrollBar7_2.Size = New System.Drawing.Size(55, 21)
        Me.HScrollBar7_2.TabIndex = 189
        '
        'HScrollBar7_1
        '
        Me.HScrollBar7_1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar7_1.Location = New System.Drawing.Point(11, 45)
        Me.HScrollBar7_1.Maximum = 255
        Me.HScrollBar7_1.Name = "HScrollBar7_1"
        Me.HScrollBar7_1.Size = New System.Drawing.Size(55, 21)
        Me.HScrollBar7_1.TabIndex = 188
        '
        'HScrollBar7_0
        '
        Me.HScrollBar7_0.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar7_0.Location = New System.Drawing.Point(12, 18)
        Me.HScrollBar7_0.Maximum = 255
        Me.HScrollBar7_0.Name = "HScrollBar7_0"
        Me.HScrollBar7_0.Size = New System.Drawing.Size(55, 21)
        Me.HScrollBar7_0.TabIndex = 187
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Label6)
        Me.GroupBox7.Controls.Add(Me.ENABL_14)
        Me.GroupBox7.Controls.Add(Me.ENAB_14)
        Me.GroupBox7.Controls.Add(Me.Label2)
        Me.GroupBox7.Controls.Add(Me.ENABL_13)
        Me.GroupBox7.Controls.Add(Me.ENAB_13)
        Me.GroupBox7.Controls.Add(Me.Label1)
        Me.GroupBox7.Controls.Add(Me.ENABL_12)
        Me.GroupBox7.Controls.Add(Me.ENAB_12)
        Me.GroupBox7.Controls.Add(Me.ENABL_4)
        Me.GroupBox7.Controls.Add(Me.Label13)
        Me.GroupBox7.Controls.Add(Me.ENAB_4)
        Me.GroupBox7.Controls.Add(Me.Label10)
        Me.GroupBox7.Controls.Add(Me.ENABL_7)
        Me.GroupBox7.Controls.Add(Me.Label22)
        Me.GroupBox7.Controls.Add(Me.ENABL_9)
        Me.GroupBox7.Controls.Add(Me.Label14)
        Me.GroupBox7.Controls.Add(Me.ENAB_7)
        Me.GroupBox7.Controls.Add(Me.Label17)
        Me.GroupBox7.Controls.Add(Me.ENABL_8)
        Me.GroupBox7.Controls.Add(Me.Label8)
        Me.GroupBox7.Controls.Add(Me.ENABL_10)
        Me.GroupBox7.Controls.Add(Me.Label5)
        Me.GroupBox7.Controls.Add(Me.ENAB_8)
        Me.GroupBox7.Controls.Add(Me.Label9)
        Me.GroupBox7.Controls.Add(Me.ENABL_11)
        Me.GroupBox7.Controls.Add(Me.ENAB_9)
        Me.GroupBox7.Controls.Add(Me.Label16)
        Me.GroupBox7.Controls.Add(Me.ENAB_10)
        Me.GroupBox7.Controls.Add(Me.Label11)
        Me.GroupBox7.Controls.Add(Me.ENAB_11)
        Me.GroupBox7.Controls.Add(Me.Label15)
        Me.GroupBox7.Controls.Add(Me.Label12)
        Me.GroupBox7.Controls.Add(Me.ENABL_6)
        Me.GroupBox7.Controls.Add(Me.ENABL_5)
        Me.GroupBox7.Controls.Add(Me.ENAB_5)
        Me.GroupBox7.Controls.Add(Me.ENABL_3)
        Me.GroupBox7.Controls.Add(Me.ENAB_3)
        Me.GroupBox7.Controls.Add(Me.ENABL_1)
        Me.GroupBox7.Controls.Add(Me.ENABL_2)
        Me.GroupBox7.Controls.Add(Me.ENAB_1)
        Me.GroupBox7.Controls.Add(Me.ENAB_2)
        Me.GroupBox7.Controls.Add(Me.ENABL_0)
        Me.GroupBox7.Controls.Add(Me.ENAB_6)
        Me.GroupBox7.Controls.Add(Me.ENAB_0)
        Me.GroupBox7.Location = New System.Drawing.Point(13, 184)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(417, 251)
        Me.GroupBox7.TabIndex = 253
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Tag = "2"
        Me.GroupBox7.Text = "Abilitazioni"
        '
        'Label6
        '
        Me.Label6.AutoEllipsis = True
        Me.Label6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(12, 167)
        Me.Label6.Margin = New System.Windows.Forms.Padding(3, 7, 3, 7)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(137, 15)
        Me.Label6.TabIndex = 284
        Me.Label6.Tag = ""
        Me.Label6.Text = "MUG"
        '
        'ENABL_14
        '
        Me.ENABL_14.BackColor = System.Drawing.Color.White
        Me.ENABL_14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ENABL_14.Location = New System.Drawing.Point(154, 164)
        Me.ENABL_14.Name = "ENABL_14"
        Me.ENABL_14.Size = New System.Drawing.Size(36, 20)
        Me.ENABL_14.TabIndex = 286
        Me.ENABL_14.Text = "Off"
        Me.ENABL_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ENAB_14
        '
        Me.ENAB_14.Location = New System.Drawing.Point(154, 164)
        Me.ENAB_14.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ENAB_14.Name = "ENAB_14"
        Me.ENAB_14.Size = New System.Drawing.Size(52, 20)
        Me.ENAB_14.TabIndex = 285
        '
        'Label2
        '
        Me.Label2.AutoEllipsis = True
        Me.Label2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(228, 194)
        Me.Label2.Margin = New System.Windows.Forms.Padding(3, 7, 3, 7)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(122, 15)
        Me.Label2.TabIndex = 281
        Me.Label2.Tag = ""
        Me.Label2.Text = "Touch"
        '
        'ENABL_13
        '
        Me.ENABL_13.BackColor = System.Drawing.Color.White
        Me.ENABL_13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ENABL_13.Location = New System.Drawing.Point(356, 191)
        Me.ENABL_13.Name = "ENABL_13"
        Me.ENABL_13.Size = New System.Drawing.Size(36, 20)
        Me.ENABL_13.TabIndex = 283
        Me.ENABL_13.Text = "Off"
        Me.ENABL_13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ENAB_13
        '
        Me.ENAB_13.Location = New System.Drawing.Point(356, 191)
        Me.ENAB_13.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ENAB_13.Name = "ENAB_13"
        Me.ENAB_13.Size = New System.Drawing.Size(52, 20)
        Me.ENAB_13.TabIndex = 282
        '
        'Label1
        '
        Me.Label1.AutoEllipsis = True
        Me.Label1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(228, 166)
        Me.Label1.Margin = New System.Windows.Forms.Padding(3, 7, 3, 7)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(122, 15)
        Me.Label1.TabIndex = 278
        Me.Label1.Tag = "26"
        Me.Label1.Text = "Gaia doppia caldaia"
        '
        'ENABL_12
        '
        Me.ENABL_12.BackColor = System.Drawing.Color.White
        Me.ENABL_12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ENABL_12.Location = New System.Drawing.Point(356, 163)
        Me.ENABL_12.Name = "ENABL_12"
        Me.ENABL_12.Size = New System.Drawing.Size(36, 20)
        Me.ENABL_12.TabIndex = 280
        Me.ENABL_12.Text = "Off"
        Me.ENABL_12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ENAB_12
        '
        Me.ENAB_12.Location = New System.Drawing.Point(356, 163)
        Me.ENAB_12.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ENAB_12.Name = "ENAB_12"
        Me.ENAB_12.Size = New System.Drawing.Size(52, 20)
        Me.ENAB_12.TabIndex = 279
        '
        'ENABL_4
        '
        Me.ENABL_4.BackColor = System.Drawing.Color.White
        Me.ENABL_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ENABL_4.Location = New System.Drawing.Point(154, 218)
        Me.ENABL_4.Name = "ENABL_4"
        Me.ENABL_4.Size = New System.Drawing.Size(36, 20)
        Me.ENABL_4.TabIndex = 277
        Me.ENABL_4.Text = "Off"
        Me.ENABL_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.AutoEllipsis = True
        Me.Label13.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(12, 32)
        Me.Label13.Margin = New System.Windows.Forms.Padding(3, 7, 3, 7)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(137, 15)
        Me.Label13.TabIndex = 119
        Me.Label13.Tag = "3"
        Me.Label13.Text = "Serbatoio Autonomo"
        '
        'ENAB_4
        '
        Me.ENAB_4.Location = New System.Drawing.Point(154, 218)
        Me.ENAB_4.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ENAB_4.Name = "ENAB_4"
        Me.ENAB_4.Size = New System.Drawing.Size(52, 20)
        Me.ENAB_4.TabIndex = 276
        '
        'Label10
        '
        Me.Label10.AutoEllipsis = True
        Me.Label10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(12, 59)
        Me.Label10.Margin = New System.Windows.Forms.Padding(3, 7, 3, 7)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(137, 15)
        Me.Label10.TabIndex = 116
        Me.Label10.Tag = "4"
        Me.Label10.Text = "Zucchero Espresso"
        '
        'ENABL_7
        '
        Me.ENABL_7.BackColor = System.Drawing.Color.White
        Me.ENABL_7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ENABL_7.Location = New System.Drawing.Point(355, 28)
        Me.ENABL_7.Name = "ENABL_7"
        Me.ENABL_7.Size = New System.Drawing.Size(36, 20)
        Me.ENABL_7.TabIndex = 275
        Me.ENABL_7.Text = "Off"
        Me.ENABL_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label22
        '
        Me.Label22.AutoEllipsis = True
        Me.Label22.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(228, 139)
        Me.Label22.Margin = New System.Windows.Forms.Padding(3, 7, 3, 7)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(122, 15)
        Me.Label22.TabIndex = 253
        Me.Label22.Tag = "25"
        Me.Label22.Text = "Energy saving"
        '
        'ENABL_9
        '
        Me.ENABL_9.BackColor = System.Drawing.Color.White
        Me.ENABL_9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ENABL_9.Location = New System.Drawing.Point(355, 82)
        Me.ENABL_9.Name = "ENABL_9"
        Me.ENABL_9.Size = New System.Drawing.Size(36, 20)
        Me.ENABL_9.TabIndex = 267
        Me.ENABL_9.Text = "Off"
        Me.ENABL_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.AutoEllipsis = True
        Me.Label14.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(12, 86)
        Me.Label14.Margin = New System.Windows.Forms.Padding(3, 7, 3, 7)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(137, 15)
        Me.Label14.TabIndex = 120
        Me.Label14.Tag = "5"
        Me.Label14.Text = "Sempre Bicchiere"
        '
        'ENAB_7
        '
        Me.ENAB_7.Location = New System.Drawing.Point(355, 28)
        Me.ENAB_7.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ENAB_7.Name = "ENAB_7"
        Me.ENAB_7.Size = New System.Drawing.Size(52, 20)
        Me.ENAB_7.TabIndex = 274
        '
        'Label17
        '
        Me.Label17.AutoEllipsis = True
        Me.Label17.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(228, 112)
        Me.Label17.Margin = New System.Windows.Forms.Padding(3, 7, 3, 7)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(122, 15)
        Me.Label17.TabIndex = 252
        Me.Label17.Tag = "24"
        Me.Label17.Text = "Doppia caldaia"
        '
        'ENABL_8
        '
        Me.ENABL_8.BackColor = System.Drawing.Color.White
        Me.ENABL_8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ENABL_8.Location = New System.Drawing.Point(355, 55)
        Me.ENABL_8.Name = "ENABL_8"
        Me.ENABL_8.Size = New System.Drawing.Size(36, 20)
        Me.ENABL_8.TabIndex = 273
        Me.ENABL_8.Text = "Off"
        Me.ENABL_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.AutoEllipsis = True
        Me.Label8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(12, 113)
        Me.Label8.Margin = New System.Windows.Forms.Padding(3, 7, 3, 7)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(137, 15)
        Me.Label8.TabIndex = 43
        Me.Label8.Tag = "6"
        Me.Label8.Text = "Gestione Bicchieri"
        '
        'ENABL_10
        '
        Me.ENABL_10.BackColor = System.Drawing.Color.White
        Me.ENABL_10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ENABL_10.Location = New System.Drawing.Point(355, 109)
        Me.ENABL_10.Name = "ENABL_10"
        Me.ENABL_10.Size = New System.Drawing.Size(36, 20)
        Me.ENABL_10.TabIndex = 269
        Me.ENABL_10.Text = "Off"
        Me.ENABL_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.AutoEllipsis = True
        Me.Label5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(228, 85)
        Me.Label5.Margin = New System.Windows.Forms.Padding(3, 7, 3, 7)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(122, 15)
        Me.Label5.TabIndex = 248
        Me.Label5.Tag = "23"
        Me.Label5.Text = "EV. Contemporanee"
        '
        'ENAB_8
        '
        Me.ENAB_8.Location = New System.Drawing.Point(355, 55)
        Me.ENAB_8.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ENAB_8.Name = "ENAB_8"
        Me.ENAB_8.Size = New System.Drawing.Size(52, 20)
        Me.ENAB_8.TabIndex = 272
        '
        'Label9
        '
        Me.Label9.AutoEllipsis = True
        Me.Label9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(12, 140)
        Me.Label9.Margin = New System.Windows.Forms.Padding(3, 7, 3, 7)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(137, 15)
        Me.Label9.TabIndex = 114
        Me.Label9.Tag = "7"
        Me.Label9.Text = "Sensore Bicchieri"
        '
        'ENABL_11
        '
        Me.ENABL_11.BackColor = System.Drawing.Color.White
        Me.ENABL_11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ENABL_11.Location = New System.Drawing.Point(355, 136)
        Me.ENABL_11.Name = "ENABL_11"
        Me.ENABL_11.Size = New System.Drawing.Size(36, 20)
        Me.ENABL_11.TabIndex = 271
        Me.ENABL_11.Text = "Off"
        Me.ENABL_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ENAB_9
        '
        Me.ENAB_9.Location = New System.Drawing.Point(355, 82)
        Me.ENAB_9.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ENAB_9.Name = "ENAB_9"
        Me.ENAB_9.Size = New System.Drawing.Size(52, 20)
        Me.ENAB_9.TabIndex = 266
        '
        'Label16
        '
        Me.Label16.AutoEllipsis = True
        Me.Label16.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(228, 58)
        Me.Label16.Margin = New System.Windows.Forms.Padding(3, 7, 3, 7)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(122, 15)
        Me.Label16.TabIndex = 122
        Me.Label16.Tag = "11"
        Me.Label16.Text = "Paletta Dopo"
        '
        'ENAB_10
        '
        Me.ENAB_10.Location = New System.Drawing.Point(355, 109)
        Me.ENAB_10.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ENAB_10.Name = "ENAB_10"
        Me.ENAB_10.Size = New System.Drawing.Size(52, 20)
        Me.ENAB_10.TabIndex = 268
        '
        'Label11
        '
        Me.Label11.AutoEllipsis = True
        Me.Label11.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(12, 194)
        Me.Label11.Margin = New System.Windows.Forms.Padding(3, 7, 3, 7)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(137, 15)
        Me.Label11.TabIndex = 117
        Me.Label11.Tag = "8"
        Me.Label11.Text = "Gestione Braccio"
        '
        'ENAB_11
        '
        Me.ENAB_11.Location = New System.Drawing.Point(355, 136)
        Me.ENAB_11.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ENAB_11.Name = "ENAB_11"
        Me.ENAB_11.Size = New System.Drawing.Size(52, 20)
        Me.ENAB_11.TabIndex = 270
        '
        'Label15
        '
        Me.Label15.AutoEllipsis = True
        Me.Label15.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(228, 31)
        Me.Label15.Margin = New System.Windows.Forms.Padding(3, 7, 3, 7)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(122, 15)
        Me.Label15.TabIndex = 121
        Me.Label15.Tag = "10"
        Me.Label15.Text = "Sempre Paletta"
        '
        'Label12
        '
        Me.Label12.AutoEllipsis = True
        Me.Label12.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(12, 221)
        Me.Label12.Margin = New System.Windows.Forms.Padding(3, 7, 3, 7)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(137, 15)
        Me.Label12.TabIndex = 118
        Me.Label12.Tag = "9"
        Me.Label12.Text = "Gestione Paletta"
        '
        'ENABL_6
        '
        Me.ENABL_6.BackColor = System.Drawing.Color.White
        Me.ENABL_6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ENABL_6.Location = New System.Drawing.Point(154, 83)
        Me.ENABL_6.Name = "ENABL_6"
        Me.ENABL_6.Size = New System.Drawing.Size(36, 20)
        Me.ENABL_6.TabIndex = 259
        Me.ENABL_6.Text = "Off"
        Me.ENABL_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ENABL_5
        '
        Me.ENABL_5.BackColor = System.Drawing.Color.White
        Me.ENABL_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ENABL_5.Location = New System.Drawing.Point(154, 29)
        Me.ENABL_5.Name = "ENABL_5"
        Me.ENABL_5.Size = New System.Drawing.Size(36, 20)
        Me.ENABL_5.TabIndex = 255
        Me.ENABL_5.Text = "Off"
        Me.ENABL_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ENAB_5
        '
        Me.ENAB_5.Location = New System.Drawing.Point(154, 29)
        Me.ENAB_5.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ENAB_5.Name = "ENAB_5"
        Me.ENAB_5.Size = New System.Drawing.Size(52, 20)
        Me.ENAB_5.TabIndex = 254
        '
        'ENABL_3
        '
        Me.ENABL_3.BackColor = System.Drawing.Color.White
        Me.ENABL_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ENABL_3.Location = New System.Drawing.Point(154, 191)
        Me.ENABL_3.Name = "ENABL_3"
        Me.ENABL_3.Size = New System.Drawing.Size(36, 20)
        Me.ENABL_3.TabIndex = 265
        Me.ENABL_3.Text = "Off"
        Me.ENABL_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ENAB_3
        '
        Me.ENAB_3.Location = New System.Drawing.Point(154, 191)
        Me.ENAB_3.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ENAB_3.Name = "ENAB_3"
        Me.ENAB_3.Size = New System.Drawing.Size(52, 20)
        Me.ENAB_3.TabIndex = 264
        '
        'ENABL_1
        '
        Me.ENABL_1.BackColor = System.Drawing.Color.White
        Me.ENABL_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ENABL_1.Location = New System.Drawing.Point(154, 137)
        Me.ENABL_1.Name = "ENABL_1"
        Me.ENABL_1.Size = New System.Drawing.Size(36, 20)
        Me.ENABL_1.TabIndex = 263
        Me.ENABL_1.Text = "Off"
        Me.ENABL_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ENABL_2
        '
        Me.ENABL_2.BackColor = System.Drawing.Color.White
        Me.ENABL_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ENABL_2.Location = New System.Drawing.Point(154, 56)
        Me.ENABL_2.Name = "ENABL_2"
        Me.ENABL_2.Size = New System.Drawing.Size(36, 20)
        Me.ENABL_2.TabIndex = 257
        Me.ENABL_2.Text = "Off"
        Me.ENABL_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ENAB_1
        '
        Me.ENAB_1.Location = New System.Drawing.Point(154, 137)
        Me.ENAB_1.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ENAB_1.Name = "ENAB_1"
        Me.ENAB_1.Size = New System.Drawing.Size(52, 20)
        Me.ENAB_1.TabIndex = 262
        '
        'ENAB_2
        '
        Me.ENAB_2.Location = New System.Drawing.Point(154, 56)
        Me.ENAB_2.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ENAB_2.Name = "ENAB_2"
        Me.ENAB_2.Size = New System.Drawing.Size(52, 20)
        Me.ENAB_2.TabIndex = 256
        '
        'ENABL_0
        '
        Me.ENABL_0.BackColor = System.Drawing.Color.White
        Me.ENABL_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ENABL_0.Location = New System.Drawing.Point(154, 110)
        Me.ENABL_0.Name = "ENABL_0"
        Me.ENABL_0.Size = New System.Drawing.Size(36, 20)
        Me.ENABL_0.TabIndex = 261
        Me.ENABL_0.Text = "Off"
        Me.ENABL_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ENAB_6
        '
        Me.ENAB_6.Location = New System.Drawing.Point(154, 83)
        Me.ENAB_6.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ENAB_6.Name = "ENAB_6"
        Me.ENAB_6.Size = New System.Drawing.Size(52, 20)
        Me.ENAB_6.TabIndex = 258
        '
        'ENAB_0
        '
        Me.ENAB_0.Location = New System.Drawing.Point(154, 110)
        Me.ENAB_0.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ENAB_0.Name = "ENAB_0"
        Me.ENAB_0.Size = New System.Drawing.Size(52, 20)
        Me.ENAB_0.TabIndex = 260
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.TextBox5_4)
        Me.GroupBox5.Controls.Add(Me.TextBox5_3)
        Me.GroupBox5.Controls.Add(Me.TextBox5_2)
        Me.GroupBox5.Controls.Add(Me.TextBox5_1)
        Me.GroupBox5.Controls.Add(Me.TextBox5_0)
        Me.GroupBox5.Controls.Add(Me.HScrollBar5_4)
        Me.GroupBox5.Controls.Add(Me.HScrollBar5_3)
        Me.GroupBox5.Controls.Add(Me.HScrollBar5_2)
        Me.GroupBox5.Controls.Add(Me.HScrollBar5_1)
        Me.GroupBox5.Controls.Add(Me.HScrollBar5_0)
        Me.GroupBox5.Location = New System.Drawing.Point(484, 12)
        Me.GroupBox5.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Padding = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.GroupBox5.Size = New System.Drawing.Size(134, 166)
        Me.GroupBox5.TabIndex = 252
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Tag = "20"
        Me.GroupBox5.Text = "EV-Mixer"
        '
        'TextBox5_4
        '
        Me.TextBox5_4.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox5_4.Location = New System.Drawing.Point(72, 130)
        Me.TextBox5_4.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox5_4.Name = "TextBox5_4"
        Me.TextBox5_4.ReadOnly = True
        Me.TextBox5_4.Size = New System.Drawing.Size(51, 20)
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
        Me.TextBox5_3.Size = New System.Drawing.Size(51, 20)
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
        Me.TextBox5_2.Size = New System.Drawing.Size(51, 20)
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
        Me.TextBox5_1.Size = New System.Drawing.Size(51, 20)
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
        Me.TextBox5_0.Size = New System.Drawing.Size(51, 20)
        Me.TextBox5_0.TabIndex = 194
        Me.TextBox5_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HScrollBar5_4
        '
        Me.HScrollBar5_4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar5_4.LargeChange = 1
        Me.HScrollBar5_4.Location = New System.Drawing.Point(12, 131)
        Me.HScrollBar5_4.Maximum = 4
        Me.HScrollBar5_4.Name = "HScrollBar5_4"
        Me.HScrollBar5_4.Size = New System.Drawing.Size(55, 21)
        Me.HScrollBar5_4.TabIndex = 180
        '
        'HScrollBar5_3
        '
        Me.HScrollBar5_3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar5_3.LargeChange = 1
        Me.HScrollBar5_3.Location = New System.Drawing.Point(12, 103)
        Me.HScrollBar5_3.Maximum = 4
        Me.HScrollBar5_3.Name = "HScrollBar5_3"
        Me.HScrollBar5_3.Size = New System.Drawing.Size(55, 21)
        Me.HScrollBar5_3.TabIndex = 190
        '
        'HScrollBar5_2
        '
        Me.HScrollBar5_2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar5_2.LargeChange = 1
        Me.HScrollBar5_2.Location = New System.Drawing.Point(12, 75)
        Me.HScrollBar5_2.Maximum = 4
        Me.HScrollBar5_2.Name = "HScrollBar5_2"
        Me.HScrollBar5_2.Size = New System.Drawing.Size(55, 21)
        Me.HScrollBar5_2.TabIndex = 189
        '
        'HScrollBar5_1
        '
        Me.HScrollBar5_1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar5_1.LargeChange = 1
        Me.HScrollBar5_1.Location = New System.Drawing.Point(11, 45)
        Me.HScrollBar5_1.Maximum = 4
        Me.HScrollBar5_1.Name = "HScrollBar5_1"
        Me.HScrollBar5_1.Size = New System.Drawing.Size(55, 21)
        Me.HScrollBar5_1.TabIndex = 188
        '
        'HScrollBar5_0
        '
        Me.HScrollBar5_0.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar5_0.LargeChange = 1
        Me.HScrollBar5_0.Location = New System.Drawing.Point(12, 18)
        Me.HScrollBar5_0.Maximum = 4
        Me.HScrollBar5_0.Name = "HScrollBar5_0"
        Me.HScrollBar5_0.Size = New System.Drawing.Size(55, 21)
        Me.HScrollBar5_0.TabIndex = 187
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.TextBox3_4)
        Me.GroupBox3.Controls.Add(Me.TextBox3_3)
        Me.GroupBox3.Controls.Add(Me.TextBox3_2)
        Me.GroupBox3.Controls.Add(Me.TextBox3_1)
        Me.GroupBox3.Controls.Add(Me.TextBox3_0)
        Me.GroupBox3.Controls.Add(Me.HScrollBar3_4)
        Me.GroupBox3.Controls.Add(Me.HScrollBar3_3)
        Me.GroupBox3.Controls.Add(Me.HScrollBar3_2)
        Me.GroupBox3.Controls.Add(Me.HScrollBar3_1)
        Me.GroupBox3.Controls.Add(Me.HScrollBar3_0)
        Me.GroupBox3.Location = New System.Drawing.Point(170, 12)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.GroupBox3.Size = New System.Drawing.Size(134, 166)
        Me.GroupBox3.TabIndex = 250
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Tag = "12"
        Me.GroupBox3.Text = "EV - 2° Polvere"
        '
        'TextBox3_4
        '
        Me.TextBox3_4.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox3_4.Location = New System.Drawing.Point(72, 130)
        Me.TextBox3_4.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox3_4.Name = "TextBox3_4"
        Me.TextBox3_4.ReadOnly = True
        Me.TextBox3_4.Size = New System.Drawing.Size(51, 20)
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
        Me.TextBox3_3.Size = New System.Drawing.Size(51, 20)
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
        Me.TextBox3_2.Size = New System.Drawing.Size(51, 20)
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
        Me.TextBox3_1.Size = New System.Drawing.Size(51, 20)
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
        Me.TextBox3_0.Size = New System.Drawing.Size(51, 20)
        Me.TextBox3_0.TabIndex = 194
        Me.TextBox3_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HScrollBar3_4
        '
        Me.HScrollBar3_4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar3_4.LargeChange = 1
        Me.HScrollBar3_4.Location = New System.Drawing.Point(12, 131)
        Me.HScrollBar3_4.Maximum = 6
        Me.HScrollBar3_4.Name = "HScrollBar3_4"
        Me.HScrollBar3_4.Size = New System.Drawing.Size(55, 21)
        Me.HScrollBar3_4.TabIndex = 180
        '
        'HScrollBar3_3
        '
        Me.HScrollBar3_3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar3_3.LargeChange = 1
        Me.HScrollBar3_3.Location = New System.Drawing.Point(12, 103)
        Me.HScrollBar3_3.Maximum = 6
        Me.HScrollBar3_3.Name = "HScrollBar3_3"
        Me.HScrollBar3_3.Size = New System.Drawing.Size(55, 21)
        Me.HScrollBar3_3.TabIndex = 190
        '
        'HScrollBar3_2
        '
        Me.HScrollBar3_2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar3_2.LargeChange = 1
        Me.HScrollBar3_2.Location = New System.Drawing.Point(12, 75)
        Me.HScrollBar3_2.Maximum = 6
        Me.HScrollBar3_2.Name = "HScrollBar3_2"
        Me.HScrollBar3_2.Size = New System.Drawing.Size(55, 21)
        Me.HScrollBar3_2.TabIndex = 189
        '
        'HScrollBar3_1
        '
        Me.HScrollBar3_1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar3_1.LargeChange = 1
        Me.HScrollBar3_1.Location = New System.Drawing.Point(11, 45)
        Me.HScrollBar3_1.Maximum = 6
        Me.HScrollBar3_1.Name = "HScrollBar3_1"
        Me.HScrollBar3_1.Size = New System.Drawing.Size(55, 21)
        Me.HScrollBar3_1.TabIndex = 188
        '
        'HScrollBar3_0
        '
        Me.HScrollBar3_0.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar3_0.LargeChange = 1
        Me.HScrollBar3_0.Location = New System.Drawing.Point(12, 18)
        Me.HScrollBar3_0.Maximum = 6
        Me.HScrollBar3_0.Name = "HScrollBar3_0"
        Me.HScrollBar3_0.Size = New System.Drawing.Size(55, 21)
        Me.HScrollBar3_0.TabIndex = 187
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.TextBox2_4)
        Me.GroupBox2.Controls.Add(Me.TextBox2_3)
        Me.GroupBox2.Controls.Add(Me.TextBox2_2)
        Me.GroupBox2.Controls.Add(Me.TextBox2_1)
        Me.GroupBox2.Controls.Add(Me.TextBox2_0)
        Me.GroupBox2.Controls.Add(Me.HScrollBar2_4)
        Me.GroupBox2.Controls.Add(Me.HScrollBar2_3)
        Me.GroupBox2.Controls.Add(Me.HScrollBar2_2)
        Me.GroupBox2.Controls.Add(Me.HScrollBar2_1)
        Me.GroupBox2.Controls.Add(Me.HScrollBar2_0)
        Me.GroupBox2.Location = New System.Drawing.Point(13, 12)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.GroupBox2.Size = New System.Drawing.Size(134, 166)
        Me.GroupBox2.TabIndex = 249
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Tag = "1"
        Me.GroupBox2.Text = "EV - 1° Polvere"
        '
        'TextBox2_4
        '
        Me.TextBox2_4.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox2_4.Location = New System.Drawing.Point(72, 130)
        Me.TextBox2_4.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox2_4.Name = "TextBox2_4"
        Me.TextBox2_4.ReadOnly = True
        Me.TextBox2_4.Size = New System.Drawing.Size(51, 20)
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
        Me.TextBox2_3.Size = New System.Drawing.Size(51, 20)
        Me.TextBox2_3.TabIndex = 197
        Me.TextBox2_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2_2
        '
        Me.TextBox2_2.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox2_2.Location = New System.Drawing.Point(72, 76)
        Me.TextBox2_2.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox2_2.Name = "TextBox2_2"
        Me.TextBox2_2.ReadOnly = True
        Me.TextBox2_2.Size = New System.Drawing.Size(51, 20)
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
        Me.TextBox2_1.Size = New System.Drawing.Size(51, 20)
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
        Me.TextBox2_0.Size = New System.Drawing.Size(51, 20)
        Me.TextBox2_0.TabIndex = 194
        Me.TextBox2_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HScrollBar2_4
        '
        Me.HScrollBar2_4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar2_4.LargeChange = 1
        Me.HScrollBar2_4.Location = New System.Drawing.Point(12, 131)
        Me.HScrollBar2_4.Maximum = 6
        Me.HScrollBar2_4.Name = "HScrollBar2_4"
        Me.HScrollBar2_4.Size = New System.Drawing.Size(55, 21)
        Me.HScrollBar2_4.TabIndex = 180
        '
        'HScrollBar2_3
        '
        Me.HScrollBar2_3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar2_3.LargeChange = 1
        Me.HScrollBar2_3.Location = New System.Drawing.Point(12, 103)
        Me.HScrollBar2_3.Maximum = 6
        Me.HScrollBar2_3.Name = "HScrollBar2_3"
        Me.HScrollBar2_3.Size = New System.Drawing.Size(55, 21)
        Me.HScrollBar2_3.TabIndex = 190
        '
        'HScrollBar2_2
        '
        Me.HScrollBar2_2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar2_2.LargeChange = 1
        Me.HScrollBar2_2.Location = New System.Drawing.Point(12, 75)
        Me.HScrollBar2_2.Maximum = 6
        Me.HScrollBar2_2.Name = "HScrollBar2_2"
        Me.HScrollBar2_2.Size = New System.Drawing.Size(55, 21)
        Me.HScrollBar2_2.TabIndex = 189
        '
        'HScrollBar2_1
        '
        Me.HScrollBar2_1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar2_1.LargeChange = 1
        Me.HScrollBar2_1.Location = New System.Drawing.Point(11, 45)
        Me.HScrollBar2_1.Maximum = 6
        Me.HScrollBar2_1.Name = "HScrollBar2_1"
        Me.HScrollBar2_1.Size = New System.Drawing.Size(55, 21)
        Me.HScrollBar2_1.TabIndex = 188
        '
        'HScrollBar2_0
        '
        Me.HScrollBar2_0.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar2_0.LargeChange = 1
        Me.HScrollBar2_0.Location = New System.Drawing.Point(12, 18)
        Me.HScrollBar2_0.Maximum = 6
        Me.HScrollBar2_0.Name = "HScrollBar2_0"
        Me.HScrollBar2_0.Size = New System.Drawing.Size(55, 21)
        Me.HScrollBar2_0.TabIndex = 187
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
        Me.GroupBox1.Location = New System.Drawing.Point(438, 184)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(337, 137)
        Me.GroupBox1.TabIndex = 248
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Tag = "14"
        Me.GroupBox1.Text = "Configurazioni Macchina"
        '
        'HScrollBar1_3
        '
        Me.HScrollBar1_3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar1_3.LargeChange = 1
        Me.HScrollBar1_3.Location = New System.Drawing.Point(214, 103)
        Me.HScrollBar1_3.Maximum = 7
        Me.HScrollBar1_3.Name = "HScrollBar1_3"
        Me.HScrollBar1_3.Size = New System.Drawing.Size(55, 21)
        Me.HScrollBar1_3.TabIndex = 207
        '
        'HScrollBar1_2
        '
        Me.HScrollBar1_2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar1_2.LargeChange = 1
        Me.HScrollBar1_2.Location = New System.Drawing.Point(214, 75)
        Me.HScrollBar1_2.Maximum = 7
        Me.HScrollBar1_2.Name = "HScrollBar1_2"
        Me.HScrollBar1_2.Size = New System.Drawing.Size(55, 21)
        Me.HScrollBar1_2.TabIndex = 206
        '
        'HScrollBar1_1
        '
        Me.HScrollBar1_1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar1_1.LargeChange = 1
        Me.HScrollBar1_1.Location = New System.Drawing.Point(214, 47)
        Me.HScrollBar1_1.Maximum = 5
        Me.HScrollBar1_1.Name = "HScrollBar1_1"
        Me.HScrollBar1_1.Size = New System.Drawing.Size(55, 21)
        Me.HScrollBar1_1.TabIndex = 205
        '
        'HScrollBar1_0
        '
        Me.HScrollBar1_0.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar1_0.LargeChange = 1
        Me.HScrollBar1_0.Location = New System.Drawing.Point(214, 19)
        Me.HScrollBar1_0.Maximum = 5
        Me.HScrollBar1_0.Name = "HScrollBar1_0"
        Me.HScrollBar1_0.Size = New System.Drawing.Size(55, 21)
        Me.HScrollBar1_0.TabIndex = 204
        '
        'TextBox1_0
        '
        Me.TextBox1_0.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1_0.Location = New System.Drawing.Point(275, 20)
        Me.TextBox1_0.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox1_0.Name = "TextBox1_0"
        Me.TextBox1_0.ReadOnly = True
        Me.TextBox1_0.Size = New System.Drawing.Size(51, 20)
        Me.TextBox1_0.TabIndex = 203
        Me.TextBox1_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1_1
        '
        Me.TextBox1_1.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1_1.Location = New System.Drawing.Point(275, 48)
        Me.TextBox1_1.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox1_1.Name = "TextBox1_1"
        Me.TextBox1_1.ReadOnly = True
        Me.TextBox1_1.Size = New System.Drawing.Size(51, 20)
        Me.TextBox1_1.TabIndex = 202
        Me.TextBox1_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1_2
        '
        Me.TextBox1_2.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1_2.Location = New System.Drawing.Point(275, 76)
        Me.TextBox1_2.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox1_2.Name = "TextBox1_2"
        Me.TextBox1_2.ReadOnly = True
        Me.TextBox1_2.Size = New System.Drawing.Size(51, 20)
        Me.TextBox1_2.TabIndex = 201
        Me.TextBox1_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1_3
        '
        Me.TextBox1_3.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1_3.Location = New System.Drawing.Point(275, 104)
        Me.TextBox1_3.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox1_3.Name = "TextBox1_3"
        Me.TextBox1_3.ReadOnly = True
        Me.TextBox1_3.Size = New System.Drawing.Size(51, 20)
        Me.TextBox1_3.TabIndex = 200
        Me.TextBox1_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label21
        '
        Me.Label21.AutoEllipsis = True
        Me.Label21.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label21.Location = New System.Drawing.Point(14, 107)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(187, 17)
        Me.Label21.TabIndex = 199
        Me.Label21.Tag = "18"
        Me.Label21.Text = "N° Scatola Zucchero"
        '
        'Label20
        '
        Me.Label20.AutoEllipsis = True
        Me.Label20.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label20.Location = New System.Drawing.Point(14, 82)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(187, 13)
        Me.Label20.TabIndex = 198
        Me.Label20.Tag = "17"
        Me.Label20.Text = "N° Max Scatole"
        '
        'Label19
        '
        Me.Label19.AutoEllipsis = True
        Me.Label19.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label19.Location = New System.Drawing.Point(14, 53)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(187, 17)
        Me.Label19.TabIndex = 197
        Me.Label19.Tag = "16"
        Me.Label19.Text = "N° Max Mixer"
        '
        'Label18
        '
        Me.Label18.AutoEllipsis = True
        Me.Label18.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label18.Location = New System.Drawing.Point(14, 23)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(187, 18)
        Me.Label18.TabIndex = 196
        Me.Label18.Tag = "15"
        Me.Label18.Text = "N° Max Elettrovalvole"
        '
        'Slabel0
        '
        Me.Slabel0.BackColor = System.Drawing.Color.Red
        Me.Slabel0.Location = New System.Drawing.Point(557, 434)
        Me.Slabel0.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Slabel0.Name = "Slabel0"
        Me.Slabel0.Size = New System.Drawing.Size(61, 10)
        Me.Slabel0.TabIndex = 246
        Me.Slabel0.Visible = False
        '
        'Slabel1
        '
        Me.Slabel1.BackColor = System.Drawing.Color.Red
        Me.Slabel1.Location = New System.Drawing.Point(642, 434)
        Me.Slabel1.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Slabel1.Name = "Slabel1"
        Me.Slabel1.Size = New System.Drawing.Size(61, 10)
        Me.Slabel1.TabIndex = 247
        Me.Slabel1.Visible = False
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.RadioButton3)
        Me.GroupBox9.Controls.Add(Me.RadioButton2)
        Me.GroupBox9.Controls.Add(Me.RadioButton1)
        Me.GroupBox9.Controls.Add(Me.RadioButton0)
        Me.GroupBox9.Location = New System.Drawing.Point(438, 327)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(133, 108)
        Me.GroupBox9.TabIndex = 256
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Tag = "27"
        Me.GroupBox9.Text = "Tipo slave freddo Vista"
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Location = New System.Drawing.Point(17, 23)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(51, 17)
        Me.RadioButton3.TabIndex = 3
        Me.RadioButton3.Tag = ""
        Me.RadioButton3.Text = "None"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(17, 41)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(50, 17)
        Me.RadioButton2.TabIndex = 2
        Me.RadioButton2.Tag = ""
        Me.RadioButton2.Text = "Small"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(17, 59)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(62, 17)
        Me.RadioButton1.TabIndex = 1
        Me.RadioButton1.Tag = ""
        Me.RadioButton1.Text = "Medium"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'RadioButton0
        '
        Me.RadioButton0.AutoSize = True
        Me.RadioButton0.Location = New System.Drawing.Point(17, 77)
        Me.RadioButton0.Name = "RadioButton0"
        Me.RadioButton0.Size = New System.Drawing.Size(52, 17)
        Me.RadioButton0.TabIndex = 0
        Me.RadioButton0.Tag = ""
        Me.RadioButton0.Text = "Large"
        Me.RadioButton0.UseVisualStyleBackColor = True
        '
        'FrmConfCaldo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(783, 443)
        Me.Controls.Add(Me.GroupBox9)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox8)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Slabel0)
        Me.Controls.Add(Me.Slabel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "FrmConfCaldo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = "22"
        Me.Text = "Caldo"
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        CType(Me.ENAB_14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ENAB_13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ENAB_12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ENAB_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ENAB_7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ENAB_8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ENAB_9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ENAB_10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ENAB_11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ENAB_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ENAB_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ENAB_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ENAB_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ENAB_6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ENAB_0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
