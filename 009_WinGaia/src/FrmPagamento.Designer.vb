<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmPagamento
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmPagamento))
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.DEC_0 = New System.Windows.Forms.RadioButton()
        Me.DEC_1 = New System.Windows.Forms.RadioButton()
        Me.DEC_3 = New System.Windows.Forms.RadioButton()
        Me.DEC_2 = New System.Windows.Forms.RadioButton()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.GEN_0 = New System.Windows.Forms.RadioButton()
        Me.GEN_4 = New System.Windows.Forms.RadioButton()
        Me.GEN_1 = New System.Windows.Forms.RadioButton()
        Me.GEN_3 = New System.Windows.Forms.RadioButton()
        Me.GEN_2 = New System.Windows.Forms.RadioButton()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.ENAGL_3 = New System.Windows.Forms.Label()
        Me.ENAG_3 = New System.Windows.Forms.NumericUpDown()
        Me.ENAGL_0 = New System.Windows.Forms.Label()
        Me.ENAG_0 = New System.Windows.Forms.NumericUpDown()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.TextBox1_0 = New System.Windows.Forms.TextBox()
        Me.TextBox1_1 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.HScrollBar1_1 = New System.Windows.Forms.HScrollBar()
        Me.HScrollBar1_0 = New System.Windows.Forms.HScrollBar()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.RB0 = New System.Windows.Forms.RadioButton()
        Me.RB1 = New System.Windows.Forms.RadioButton()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.HScrollBar1_12 = New System.Windows.Forms.HScrollBar()
        Me.HScrollBar1_11 = New System.Windows.Forms.HScrollBar()
        Me.HScrollBar1_10 = New System.Windows.Forms.HScrollBar()
        Me.TextBox1_12 = New System.Windows.Forms.TextBox()
        Me.TextBox1_11 = New System.Windows.Forms.TextBox()
        Me.TextBox1_10 = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.HScrollBar1_4 = New System.Windows.Forms.HScrollBar()
        Me.HScrollBar1_3 = New System.Windows.Forms.HScrollBar()
        Me.HScrollBar1_2 = New System.Windows.Forms.HScrollBar()
        Me.TextBox1_4 = New System.Windows.Forms.TextBox()
        Me.TextBox1_3 = New System.Windows.Forms.TextBox()
        Me.TextBox1_2 = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.HScrollBar1_9 = New System.Windows.Forms.HScrollBar()
        Me.HScrollBar1_8 = New System.Windows.Forms.HScrollBar()
        Me.HScrollBar1_7 = New System.Windows.Forms.HScrollBar()
        Me.HScrollBar1_6 = New System.Windows.Forms.HScrollBar()
        Me.HScrollBar1_5 = New System.Windows.Forms.HScrollBar()
        Me.TextBox1_9 = New System.Windows.Forms.TextBox()
        Me.TextBox1_8 = New System.Windows.Forms.TextBox()
        Me.TextBox1_7 = New System.Windows.Forms.TextBox()
        Me.TextBox1_6 = New System.Windows.Forms.TextBox()
        Me.TextBox1_5 = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ENABL_7 = New System.Windows.Forms.Label()
        Me.ENAB_7 = New System.Windows.Forms.NumericUpDown()
        Me.ENABL_6 = New System.Windows.Forms.Label()
        Me.ENAB_6 = New System.Windows.Forms.NumericUpDown()
        Me.ENABL_5 = New System.Windows.Forms.Label()
        Me.ENAB_5 = New System.Windows.Forms.NumericUpDown()
        Me.ENABL_4 = New System.Windows.Forms.Label()
        Me.ENAB_4 = New System.Windows.Forms.NumericUpDown()
        Me.ENABL_3 = New System.Windows.Forms.Label()
        Me.ENAB_3 = New System.Windows.Forms.NumericUpDown()
        Me.ENABL_2 = New System.Windows.Forms.Label()
        Me.ENAB_2 = New System.Windows.Forms.NumericUpDown()
        Me.ENABL_1 = New System.Windows.Forms.Label()
        Me.ENAB_1 = New System.Windows.Forms.NumericUpDown()
        Me.ENABL_0 = New System.Windows.Forms.Label()
        Me.ENAB_0 = New System.Windows.Forms.NumericUpDown()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Slabel0 = New System.Windows.Forms.Label()
        Me.Slabel1 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.GEN_5 = New System.Windows.Forms.RadioButton()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        CType(Me.ENAG_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ENAG_0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.ENAB_7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ENAB_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ENAB_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ENAB_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ENAB_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ENAB_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ENAB_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ENAB_0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(12, 5)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(669, 464)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.GroupBox7)
        Me.TabPage1.Controls.Add(Me.GroupBox4)
        Me.TabPage1.Controls.Add(Me.GroupBox6)
        Me.TabPage1.Location = New System.Drawing.Point(4, 23)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(661, 437)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Tag = "2"
        Me.TabPage1.Text = "Generale"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(47, 253)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(104, 14)
        Me.Label3.TabIndex = 5
        Me.Label3.Tag = "3"
        Me.Label3.Text = "Punto Decimale"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.DEC_0)
        Me.GroupBox7.Controls.Add(Me.DEC_1)
        Me.GroupBox7.Controls.Add(Me.DEC_3)
        Me.GroupBox7.Controls.Add(Me.DEC_2)
        Me.GroupBox7.Location = New System.Drawing.Point(50, 262)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(128, 130)
        Me.GroupBox7.TabIndex = 39
        Me.GroupBox7.TabStop = False
        '
        'DEC_0
        '
        Me.DEC_0.AutoSize = True
        Me.DEC_0.Location = New System.Drawing.Point(30, 98)
        Me.DEC_0.Name = "DEC_0"
        Me.DEC_0.Size = New System.Drawing.Size(65, 18)
        Me.DEC_0.TabIndex = 41
        Me.DEC_0.TabStop = True
        Me.DEC_0.Text = "00000"
        Me.DEC_0.UseVisualStyleBackColor = True
        '
        'DEC_1
        '
        Me.DEC_1.AutoSize = True
        Me.DEC_1.Location = New System.Drawing.Point(30, 73)
        Me.DEC_1.Name = "DEC_1"
        Me.DEC_1.Size = New System.Drawing.Size(69, 18)
        Me.DEC_1.TabIndex = 40
        Me.DEC_1.TabStop = True
        Me.DEC_1.Text = "0000.0"
        Me.DEC_1.UseVisualStyleBackColor = True
        '
        'DEC_3
        '
        Me.DEC_3.AutoSize = True
        Me.DEC_3.Location = New System.Drawing.Point(30, 23)
        Me.DEC_3.Name = "DEC_3"
        Me.DEC_3.Size = New System.Drawing.Size(69, 18)
        Me.DEC_3.TabIndex = 38
        Me.DEC_3.TabStop = True
        Me.DEC_3.Text = "00.000"
        Me.DEC_3.UseVisualStyleBackColor = True
        '
        'DEC_2
        '
        Me.DEC_2.AutoSize = True
        Me.DEC_2.Location = New System.Drawing.Point(30, 48)
        Me.DEC_2.Name = "DEC_2"
        Me.DEC_2.Size = New System.Drawing.Size(69, 18)
        Me.DEC_2.TabIndex = 39
        Me.DEC_2.TabStop = True
        Me.DEC_2.Text = "000.00"
        Me.DEC_2.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.GEN_5)
        Me.GroupBox4.Controls.Add(Me.GEN_0)
        Me.GroupBox4.Controls.Add(Me.GEN_4)
        Me.GroupBox4.Controls.Add(Me.GEN_1)
        Me.GroupBox4.Controls.Add(Me.GEN_3)
        Me.GroupBox4.Controls.Add(Me.GEN_2)
        Me.GroupBox4.Location = New System.Drawing.Point(50, 62)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(128, 168)
        Me.GroupBox4.TabIndex = 38
        Me.GroupBox4.TabStop = False
        '
        'GEN_0
        '
        Me.GEN_0.AutoSize = True
        Me.GEN_0.Location = New System.Drawing.Point(11, 139)
        Me.GEN_0.Name = "GEN_0"
        Me.GEN_0.Size = New System.Drawing.Size(79, 18)
        Me.GEN_0.TabIndex = 37
        Me.GEN_0.TabStop = True
        Me.GEN_0.Text = "Parallelo"
        Me.GEN_0.UseVisualStyleBackColor = True
        '
        'GEN_4
        '
        Me.GEN_4.AutoSize = True
        Me.GEN_4.Location = New System.Drawing.Point(11, 43)
        Me.GEN_4.Name = "GEN_4"
        Me.GEN_4.Size = New System.Drawing.Size(52, 18)
        Me.GEN_4.TabIndex = 33
        Me.GEN_4.TabStop = True
        Me.GEN_4.Text = "MDB"
        Me.GEN_4.UseVisualStyleBackColor = True
        '
        'GEN_1
        '
        Me.GEN_1.AutoSize = True
        Me.GEN_1.Location = New System.Drawing.Point(11, 115)
        Me.GEN_1.Name = "GEN_1"
        Me.GEN_1.Size = New System.Drawing.Size(85, 18)
        Me.GEN_1.TabIndex = 36
        Me.GEN_1.TabStop = True
        Me.GEN_1.Text = "Executive"
        Me.GEN_1.UseVisualStyleBackColor = True
        '
        'GEN_3
        '
        Me.GEN_3.AutoSize = True
        Me.GEN_3.Location = New System.Drawing.Point(11, 67)
        Me.GEN_3.Name = "GEN_3"
        Me.GEN_3.Size = New System.Drawing.Size(106, 18)
        Me.GEN_3.TabIndex = 34
        Me.GEN_3.TabStop = True
        Me.GEN_3.Text = "Price Holding"
        Me.GEN_3.UseVisualStyleBackColor = True
        '
        'GEN_2
        '
        Me.GEN_2.AutoSize = True
        Me.GEN_2.Location = New System.Drawing.Point(11, 91)
        Me.GEN_2.Name = "GEN_2"
        Me.GEN_2.Size = New System.Drawing.Size(73, 18)
        Me.GEN_2.TabIndex = 35
        Me.GEN_2.TabStop = True
        Me.GEN_2.Text = "ECS diff"
        Me.GEN_2.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.ENAGL_3)
        Me.GroupBox6.Controls.Add(Me.ENAG_3)
        Me.GroupBox6.Controls.Add(Me.ENAGL_0)
        Me.GroupBox6.Controls.Add(Me.ENAG_0)
        Me.GroupBox6.Controls.Add(Me.Label24)
        Me.GroupBox6.Controls.Add(Me.Label25)
        Me.GroupBox6.Controls.Add(Me.TextBox1_0)
        Me.GroupBox6.Controls.Add(Me.TextBox1_1)
        Me.GroupBox6.Controls.Add(Me.Label1)
        Me.GroupBox6.Controls.Add(Me.HScrollBar1_1)
        Me.GroupBox6.Controls.Add(Me.HScrollBar1_0)
        Me.GroupBox6.Controls.Add(Me.Label2)
        Me.GroupBox6.Location = New System.Drawing.Point(242, 62)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(370, 330)
        Me.GroupBox6.TabIndex = 32
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Tag = "4"
        Me.GroupBox6.Text = "Parametri "
        '
        'ENAGL_3
        '
        Me.ENAGL_3.BackColor = System.Drawing.Color.White
        Me.ENAGL_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ENAGL_3.Location = New System.Drawing.Point(206, 223)
        Me.ENAGL_3.Name = "ENAGL_3"
        Me.ENAGL_3.Size = New System.Drawing.Size(36, 20)
        Me.ENAGL_3.TabIndex = 335
        Me.ENAGL_3.Text = "Off"
        Me.ENAGL_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ENAG_3
        '
        Me.ENAG_3.Location = New System.Drawing.Point(206, 223)
        Me.ENAG_3.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ENAG_3.Name = "ENAG_3"
        Me.ENAG_3.Size = New System.Drawing.Size(52, 22)
        Me.ENAG_3.TabIndex = 334
        '
        'ENAGL_0
        '
        Me.ENAGL_0.BackColor = System.Drawing.Color.White
        Me.ENAGL_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ENAGL_0.Location = New System.Drawing.Point(206, 181)
        Me.ENAGL_0.Name = "ENAGL_0"
        Me.ENAGL_0.Size = New System.Drawing.Size(36, 20)
        Me.ENAGL_0.TabIndex = 333
        Me.ENAGL_0.Text = "Off"
        Me.ENAGL_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ENAG_0
        '
        Me.ENAG_0.Location = New System.Drawing.Point(206, 181)
        Me.ENAG_0.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ENAG_0.Name = "ENAG_0"
        Me.ENAG_0.Size = New System.Drawing.Size(52, 22)
        Me.ENAG_0.TabIndex = 332
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(31, 223)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(83, 14)
        Me.Label24.TabIndex = 20
        Me.Label24.Tag = "8"
        Me.Label24.Text = "Multivendita"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(31, 189)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(87, 14)
        Me.Label25.TabIndex = 32
        Me.Label25.Tag = "7"
        Me.Label25.Text = "Resto Subito"
        '
        'TextBox1_0
        '
        Me.TextBox1_0.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1_0.Location = New System.Drawing.Point(206, 91)
        Me.TextBox1_0.Name = "TextBox1_0"
        Me.TextBox1_0.Size = New System.Drawing.Size(68, 22)
        Me.TextBox1_0.TabIndex = 14
        Me.TextBox1_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1_1
        '
        Me.TextBox1_1.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1_1.Location = New System.Drawing.Point(206, 44)
        Me.TextBox1_1.Name = "TextBox1_1"
        Me.TextBox1_1.Size = New System.Drawing.Size(68, 22)
        Me.TextBox1_1.TabIndex = 15
        Me.TextBox1_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(31, 99)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(108, 14)
        Me.Label1.TabIndex = 3
        Me.Label1.Tag = "6"
        Me.Label1.Text = "Timeout  Prezzo"
        '
        'HScrollBar1_1
        '
        Me.HScrollBar1_1.Location = New System.Drawing.Point(283, 46)
        Me.HScrollBar1_1.Maximum = 180
        Me.HScrollBar1_1.Name = "HScrollBar1_1"
        Me.HScrollBar1_1.Size = New System.Drawing.Size(57, 20)
        Me.HScrollBar1_1.TabIndex = 9
        '
        'HScrollBar1_0
        '
        Me.HScrollBar1_0.LargeChange = 20
        Me.HScrollBar1_0.Location = New System.Drawing.Point(283, 91)
        Me.HScrollBar1_0.Maximum = 250
        Me.HScrollBar1_0.Minimum = 20
        Me.HScrollBar1_0.Name = "HScrollBar1_0"
        Me.HScrollBar1_0.Size = New System.Drawing.Size(57, 21)
        Me.HScrollBar1_0.TabIndex = 6
        Me.HScrollBar1_0.Value = 20
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(31, 44)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(111, 14)
        Me.Label2.TabIndex = 4
        Me.Label2.Tag = "5"
        Me.Label2.Text = "Timeout  Credito"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.GroupBox8)
        Me.TabPage2.Controls.Add(Me.GroupBox5)
        Me.TabPage2.Controls.Add(Me.GroupBox3)
        Me.TabPage2.Controls.Add(Me.GroupBox2)
        Me.TabPage2.Controls.Add(Me.GroupBox1)
        Me.TabPage2.Location = New System.Drawing.Point(4, 23)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(661, 437)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "MDB"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.RB0)
        Me.GroupBox8.Controls.Add(Me.RB1)
        Me.GroupBox8.Location = New System.Drawing.Point(13, 327)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(252, 104)
        Me.GroupBox8.TabIndex = 22
        Me.GroupBox8.TabStop = False
        '
        'RB0
        '
        Me.RB0.AutoSize = True
        Me.RB0.Location = New System.Drawing.Point(15, 32)
        Me.RB0.Name = "RB0"
        Me.RB0.Size = New System.Drawing.Size(169, 18)
        Me.RB0.TabIndex = 1
        Me.RB0.TabStop = True
        Me.RB0.Tag = "32"
        Me.RB0.Text = "MSB - LSB ItemNumber"
        Me.RB0.UseVisualStyleBackColor = True
        '
        'RB1
        '
        Me.RB1.AutoSize = True
        Me.RB1.Location = New System.Drawing.Point(15, 56)
        Me.RB1.Name = "RB1"
        Me.RB1.Size = New System.Drawing.Size(169, 18)
        Me.RB1.TabIndex = 0
        Me.RB1.TabStop = True
        Me.RB1.Tag = "31"
        Me.RB1.Text = "LSB - MSB ItemNumber"
        Me.RB1.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.HScrollBar1_12)
        Me.GroupBox5.Controls.Add(Me.HScrollBar1_11)
        Me.GroupBox5.Controls.Add(Me.HScrollBar1_10)
        Me.GroupBox5.Controls.Add(Me.TextBox1_12)
        Me.GroupBox5.Controls.Add(Me.TextBox1_11)
        Me.GroupBox5.Controls.Add(Me.TextBox1_10)
        Me.GroupBox5.Controls.Add(Me.Label26)
        Me.GroupBox5.Controls.Add(Me.Label27)
        Me.GroupBox5.Controls.Add(Me.Label28)
        Me.GroupBox5.Location = New System.Drawing.Point(271, 114)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(377, 106)
        Me.GroupBox5.TabIndex = 21
        Me.GroupBox5.TabStop = False
        '
        'HScrollBar1_12
        '
        Me.HScrollBar1_12.LargeChange = 1000
        Me.HScrollBar1_12.Location = New System.Drawing.Point(293, 78)
        Me.HScrollBar1_12.Maximum = 32767
        Me.HScrollBar1_12.Minimum = -32768
        Me.HScrollBar1_12.Name = "HScrollBar1_12"
        Me.HScrollBar1_12.Size = New System.Drawing.Size(57, 21)
        Me.HScrollBar1_12.TabIndex = 28
        '
        'HScrollBar1_11
        '
        Me.HScrollBar1_11.LargeChange = 1000
        Me.HScrollBar1_11.Location = New System.Drawing.Point(293, 46)
        Me.HScrollBar1_11.Maximum = 32767
        Me.HScrollBar1_11.Minimum = -32768
        Me.HScrollBar1_11.Name = "HScrollBar1_11"
        Me.HScrollBar1_11.Size = New System.Drawing.Size(57, 21)
        Me.HScrollBar1_11.TabIndex = 27
        '
        'HScrollBar1_10
        '
        Me.HScrollBar1_10.LargeChange = 1000
        Me.HScrollBar1_10.Location = New System.Drawing.Point(293, 14)
        Me.HScrollBar1_10.Maximum = 32767
        Me.HScrollBar1_10.Minimum = -32768
        Me.HScrollBar1_10.Name = "HScrollBar1_10"
        Me.HScrollBar1_10.Size = New System.Drawing.Size(57, 21)
        Me.HScrollBar1_10.TabIndex = 26
        '
        'TextBox1_12
        '
        Me.TextBox1_12.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1_12.Location = New System.Drawing.Point(206, 77)
        Me.TextBox1_12.Name = "TextBox1_12"
        Me.TextBox1_12.Size = New System.Drawing.Size(68, 22)
        Me.TextBox1_12.TabIndex = 25
        Me.TextBox1_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1_11
        '
        Me.TextBox1_11.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1_11.Location = New System.Drawing.Point(206, 45)
        Me.TextBox1_11.Name = "TextBox1_11"
        Me.TextBox1_11.Size = New System.Drawing.Size(68, 22)
        Me.TextBox1_11.TabIndex = 24
        Me.TextBox1_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1_10
        '
        Me.TextBox1_10.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1_10.Location = New System.Drawing.Point(206, 13)
        Me.TextBox1_10.Name = "TextBox1_10"
        Me.TextBox1_10.Size = New System.Drawing.Size(68, 22)
        Me.TextBox1_10.TabIndex = 23
        Me.TextBox1_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(6, 80)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(57, 14)
        Me.Label26.TabIndex = 22
        Me.Label26.Tag = "23"
        Me.Label26.Text = "Token 3"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(7, 48)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(57, 14)
        Me.Label27.TabIndex = 21
        Me.Label27.Tag = "22"
        Me.Label27.Text = "Token 2"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(7, 16)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(57, 14)
        Me.Label28.TabIndex = 20
        Me.Label28.Tag = "21"
        Me.Label28.Text = "Token 1"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.HScrollBar1_4)
        Me.GroupBox3.Controls.Add(Me.HScrollBar1_3)
        Me.GroupBox3.Controls.Add(Me.HScrollBar1_2)
        Me.GroupBox3.Controls.Add(Me.TextBox1_4)
        Me.GroupBox3.Controls.Add(Me.TextBox1_3)
        Me.GroupBox3.Controls.Add(Me.TextBox1_2)
        Me.GroupBox3.Controls.Add(Me.Label15)
        Me.GroupBox3.Controls.Add(Me.Label14)
        Me.GroupBox3.Controls.Add(Me.Label13)
        Me.GroupBox3.Location = New System.Drawing.Point(271, 9)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(377, 105)
        Me.GroupBox3.TabIndex = 20
        Me.GroupBox3.TabStop = False
        '
        'HScrollBar1_4
        '
        Me.HScrollBar1_4.LargeChange = 1000
        Me.HScrollBar1_4.Location = New System.Drawing.Point(293, 77)
        Me.HScrollBar1_4.Maximum = 32767
        Me.HScrollBar1_4.Minimum = -32768
        Me.HScrollBar1_4.Name = "HScrollBar1_4"
        Me.HScrollBar1_4.Size = New System.Drawing.Size(57, 21)
        Me.HScrollBar1_4.TabIndex = 28
        '
        'HScrollBar1_3
        '
        Me.HScrollBar1_3.LargeChange = 1000
        Me.HScrollBar1_3.Location = New System.Drawing.Point(293, 45)
        Me.HScrollBar1_3.Maximum = 32767
        Me.HScrollBar1_3.Minimum = -32768
        Me.HScrollBar1_3.Name = "HScrollBar1_3"
        Me.HScrollBar1_3.Size = New System.Drawing.Size(57, 21)
        Me.HScrollBar1_3.TabIndex = 27
        '
        'HScrollBar1_2
        '
        Me.HScrollBar1_2.LargeChange = 100
        Me.HScrollBar1_2.Location = New System.Drawing.Point(293, 13)
        Me.HScrollBar1_2.Maximum = 9999
        Me.HScrollBar1_2.Name = "HScrollBar1_2"
        Me.HScrollBar1_2.Size = New System.Drawing.Size(57, 21)
        Me.HScrollBar1_2.TabIndex = 26
        '
        'TextBox1_4
        '
        Me.TextBox1_4.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1_4.Location = New System.Drawing.Point(206, 77)
        Me.TextBox1_4.Name = "TextBox1_4"
        Me.TextBox1_4.Size = New System.Drawing.Size(68, 22)
        Me.TextBox1_4.TabIndex = 25
        Me.TextBox1_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1_3
        '
        Me.TextBox1_3.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1_3.Location = New System.Drawing.Point(206, 45)
        Me.TextBox1_3.Name = "TextBox1_3"
        Me.TextBox1_3.Size = New System.Drawing.Size(68, 22)
        Me.TextBox1_3.TabIndex = 24
        Me.TextBox1_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1_2
        '
        Me.TextBox1_2.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1_2.Location = New System.Drawing.Point(206, 13)
        Me.TextBox1_2.Name = "TextBox1_2"
        Me.TextBox1_2.Size = New System.Drawing.Size(68, 22)
        Me.TextBox1_2.TabIndex = 23
        Me.TextBox1_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(7, 80)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(127, 14)
        Me.Label15.TabIndex = 22
        Me.Label15.Tag = "20"
        Me.Label15.Text = "Credito max chiave"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(7, 48)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(135, 14)
        Me.Label14.TabIndex = 21
        Me.Label14.Tag = "19"
        Me.Label14.Text = "Credito max monete"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(7, 16)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(102, 14)
        Me.Label13.TabIndex = 20
        Me.Label13.Tag = "18"
        Me.Label13.Text = "Resto massimo"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.CheckBox5)
        Me.GroupBox2.Controls.Add(Me.CheckBox4)
        Me.GroupBox2.Controls.Add(Me.CheckBox3)
        Me.GroupBox2.Controls.Add(Me.CheckBox2)
        Me.GroupBox2.Controls.Add(Me.CheckBox1)
        Me.GroupBox2.Controls.Add(Me.Label21)
        Me.GroupBox2.Controls.Add(Me.HScrollBar1_9)
        Me.GroupBox2.Controls.Add(Me.HScrollBar1_8)
        Me.GroupBox2.Controls.Add(Me.HScrollBar1_7)
        Me.GroupBox2.Controls.Add(Me.HScrollBar1_6)
        Me.GroupBox2.Controls.Add(Me.HScrollBar1_5)
        Me.GroupBox2.Controls.Add(Me.TextBox1_9)
        Me.GroupBox2.Controls.Add(Me.TextBox1_8)
        Me.GroupBox2.Controls.Add(Me.TextBox1_7)
        Me.GroupBox2.Controls.Add(Me.TextBox1_6)
        Me.GroupBox2.Controls.Add(Me.TextBox1_5)
        Me.GroupBox2.Controls.Add(Me.Label20)
        Me.GroupBox2.Controls.Add(Me.Label19)
        Me.GroupBox2.Controls.Add(Me.Label18)
        Me.GroupBox2.Controls.Add(Me.Label17)
        Me.GroupBox2.Controls.Add(Me.Label16)
        Me.GroupBox2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(271, 221)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(377, 210)
        Me.GroupBox2.TabIndex = 4
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Tag = "24"
        Me.GroupBox2.Text = "Livello minimo Tubi"
        '
        'CheckBox5
        '
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.Location = New System.Drawing.Point(316, 177)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox5.TabIndex = 39
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Location = New System.Drawing.Point(316, 147)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox4.TabIndex = 38
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Location = New System.Drawing.Point(316, 117)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox3.TabIndex = 37
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Location = New System.Drawing.Point(316, 87)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox2.TabIndex = 36
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(316, 57)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox1.TabIndex = 35
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Label21
        '
        Me.Label21.AutoEllipsis = True
        Me.Label21.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(257, 13)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(114, 32)
        Me.Label21.TabIndex = 34
        Me.Label21.Tag = "30"
        Me.Label21.Text = "Tubi in exact change"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'HScrollBar1_9
        '
        Me.HScrollBar1_9.LargeChange = 3
        Me.HScrollBar1_9.Location = New System.Drawing.Point(217, 174)
        Me.HScrollBar1_9.Maximum = 20
        Me.HScrollBar1_9.Minimum = 1
        Me.HScrollBar1_9.Name = "HScrollBar1_9"
        Me.HScrollBar1_9.Size = New System.Drawing.Size(57, 21)
        Me.HScrollBar1_9.TabIndex = 33
        Me.HScrollBar1_9.Value = 1
        '
        'HScrollBar1_8
        '
        Me.HScrollBar1_8.LargeChange = 3
        Me.HScrollBar1_8.Location = New System.Drawing.Point(217, 144)
        Me.HScrollBar1_8.Maximum = 20
        Me.HScrollBar1_8.Minimum = 1
        Me.HScrollBar1_8.Name = "HScrollBar1_8"
        Me.HScrollBar1_8.Size = New System.Drawing.Size(57, 21)
        Me.HScrollBar1_8.TabIndex = 32
        Me.HScrollBar1_8.Value = 1
        '
        'HScrollBar1_7
        '
        Me.HScrollBar1_7.LargeChange = 3
        Me.HScrollBar1_7.Location = New System.Drawing.Point(217, 114)
        Me.HScrollBar1_7.Maximum = 20
        Me.HScrollBar1_7.Minimum = 1
        Me.HScrollBar1_7.Name = "HScrollBar1_7"
        Me.HScrollBar1_7.Size = New System.Drawing.Size(57, 21)
        Me.HScrollBar1_7.TabIndex = 31
        Me.HScrollBar1_7.Value = 1
        '
        'HScrollBar1_6
        '
        Me.HScrollBar1_6.LargeChange = 3
        Me.HScrollBar1_6.Location = New System.Drawing.Point(217, 84)
        Me.HScrollBar1_6.Maximum = 20
        Me.HScrollBar1_6.Minimum = 1
        Me.HScrollBar1_6.Name = "HScrollBar1_6"
        Me.HScrollBar1_6.Size = New System.Drawing.Size(57, 21)
        Me.HScrollBar1_6.TabIndex = 30
        Me.HScrollBar1_6.Value = 1
        '
        'HScrollBar1_5
        '
        Me.HScrollBar1_5.LargeChange = 3
        Me.HScrollBar1_5.Location = New System.Drawing.Point(217, 54)
        Me.HScrollBar1_5.Maximum = 20
        Me.HScrollBar1_5.Minimum = 1
        Me.HScrollBar1_5.Name = "HScrollBar1_5"
        Me.HScrollBar1_5.Size = New System.Drawing.Size(57, 21)
        Me.HScrollBar1_5.TabIndex = 29
        Me.HScrollBar1_5.Value = 1
        '
        'TextBox1_9
        '
        Me.TextBox1_9.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1_9.Location = New System.Drawing.Point(130, 174)
        Me.TextBox1_9.Name = "TextBox1_9"
        Me.TextBox1_9.Size = New System.Drawing.Size(68, 22)
        Me.TextBox1_9.TabIndex = 13
        Me.TextBox1_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1_8
        '
        Me.TextBox1_8.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1_8.Location = New System.Drawing.Point(130, 144)
        Me.TextBox1_8.Name = "TextBox1_8"
        Me.TextBox1_8.Size = New System.Drawing.Size(68, 22)
        Me.TextBox1_8.TabIndex = 12
        Me.TextBox1_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1_7
        '
        Me.TextBox1_7.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1_7.Location = New System.Drawing.Point(130, 114)
        Me.TextBox1_7.Name = "TextBox1_7"
        Me.TextBox1_7.Size = New System.Drawing.Size(68, 22)
        Me.TextBox1_7.TabIndex = 11
        Me.TextBox1_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1_6
        '
        Me.TextBox1_6.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1_6.Location = New System.Drawing.Point(130, 84)
        Me.TextBox1_6.Name = "TextBox1_6"
        Me.TextBox1_6.Size = New System.Drawing.Size(68, 22)
        Me.TextBox1_6.TabIndex = 10
        Me.TextBox1_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1_5
        '
        Me.TextBox1_5.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1_5.Location = New System.Drawing.Point(130, 54)
        Me.TextBox1_5.Name = "TextBox1_5"
        Me.TextBox1_5.Size = New System.Drawing.Size(68, 22)
        Me.TextBox1_5.TabIndex = 9
        Me.TextBox1_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(8, 177)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(50, 14)
        Me.Label20.TabIndex = 8
        Me.Label20.Tag = "29"
        Me.Label20.Text = "Tubo 5"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(7, 147)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(50, 14)
        Me.Label19.TabIndex = 7
        Me.Label19.Tag = "28"
        Me.Label19.Text = "Tubo 4"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(7, 117)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(50, 14)
        Me.Label18.TabIndex = 6
        Me.Label18.Tag = "27"
        Me.Label18.Text = "Tubo 3"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(7, 87)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(50, 14)
        Me.Label17.TabIndex = 5
        Me.Label17.Tag = "26"
        Me.Label17.Text = "Tubo 2"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(7, 57)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(50, 14)
        Me.Label16.TabIndex = 4
        Me.Label16.Tag = "25"
        Me.Label16.Text = "Tubo 1"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ENABL_7)
        Me.GroupBox1.Controls.Add(Me.ENAB_7)
        Me.GroupBox1.Controls.Add(Me.ENABL_6)
        Me.GroupBox1.Controls.Add(Me.ENAB_6)
        Me.GroupBox1.Controls.Add(Me.ENABL_5)
        Me.GroupBox1.Controls.Add(Me.ENAB_5)
        Me.GroupBox1.Controls.Add(Me.ENABL_4)
        Me.GroupBox1.Controls.Add(Me.ENAB_4)
        Me.GroupBox1.Controls.Add(Me.ENABL_3)
        Me.GroupBox1.Controls.Add(Me.ENAB_3)
        Me.GroupBox1.Controls.Add(Me.ENABL_2)
        Me.GroupBox1.Controls.Add(Me.ENAB_2)
        Me.GroupBox1.Controls.Add(Me.ENABL_1)
        Me.GroupBox1.Controls.Add(Me.ENAB_1)
        Me.GroupBox1.Controls.Add(Me.ENABL_0)
        Me.GroupBox1.Controls.Add(Me.ENAB_0)
        Me.GroupBox1.Controls.Add(Me.Label29)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(13, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(252, 319)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Tag = "9"
        Me.GroupBox1.Text = "Abilitazioni"
        '
        'ENABL_7
        '
        Me.ENABL_7.BackColor = System.Drawing.Color.White
        Me.ENABL_7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ENABL_7.Location = New System.Drawing.Point(190, 281)
        Me.ENABL_7.Name = "ENABL_7"
        Me.ENABL_7.Size = New System.Drawing.Size(36, 20)
        Me.ENABL_7.TabIndex = 331
        Me.ENABL_7.Text = "Off"
        Me.ENABL_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ENAB_7
        '
        Me.ENAB_7.Location = New System.Drawing.Point(190, 281)
        Me.ENAB_7.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ENAB_7.Name = "ENAB_7"
        Me.ENAB_7.Size = New System.Drawing.Size(52, 23)
        Me.ENAB_7.TabIndex = 330
        '
        'ENABL_6
        '
        Me.ENABL_6.BackColor = System.Drawing.Color.White
        Me.ENABL_6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ENABL_6.Location = New System.Drawing.Point(190, 245)
        Me.ENABL_6.Name = "ENABL_6"
        Me.ENABL_6.Size = New System.Drawing.Size(36, 20)
        Me.ENABL_6.TabIndex = 329
        Me.ENABL_6.Text = "Off"
        Me.ENABL_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ENAB_6
        '
        Me.ENAB_6.Location = New System.Drawing.Point(190, 245)
        Me.ENAB_6.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ENAB_6.Name = "ENAB_6"
        Me.ENAB_6.Size = New System.Drawing.Size(52, 23)
        Me.ENAB_6.TabIndex = 328
        '
        'ENABL_5
        '
        Me.ENABL_5.BackColor = System.Drawing.Color.White
        Me.ENABL_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ENABL_5.Location = New System.Drawing.Point(190, 208)
        Me.ENABL_5.Name = "ENABL_5"
        Me.ENABL_5.Size = New System.Drawing.Size(36, 20)
        Me.ENABL_5.TabIndex = 327
        Me.ENABL_5.Text = "Off"
        Me.ENABL_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ENAB_5
        '
        Me.ENAB_5.Location = New System.Drawing.Point(190, 208)
        Me.ENAB_5.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ENAB_5.Name = "ENAB_5"
        Me.ENAB_5.Size = New System.Drawing.Size(52, 23)
        Me.ENAB_5.TabIndex = 326
        '
        'ENABL_4
        '
        Me.ENABL_4.BackColor = System.Drawing.Color.White
        Me.ENABL_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ENABL_4.Location = New System.Drawing.Point(190, 171)
        Me.ENABL_4.Name = "ENABL_4"
        Me.ENABL_4.Size = New System.Drawing.Size(36, 20)
        Me.ENABL_4.TabIndex = 325
        Me.ENABL_4.Text = "Off"
        Me.ENABL_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ENAB_4
        '
        Me.ENAB_4.Location = New System.Drawing.Point(190, 171)
        Me.ENAB_4.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ENAB_4.Name = "ENAB_4"
        Me.ENAB_4.Size = New System.Drawing.Size(52, 23)
        Me.ENAB_4.TabIndex = 324
        '
        'ENABL_3
        '
        Me.ENABL_3.BackColor = System.Drawing.Color.White
        Me.ENABL_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ENABL_3.Location = New System.Drawing.Point(190, 134)
        Me.ENABL_3.Name = "ENABL_3"
        Me.ENABL_3.Size = New System.Drawing.Size(36, 20)
        Me.ENABL_3.TabIndex = 323
        Me.ENABL_3.Text = "Off"
        Me.ENABL_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ENAB_3
        '
        Me.ENAB_3.Location = New System.Drawing.Point(190, 134)
        Me.ENAB_3.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ENAB_3.Name = "ENAB_3"
        Me.ENAB_3.Size = New System.Drawing.Size(52, 23)
        Me.ENAB_3.TabIndex = 322
        '
        'ENABL_2
        '
        Me.ENABL_2.BackColor = System.Drawing.Color.White
        Me.ENABL_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ENABL_2.Location = New System.Drawing.Point(190, 98)
        Me.ENABL_2.Name = "ENABL_2"
        Me.ENABL_2.Size = New System.Drawing.Size(36, 20)
        Me.ENABL_2.TabIndex = 321
        Me.ENABL_2.Text = "Off"
        Me.ENABL_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ENAB_2
        '
        Me.ENAB_2.Location = New System.Drawing.Point(190, 98)
        Me.ENAB_2.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ENAB_2.Name = "ENAB_2"
        Me.ENAB_2.Size = New System.Drawing.Size(52, 23)
        Me.ENAB_2.TabIndex = 320
        '
        'ENABL_1
        '
        Me.ENABL_1.BackColor = System.Drawing.Color.White
        Me.ENABL_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ENABL_1.Location = New System.Drawing.Point(190, 61)
        Me.ENABL_1.Name = "ENABL_1"
        Me.ENABL_1.Size = New System.Drawing.Size(36, 20)
        Me.ENABL_1.TabIndex = 319
        Me.ENABL_1.Text = "Off"
        Me.ENABL_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ENAB_1
        '
        Me.ENAB_1.Location = New System.Drawing.Point(190, 61)
        Me.ENAB_1.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ENAB_1.Name = "ENAB_1"
        Me.ENAB_1.Size = New System.Drawing.Size(52, 23)
        Me.ENAB_1.TabIndex = 318
        '
        'ENABL_0
        '
        Me.ENABL_0.BackColor = System.Drawing.Color.White
        Me.ENABL_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ENABL_0.Location = New System.Drawing.Point(190, 23)
        Me.ENABL_0.Name = "ENABL_0"
        Me.ENABL_0.Size = New System.Drawing.Size(36, 20)
        Me.ENABL_0.TabIndex = 305
        Me.ENABL_0.Text = "Off"
        Me.ENABL_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ENAB_0
        '
        Me.ENAB_0.Location = New System.Drawing.Point(190, 23)
        Me.ENAB_0.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ENAB_0.Name = "ENAB_0"
        Me.ENAB_0.Size = New System.Drawing.Size(52, 23)
        Me.ENAB_0.TabIndex = 304
        '
        'Label29
        '
        Me.Label29.AutoEllipsis = True
        Me.Label29.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(12, 284)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(150, 14)
        Me.Label29.TabIndex = 23
        Me.Label29.Tag = "17"
        Me.Label29.Text = "Ricarica Chiave MDB"
        '
        'Label10
        '
        Me.Label10.AutoEllipsis = True
        Me.Label10.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(12, 213)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(150, 14)
        Me.Label10.TabIndex = 6
        Me.Label10.Tag = "15"
        Me.Label10.Text = "ExChg  e Token"
        '
        'Label9
        '
        Me.Label9.AutoEllipsis = True
        Me.Label9.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(12, 178)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(150, 14)
        Me.Label9.TabIndex = 5
        Me.Label9.Tag = "14"
        Me.Label9.Text = "Ricarica token"
        '
        'Label8
        '
        Me.Label8.AutoEllipsis = True
        Me.Label8.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(12, 142)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(150, 14)
        Me.Label8.TabIndex = 4
        Me.Label8.Tag = "13"
        Me.Label8.Text = "Resto per token"
        '
        'Label7
        '
        Me.Label7.AutoEllipsis = True
        Me.Label7.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(12, 108)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(150, 14)
        Me.Label7.TabIndex = 3
        Me.Label7.Tag = "12"
        Me.Label7.Text = "Abilita Token"
        '
        'Label6
        '
        Me.Label6.AutoEllipsis = True
        Me.Label6.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(12, 251)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(150, 14)
        Me.Label6.TabIndex = 2
        Me.Label6.Tag = "16"
        Me.Label6.Text = "Banconota per Ricarica"
        '
        'Label5
        '
        Me.Label5.AutoEllipsis = True
        Me.Label5.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(12, 69)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(150, 14)
        Me.Label5.TabIndex = 1
        Me.Label5.Tag = "11"
        Me.Label5.Text = "Ignora ExChg "
        '
        'Label4
        '
        Me.Label4.AutoEllipsis = True
        Me.Label4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(12, 33)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(150, 14)
        Me.Label4.TabIndex = 0
        Me.Label4.Tag = "10"
        Me.Label4.Text = "CambiaMonete"
        '
        'Slabel0
        '
        Me.Slabel0.BackColor = System.Drawing.Color.Red
        Me.Slabel0.Location = New System.Drawing.Point(48, 472)
        Me.Slabel0.Name = "Slabel0"
        Me.Slabel0.Size = New System.Drawing.Size(45, 10)
        Me.Slabel0.TabIndex = 1
        Me.Slabel0.Visible = False
        '
        'Slabel1
        '
        Me.Slabel1.BackColor = System.Drawing.Color.Red
        Me.Slabel1.Location = New System.Drawing.Point(104, 472)
        Me.Slabel1.Name = "Slabel1"
        Me.Slabel1.Size = New System.Drawing.Size(45, 10)
        Me.Slabel1.TabIndex = 2
        Me.Slabel1.Visible = False
        '
        'Timer1
        '
        Me.Timer1.Interval = 50
        '
        'GEN_5
        '
        Me.GEN_5.AutoSize = True
        Me.GEN_5.Location = New System.Drawing.Point(11, 19)
        Me.GEN_5.Name = "GEN_5"
        Me.GEN_5.Size = New System.Drawing.Size(94, 18)
        Me.GEN_5.TabIndex = 38
        Me.GEN_5.TabStop = True
        Me.GEN_5.Text = "MDB + G13"
        Me.GEN_5.UseVisualStyleBackColor = True
        '
        'FrmPagamento
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(696, 482)
        Me.Controls.Add(Me.Slabel1)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Slabel0)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "FrmPagamento"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = "1"
        Me.Text = "Sistemi di Pagamento"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.ENAG_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ENAG_0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.ENAB_7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ENAB_6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ENAB_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ENAB_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ENAB_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ENAB_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ENAB_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ENAB_0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox1_9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1_8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1_7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1_6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1_5 As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents HScrollBar1_4 As System.Windows.Forms.HScrollBar
    Friend WithEvents HScrollBar1_3 As System.Windows.Forms.HScrollBar
    Friend WithEvents TextBox1_4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1_3 As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents HScrollBar1_9 As System.Windows.Forms.HScrollBar
    Friend WithEvents HScrollBar1_8 As System.Windows.Forms.HScrollBar
    Friend WithEvents HScrollBar1_7 As System.Windows.Forms.HScrollBar
    Friend WithEvents HScrollBar1_6 As System.Windows.Forms.HScrollBar
    Friend WithEvents HScrollBar1_5 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Public WithEvents Slabel0 As System.Windows.Forms.Label
    Public WithEvents Slabel1 As System.Windows.Forms.Label
    Private WithEvents Timer1 As System.Windows.Forms.Timer
    Private WithEvents HScrollBar1_0 As System.Windows.Forms.HScrollBar
    Private WithEvents HScrollBar1_1 As System.Windows.Forms.HScrollBar
    Private WithEvents TextBox1_1 As System.Windows.Forms.TextBox
    Private WithEvents TextBox1_0 As System.Windows.Forms.TextBox
    Private WithEvents HScrollBar1_2 As System.Windows.Forms.HScrollBar
    Private WithEvents TextBox1_2 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents HScrollBar1_12 As System.Windows.Forms.HScrollBar
    Friend WithEvents HScrollBar1_11 As System.Windows.Forms.HScrollBar
    Private WithEvents HScrollBar1_10 As System.Windows.Forms.HScrollBar
    Friend WithEvents TextBox1_12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1_11 As System.Windows.Forms.TextBox
    Private WithEvents TextBox1_10 As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents ENABL_0 As System.Windows.Forms.Label
    Friend WithEvents ENAB_0 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ENAGL_0 As System.Windows.Forms.Label
    Friend WithEvents ENAG_0 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ENABL_7 As System.Windows.Forms.Label
    Friend WithEvents ENAB_7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ENABL_6 As System.Windows.Forms.Label
    Friend WithEvents ENAB_6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ENABL_5 As System.Windows.Forms.Label
    Friend WithEvents ENAB_5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ENABL_4 As System.Windows.Forms.Label
    Friend WithEvents ENAB_4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ENABL_3 As System.Windows.Forms.Label
    Friend WithEvents ENAB_3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ENABL_2 As System.Windows.Forms.Label
    Friend WithEvents ENAB_2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ENABL_1 As System.Windows.Forms.Label
    Friend WithEvents ENAB_1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ENAGL_3 As System.Windows.Forms.Label
    Friend WithEvents ENAG_3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents GEN_0 As System.Windows.Forms.RadioButton
    Friend WithEvents GEN_1 As System.Windows.Forms.RadioButton
    Friend WithEvents GEN_2 As System.Windows.Forms.RadioButton
    Friend WithEvents GEN_3 As System.Windows.Forms.RadioButton
    Friend WithEvents GEN_4 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents DEC_0 As System.Windows.Forms.RadioButton
    Friend WithEvents DEC_1 As System.Windows.Forms.RadioButton
    Friend WithEvents DEC_3 As System.Windows.Forms.RadioButton
    Friend WithEvents DEC_2 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents RB0 As System.Windows.Forms.RadioButton
    Friend WithEvents RB1 As System.Windows.Forms.RadioButton
    Friend WithEvents GEN_5 As System.Windows.Forms.RadioButton
End Class
