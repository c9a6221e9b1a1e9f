Partial Class FrmMoneteBanconote
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmMoneteBanconote))
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.ENABL_15 = New System.Windows.Forms.Label()
        Me.ENAB_15 = New System.Windows.Forms.NumericUpDown()
        Me.ENABL_14 = New System.Windows.Forms.Label()
        Me.ENAB_14 = New System.Windows.Forms.NumericUpDown()
        Me.ENABL_13 = New System.Windows.Forms.Label()
        Me.ENAB_13 = New System.Windows.Forms.NumericUpDown()
        Me.ENABL_12 = New System.Windows.Forms.Label()
        Me.ENAB_12 = New System.Windows.Forms.NumericUpDown()
        Me.ENABL_11 = New System.Windows.Forms.Label()
        Me.ENAB_11 = New System.Windows.Forms.NumericUpDown()
        Me.ENABL_10 = New System.Windows.Forms.Label()
        Me.ENAB_10 = New System.Windows.Forms.NumericUpDown()
        Me.ENABL_9 = New System.Windows.Forms.Label()
        Me.ENAB_9 = New System.Windows.Forms.NumericUpDown()
        Me.ENABL_8 = New System.Windows.Forms.Label()
        Me.ENAB_8 = New System.Windows.Forms.NumericUpDown()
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
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TextBox4_15 = New System.Windows.Forms.TextBox()
        Me.TextBox4_14 = New System.Windows.Forms.TextBox()
        Me.TextBox4_13 = New System.Windows.Forms.TextBox()
        Me.TextBox4_12 = New System.Windows.Forms.TextBox()
        Me.TextBox4_11 = New System.Windows.Forms.TextBox()
        Me.TextBox4_10 = New System.Windows.Forms.TextBox()
        Me.TextBox4_9 = New System.Windows.Forms.TextBox()
        Me.TextBox4_8 = New System.Windows.Forms.TextBox()
        Me.TextBox4_7 = New System.Windows.Forms.TextBox()
        Me.TextBox4_6 = New System.Windows.Forms.TextBox()
        Me.TextBox4_5 = New System.Windows.Forms.TextBox()
        Me.TextBox4_4 = New System.Windows.Forms.TextBox()
        Me.TextBox4_3 = New System.Windows.Forms.TextBox()
        Me.TextBox4_2 = New System.Windows.Forms.TextBox()
        Me.TextBox4_1 = New System.Windows.Forms.TextBox()
        Me.TextBox4_0 = New System.Windows.Forms.TextBox()
        Me.TextBox2_15 = New System.Windows.Forms.TextBox()
        Me.TextBox2_14 = New System.Windows.Forms.TextBox()
        Me.TextBox2_13 = New System.Windows.Forms.TextBox()
        Me.TextBox2_12 = New System.Windows.Forms.TextBox()
        Me.TextBox2_11 = New System.Windows.Forms.TextBox()
        Me.TextBox2_10 = New System.Windows.Forms.TextBox()
        Me.TextBox2_9 = New System.Windows.Forms.TextBox()
        Me.TextBox2_8 = New System.Windows.Forms.TextBox()
        Me.HScrollBar2_15 = New System.Windows.Forms.HScrollBar()
        Me.HScrollBar2_14 = New System.Windows.Forms.HScrollBar()
        Me.HScrollBar2_13 = New System.Windows.Forms.HScrollBar()
        Me.HScrollBar2_12 = New System.Windows.Forms.HScrollBar()
        Me.HScrollBar2_11 = New System.Windows.Forms.HScrollBar()
        Me.HScrollBar2_10 = New System.Windows.Forms.HScrollBar()
        Me.HScrollBar2_9 = New System.Windows.Forms.HScrollBar()
        Me.HScrollBar2_8 = New System.Windows.Forms.HScrollBar()
        Me.TextBox2_7 = New System.Windows.Forms.TextBox()
        Me.TextBox2_6 = New System.Windows.Forms.TextBox()
        Me.TextBox2_5 = New System.Windows.Forms.TextBox()
        Me.TextBox2_4 = New System.Windows.Forms.TextBox()
        Me.TextBox2_3 = New System.Windows.Forms.TextBox()
        Me.TextBox2_2 = New System.Windows.Forms.TextBox()
        Me.TextBox2_1 = New System.Windows.Forms.TextBox()
        Me.TextBox2_0 = New System.Windows.Forms.TextBox()
        Me.HScrollBar2_7 = New System.Windows.Forms.HScrollBar()
        Me.HScrollBar2_6 = New System.Windows.Forms.HScrollBar()
        Me.HScrollBar2_5 = New System.Windows.Forms.HScrollBar()
        Me.HScrollBar2_4 = New System.Windows.Forms.HScrollBar()
        Me.HScrollBar2_3 = New System.Windows.Forms.HScrollBar()
        Me.HScrollBar2_2 = New System.Windows.Forms.HScrollBar()
        Me.HScrollBar2_1 = New System.Windows.Forms.HScrollBar()
        Me.HScrollBar2_0 = New System.Windows.Forms.HScrollBar()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ENAML_15 = New System.Windows.Forms.Label()
        Me.ENAM_15 = New System.Windows.Forms.NumericUpDown()
        Me.ENAML_14 = New System.Windows.Forms.Label()
        Me.ENAM_14 = New System.Windows.Forms.NumericUpDown()
        Me.ENAML_13 = New System.Windows.Forms.Label()
        Me.ENAM_13 = New System.Windows.Forms.NumericUpDown()
        Me.ENAML_12 = New System.Windows.Forms.Label()
        Me.ENAM_12 = New System.Windows.Forms.NumericUpDown()
        Me.ENAML_11 = New System.Windows.Forms.Label()
        Me.ENAM_11 = New System.Windows.Forms.NumericUpDown()
        Me.ENAML_10 = New System.Windows.Forms.Label()
        Me.ENAM_10 = New System.Windows.Forms.NumericUpDown()
        Me.ENAML_9 = New System.Windows.Forms.Label()
        Me.ENAM_9 = New System.Windows.Forms.NumericUpDown()
        Me.ENAML_8 = New System.Windows.Forms.Label()
        Me.ENAM_8 = New System.Windows.Forms.NumericUpDown()
        Me.ENAML_7 = New System.Windows.Forms.Label()
        Me.ENAM_7 = New System.Windows.Forms.NumericUpDown()
        Me.ENAML_6 = New System.Windows.Forms.Label()
        Me.ENAM_6 = New System.Windows.Forms.NumericUpDown()
        Me.ENAML_5 = New System.Windows.Forms.Label()
        Me.ENAM_5 = New System.Windows.Forms.NumericUpDown()
        Me.ENAML_4 = New System.Windows.Forms.Label()
        Me.ENAM_4 = New System.Windows.Forms.NumericUpDown()
        Me.ENAML_3 = New System.Windows.Forms.Label()
        Me.ENAM_3 = New System.Windows.Forms.NumericUpDown()
        Me.ENAML_2 = New System.Windows.Forms.Label()
        Me.ENAM_2 = New System.Windows.Forms.NumericUpDown()
        Me.ENAML_1 = New System.Windows.Forms.Label()
        Me.ENAM_1 = New System.Windows.Forms.NumericUpDown()
        Me.ENAML_0 = New System.Windows.Forms.Label()
        Me.ENAM_0 = New System.Windows.Forms.NumericUpDown()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBox3_15 = New System.Windows.Forms.TextBox()
        Me.TextBox3_14 = New System.Windows.Forms.TextBox()
        Me.TextBox3_13 = New System.Windows.Forms.TextBox()
        Me.TextBox3_12 = New System.Windows.Forms.TextBox()
        Me.TextBox3_11 = New System.Windows.Forms.TextBox()
        Me.TextBox3_10 = New System.Windows.Forms.TextBox()
        Me.TextBox3_9 = New System.Windows.Forms.TextBox()
        Me.TextBox3_8 = New System.Windows.Forms.TextBox()
        Me.TextBox3_7 = New System.Windows.Forms.TextBox()
        Me.TextBox3_6 = New System.Windows.Forms.TextBox()
        Me.TextBox3_5 = New System.Windows.Forms.TextBox()
        Me.TextBox3_4 = New System.Windows.Forms.TextBox()
        Me.TextBox3_3 = New System.Windows.Forms.TextBox()
        Me.TextBox3_2 = New System.Windows.Forms.TextBox()
        Me.TextBox3_1 = New System.Windows.Forms.TextBox()
        Me.TextBox3_0 = New System.Windows.Forms.TextBox()
        Me.TextBox1_15 = New System.Windows.Forms.TextBox()
        Me.TextBox1_14 = New System.Windows.Forms.TextBox()
        Me.TextBox1_13 = New System.Windows.Forms.TextBox()
        Me.TextBox1_12 = New System.Windows.Forms.TextBox()
        Me.TextBox1_11 = New System.Windows.Forms.TextBox()
        Me.TextBox1_10 = New System.Windows.Forms.TextBox()
        Me.TextBox1_9 = New System.Windows.Forms.TextBox()
        Me.TextBox1_8 = New System.Windows.Forms.TextBox()
        Me.HScrollBar1_15 = New System.Windows.Forms.HScrollBar()
        Me.HScrollBar1_14 = New System.Windows.Forms.HScrollBar()
        Me.HScrollBar1_13 = New System.Windows.Forms.HScrollBar()
        Me.HScrollBar1_12 = New System.Windows.Forms.HScrollBar()
        Me.HScrollBar1_11 = New System.Windows.Forms.HScrollBar()
        Me.HScrollBar1_10 = New System.Windows.Forms.HScrollBar()
        Me.HScrollBar1_9 = New System.Windows.Forms.HScrollBar()
        Me.HScrollBar1_8 = New System.Windows.Forms.HScrollBar()
        Me.TextBox1_7 = New System.Windows.Forms.TextBox()
        Me.TextBox1_6 = New System.Windows.Forms.TextBox()
        Me.TextBox1_5 = New System.Windows.Forms.TextBox()
        Me.TextBox1_4 = New System.Windows.Forms.TextBox()
        Me.TextBox1_3 = New System.Windows.Forms.TextBox()
        Me.TextBox1_2 = New System.Windows.Forms.TextBox()
        Me.TextBox1_1 = New System.Windows.Forms.TextBox()
        Me.TextBox1_0 = New System.Windows.Forms.TextBox()
        Me.HScrollBar1_7 = New System.Windows.Forms.HScrollBar()
        Me.HScrollBar1_6 = New System.Windows.Forms.HScrollBar()
        Me.HScrollBar1_5 = New System.Windows.Forms.HScrollBar()
        Me.HScrollBar1_4 = New System.Windows.Forms.HScrollBar()
        Me.HScrollBar1_3 = New System.Windows.Forms.HScrollBar()
        Me.HScrollBar1_2 = New System.Windows.Forms.HScrollBar()
        Me.HScrollBar1_1 = New System.Windows.Forms.HScrollBar()
        Me.HScrollBar1_0 = New System.Windows.Forms.HScrollBar()
        Me.Slabel1 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Slabel0 = New System.Windows.Forms.Label()
        Me.GroupBox2.SuspendLayout()
        CType(Me.ENAB_15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ENAB_14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ENAB_13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ENAB_12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ENAB_11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ENAB_10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ENAB_9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ENAB_8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ENAB_7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ENAB_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ENAB_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ENAB_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ENAB_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ENAB_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ENAB_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ENAB_0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.ENAM_15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ENAM_14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ENAM_13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ENAM_12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ENAM_11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ENAM_10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ENAM_9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ENAM_8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ENAM_7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ENAM_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ENAM_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ENAM_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ENAM_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ENAM_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ENAM_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ENAM_0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.ENABL_15)
        Me.GroupBox2.Controls.Add(Me.ENAB_15)
        Me.GroupBox2.Controls.Add(Me.ENABL_14)
        Me.GroupBox2.Controls.Add(Me.ENAB_14)
        Me.GroupBox2.Controls.Add(Me.ENABL_13)
        Me.GroupBox2.Controls.Add(Me.ENAB_13)
        Me.GroupBox2.Controls.Add(Me.ENABL_12)
        Me.GroupBox2.Controls.Add(Me.ENAB_12)
        Me.GroupBox2.Controls.Add(Me.ENABL_11)
        Me.GroupBox2.Controls.Add(Me.ENAB_11)
        Me.GroupBox2.Controls.Add(Me.ENABL_10)
        Me.GroupBox2.Controls.Add(Me.ENAB_10)
        Me.GroupBox2.Controls.Add(Me.ENABL_9)
        Me.GroupBox2.Controls.Add(Me.ENAB_9)
        Me.GroupBox2.Controls.Add(Me.ENABL_8)
        Me.GroupBox2.Controls.Add(Me.ENAB_8)
        Me.GroupBox2.Controls.Add(Me.ENABL_7)
        Me.GroupBox2.Controls.Add(Me.ENAB_7)
        Me.GroupBox2.Controls.Add(Me.ENABL_6)
        Me.GroupBox2.Controls.Add(Me.ENAB_6)
        Me.GroupBox2.Controls.Add(Me.ENABL_5)
        Me.GroupBox2.Controls.Add(Me.ENAB_5)
        Me.GroupBox2.Controls.Add(Me.ENABL_4)
        Me.GroupBox2.Controls.Add(Me.ENAB_4)
        Me.GroupBox2.Controls.Add(Me.ENABL_3)
        Me.GroupBox2.Controls.Add(Me.ENAB_3)
        Me.GroupBox2.Controls.Add(Me.ENABL_2)
        Me.GroupBox2.Controls.Add(Me.ENAB_2)
        Me.GroupBox2.Controls.Add(Me.ENABL_1)
        Me.GroupBox2.Controls.Add(Me.ENAB_1)
        Me.GroupBox2.Controls.Add(Me.ENABL_0)
        Me.GroupBox2.Controls.Add(Me.ENAB_0)
        Me.GroupBox2.Controls.Add(Me.Label4)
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
        Me.GroupBox2.Location = New System.Drawing.Point(297, 4)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.GroupBox2.Size = New System.Drawing.Size(278, 495)
        Me.GroupBox2.TabIndex = 200
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Tag = "4"
        Me.GroupBox2.Text = "Banconota"
        '
        'ENABL_15
        '
        Me.ENABL_15.BackColor = System.Drawing.Color.White
        Me.ENABL_15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ENABL_15.Location = New System.Drawing.Point(199, 462)
        Me.ENABL_15.Name = "ENABL_15"
        Me.ENABL_15.Size = New System.Drawing.Size(36, 20)
        Me.ENABL_15.TabIndex = 333
        Me.ENABL_15.Text = "Off"
        Me.ENABL_15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ENAB_15
        '
        Me.ENAB_15.Location = New System.Drawing.Point(199, 462)
        Me.ENAB_15.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ENAB_15.Name = "ENAB_15"
        Me.ENAB_15.Size = New System.Drawing.Size(52, 21)
        Me.ENAB_15.TabIndex = 332
        '
        'ENABL_14
        '
        Me.ENABL_14.BackColor = System.Drawing.Color.White
        Me.ENABL_14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ENABL_14.Location = New System.Drawing.Point(199, 434)
        Me.ENABL_14.Name = "ENABL_14"
        Me.ENABL_14.Size = New System.Drawing.Size(36, 20)
        Me.ENABL_14.TabIndex = 331
        Me.ENABL_14.Text = "Off"
        Me.ENABL_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ENAB_14
        '
        Me.ENAB_14.Location = New System.Drawing.Point(199, 434)
        Me.ENAB_14.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ENAB_14.Name = "ENAB_14"
        Me.ENAB_14.Size = New System.Drawing.Size(52, 21)
        Me.ENAB_14.TabIndex = 330
        '
        'ENABL_13
        '
        Me.ENABL_13.BackColor = System.Drawing.Color.White
        Me.ENABL_13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ENABL_13.Location = New System.Drawing.Point(199, 406)
        Me.ENABL_13.Name = "ENABL_13"
        Me.ENABL_13.Size = New System.Drawing.Size(36, 20)
        Me.ENABL_13.TabIndex = 329
        Me.ENABL_13.Text = "Off"
        Me.ENABL_13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ENAB_13
        '
        Me.ENAB_13.Location = New System.Drawing.Point(199, 406)
        Me.ENAB_13.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ENAB_13.Name = "ENAB_13"
        Me.ENAB_13.Size = New System.Drawing.Size(52, 21)
        Me.ENAB_13.TabIndex = 328
        '
        'ENABL_12
        '
        Me.ENABL_12.BackColor = System.Drawing.Color.White
        Me.ENABL_12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ENABL_12.Location = New System.Drawing.Point(199, 378)
        Me.ENABL_12.Name = "ENABL_12"
        Me.ENABL_12.Size = New System.Drawing.Size(36, 20)
        Me.ENABL_12.TabIndex = 327
        Me.ENABL_12.Text = "Off"
        Me.ENABL_12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ENAB_12
        '
        Me.ENAB_12.Location = New System.Drawing.Point(199, 378)
        Me.ENAB_12.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ENAB_12.Name = "ENAB_12"
        Me.ENAB_12.Size = New System.Drawing.Size(52, 21)
        Me.ENAB_12.TabIndex = 326
        '
        'ENABL_11
        '
        Me.ENABL_11.BackColor = System.Drawing.Color.White
        Me.ENABL_11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ENABL_11.Location = New System.Drawing.Point(199, 350)
        Me.ENABL_11.Name = "ENABL_11"
        Me.ENABL_11.Size = New System.Drawing.Size(36, 20)
        Me.ENABL_11.TabIndex = 325
        Me.ENABL_11.Text = "Off"
        Me.ENABL_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ENAB_11
        '
        Me.ENAB_11.Location = New System.Drawing.Point(199, 350)
        Me.ENAB_11.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ENAB_11.Name = "ENAB_11"
        Me.ENAB_11.Size = New System.Drawing.Size(52, 21)
        Me.ENAB_11.TabIndex = 324
        '
        'ENABL_10
        '
        Me.ENABL_10.BackColor = System.Drawing.Color.White
        Me.ENABL_10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ENABL_10.Location = New System.Drawing.Point(199, 322)
        Me.ENABL_10.Name = "ENABL_10"
        Me.ENABL_10.Size = New System.Drawing.Size(36, 20)
        Me.ENABL_10.TabIndex = 323
        Me.ENABL_10.Text = "Off"
        Me.ENABL_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ENAB_10
        '
        Me.ENAB_10.Location = New System.Drawing.Point(199, 322)
        Me.ENAB_10.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ENAB_10.Name = "ENAB_10"
        Me.ENAB_10.Size = New System.Drawing.Size(52, 21)
        Me.ENAB_10.TabIndex = 322
        '
        'ENABL_9
        '
        Me.ENABL_9.BackColor = System.Drawing.Color.White
        Me.ENABL_9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ENABL_9.Location = New System.Drawing.Point(199, 293)
        Me.ENABL_9.Name = "ENABL_9"
        Me.ENABL_9.Size = New System.Drawing.Size(36, 20)
        Me.ENABL_9.TabIndex = 321
        Me.ENABL_9.Text = "Off"
        Me.ENABL_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ENAB_9
        '
        Me.ENAB_9.Location = New System.Drawing.Point(199, 293)
        Me.ENAB_9.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ENAB_9.Name = "ENAB_9"
        Me.ENAB_9.Size = New System.Drawing.Size(52, 21)
        Me.ENAB_9.TabIndex = 320
        '
        'ENABL_8
        '
        Me.ENABL_8.BackColor = System.Drawing.Color.White
        Me.ENABL_8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ENABL_8.Location = New System.Drawing.Point(199, 265)
        Me.ENABL_8.Name = "ENABL_8"
        Me.ENABL_8.Size = New System.Drawing.Size(36, 20)
        Me.ENABL_8.TabIndex = 319
        Me.ENABL_8.Text = "Off"
        Me.ENABL_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ENAB_8
        '
        Me.ENAB_8.Location = New System.Drawing.Point(199, 265)
        Me.ENAB_8.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ENAB_8.Name = "ENAB_8"
        Me.ENAB_8.Size = New System.Drawing.Size(52, 21)
        Me.ENAB_8.TabIndex = 318
        '
        'ENABL_7
        '
        Me.ENABL_7.BackColor = System.Drawing.Color.White
        Me.ENABL_7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ENABL_7.Location = New System.Drawing.Point(199, 238)
        Me.ENABL_7.Name = "ENABL_7"
        Me.ENABL_7.Size = New System.Drawing.Size(36, 20)
        Me.ENABL_7.TabIndex = 317
        Me.ENABL_7.Text = "Off"
        Me.ENABL_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ENAB_7
        '
        Me.ENAB_7.Location = New System.Drawing.Point(199, 238)
        Me.ENAB_7.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ENAB_7.Name = "ENAB_7"
        Me.ENAB_7.Size = New System.Drawing.Size(52, 21)
        Me.ENAB_7.TabIndex = 316
        '
        'ENABL_6
        '
        Me.ENABL_6.BackColor = System.Drawing.Color.White
        Me.ENABL_6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ENABL_6.Location = New System.Drawing.Point(199, 210)
        Me.ENABL_6.Name = "ENABL_6"
        Me.ENABL_6.Size = New System.Drawing.Size(36, 20)
        Me.ENABL_6.TabIndex = 315
        Me.ENABL_6.Text = "Off"
        Me.ENABL_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ENAB_6
        '
        Me.ENAB_6.Location = New System.Drawing.Point(199, 210)
        Me.ENAB_6.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ENAB_6.Name = "ENAB_6"
        Me.ENAB_6.Size = New System.Drawing.Size(52, 21)
        Me.ENAB_6.TabIndex = 314
        '
        'ENABL_5
        '
        Me.ENABL_5.BackColor = System.Drawing.Color.White
        Me.ENABL_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ENABL_5.Location = New System.Drawing.Point(199, 182)
        Me.ENABL_5.Name = "ENABL_5"
        Me.ENABL_5.Size = New System.Drawing.Size(36, 20)
        Me.ENABL_5.TabIndex = 313
        Me.ENABL_5.Text = "Off"
        Me.ENABL_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ENAB_5
        '
        Me.ENAB_5.Location = New System.Drawing.Point(199, 182)
        Me.ENAB_5.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ENAB_5.Name = "ENAB_5"
        Me.ENAB_5.Size = New System.Drawing.Size(52, 21)
        Me.ENAB_5.TabIndex = 312
        '
        'ENABL_4
        '
        Me.ENABL_4.BackColor = System.Drawing.Color.White
        Me.ENABL_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ENABL_4.Location = New System.Drawing.Point(199, 154)
        Me.ENABL_4.Name = "ENABL_4"
        Me.ENABL_4.Size = New System.Drawing.Size(36, 20)
        Me.ENABL_4.TabIndex = 311
        Me.ENABL_4.Text = "Off"
        Me.ENABL_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ENAB_4
        '
        Me.ENAB_4.Location = New System.Drawing.Point(199, 154)
        Me.ENAB_4.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ENAB_4.Name = "ENAB_4"
        Me.ENAB_4.Size = New System.Drawing.Size(52, 21)
        Me.ENAB_4.TabIndex = 310
        '
        'ENABL_3
        '
        Me.ENABL_3.BackColor = System.Drawing.Color.White
        Me.ENABL_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ENABL_3.Location = New System.Drawing.Point(199, 126)
        Me.ENABL_3.Name = "ENABL_3"
        Me.ENABL_3.Size = New System.Drawing.Size(36, 20)
        Me.ENABL_3.TabIndex = 309
        Me.ENABL_3.Text = "Off"
        Me.ENABL_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ENAB_3
        '
        Me.ENAB_3.Location = New System.Drawing.Point(199, 126)
        Me.ENAB_3.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ENAB_3.Name = "ENAB_3"
        Me.ENAB_3.Size = New System.Drawing.Size(52, 21)
        Me.ENAB_3.TabIndex = 308
        '
        'ENABL_2
        '
        Me.ENABL_2.BackColor = System.Drawing.Color.White
        Me.ENABL_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ENABL_2.Location = New System.Drawing.Point(199, 98)
        Me.ENABL_2.Name = "ENABL_2"
        Me.ENABL_2.Size = New System.Drawing.Size(36, 20)
        Me.ENABL_2.TabIndex = 307
        Me.ENABL_2.Text = "Off"
        Me.ENABL_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ENAB_2
        '
        Me.ENAB_2.Location = New System.Drawing.Point(199, 98)
        Me.ENAB_2.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ENAB_2.Name = "ENAB_2"
        Me.ENAB_2.Size = New System.Drawing.Size(52, 21)
        Me.ENAB_2.TabIndex = 306
        '
        'ENABL_1
        '
        Me.ENABL_1.BackColor = System.Drawing.Color.White
        Me.ENABL_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ENABL_1.Location = New System.Drawing.Point(199, 70)
        Me.ENABL_1.Name = "ENABL_1"
        Me.ENABL_1.Size = New System.Drawing.Size(36, 20)
        Me.ENABL_1.TabIndex = 305
        Me.ENABL_1.Text = "Off"
        Me.ENABL_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ENAB_1
        '
        Me.ENAB_1.Location = New System.Drawing.Point(199, 70)
        Me.ENAB_1.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ENAB_1.Name = "ENAB_1"
        Me.ENAB_1.Size = New System.Drawing.Size(52, 21)
        Me.ENAB_1.TabIndex = 304
        '
        'ENABL_0
        '
        Me.ENABL_0.BackColor = System.Drawing.Color.White
        Me.ENABL_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ENABL_0.Location = New System.Drawing.Point(199, 42)
        Me.ENABL_0.Name = "ENABL_0"
        Me.ENABL_0.Size = New System.Drawing.Size(36, 20)
        Me.ENABL_0.TabIndex = 303
        Me.ENABL_0.Text = "Off"
        Me.ENABL_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ENAB_0
        '
        Me.ENAB_0.Location = New System.Drawing.Point(199, 42)
        Me.ENAB_0.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ENAB_0.Name = "ENAB_0"
        Me.ENAB_0.Size = New System.Drawing.Size(52, 21)
        Me.ENAB_0.TabIndex = 302
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(71, 22)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(91, 13)
        Me.Label4.TabIndex = 268
        Me.Label4.Tag = "3"
        Me.Label4.Text = "Value"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox4_15
        '
        Me.TextBox4_15.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox4_15.Location = New System.Drawing.Point(27, 463)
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
        Me.TextBox4_14.Location = New System.Drawing.Point(27, 435)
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
        Me.TextBox4_13.Location = New System.Drawing.Point(27, 407)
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
        Me.TextBox4_12.Location = New System.Drawing.Point(27, 379)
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
        Me.TextBox4_11.Location = New System.Drawing.Point(27, 351)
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
        Me.TextBox4_10.Location = New System.Drawing.Point(28, 323)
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
        Me.TextBox4_9.Location = New System.Drawing.Point(27, 295)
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
        Me.TextBox4_8.Location = New System.Drawing.Point(28, 267)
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
        Me.TextBox4_7.Location = New System.Drawing.Point(27, 239)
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
        Me.TextBox4_6.Location = New System.Drawing.Point(28, 211)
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
        Me.TextBox4_5.Location = New System.Drawing.Point(28, 183)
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
        Me.TextBox4_4.Location = New System.Drawing.Point(28, 155)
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
        Me.TextBox4_3.Location = New System.Drawing.Point(28, 127)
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
        Me.TextBox4_2.Location = New System.Drawing.Point(28, 99)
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
        Me.TextBox4_1.Location = New System.Drawing.Point(28, 71)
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
        Me.TextBox4_0.Location = New System.Drawing.Point(28, 43)
        Me.TextBox4_0.Margin = New System.Windows.Forms.Padding(6, 3, 6, 3)
        Me.TextBox4_0.Name = "TextBox4_0"
        Me.TextBox4_0.ReadOnly = True
        Me.TextBox4_0.Size = New System.Drawing.Size(21, 21)
        Me.TextBox4_0.TabIndex = 250
        Me.TextBox4_0.Text = "1"
        Me.TextBox4_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2_15
        '
        Me.TextBox2_15.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox2_15.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2_15.Location = New System.Drawing.Point(125, 463)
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
        Me.TextBox2_14.Location = New System.Drawing.Point(125, 435)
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
        Me.TextBox2_13.Location = New System.Drawing.Point(125, 407)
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
        Me.TextBox2_12.Location = New System.Drawing.Point(125, 379)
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
        Me.TextBox2_11.Location = New System.Drawing.Point(125, 351)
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
        Me.TextBox2_10.Location = New System.Drawing.Point(125, 323)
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
        Me.TextBox2_9.Location = New System.Drawing.Point(125, 295)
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
        Me.TextBox2_8.Location = New System.Drawing.Point(125, 267)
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
        Me.HScrollBar2_15.LargeChange = 1000
        Me.HScrollBar2_15.Location = New System.Drawing.Point(54, 463)
        Me.HScrollBar2_15.Maximum = 32767
        Me.HScrollBar2_15.Minimum = -32768
        Me.HScrollBar2_15.Name = "HScrollBar2_15"
        Me.HScrollBar2_15.Size = New System.Drawing.Size(64, 21)
        Me.HScrollBar2_15.TabIndex = 209
        '
        'HScrollBar2_14
        '
        Me.HScrollBar2_14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar2_14.LargeChange = 1000
        Me.HScrollBar2_14.Location = New System.Drawing.Point(54, 435)
        Me.HScrollBar2_14.Maximum = 32767
        Me.HScrollBar2_14.Minimum = -32768
        Me.HScrollBar2_14.Name = "HScrollBar2_14"
        Me.HScrollBar2_14.Size = New System.Drawing.Size(64, 21)
        Me.HScrollBar2_14.TabIndex = 208
        '
        'HScrollBar2_13
        '
        Me.HScrollBar2_13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar2_13.LargeChange = 1000
        Me.HScrollBar2_13.Location = New System.Drawing.Point(55, 407)
        Me.HScrollBar2_13.Maximum = 32767
        Me.HScrollBar2_13.Minimum = -32768
        Me.HScrollBar2_13.Name = "HScrollBar2_13"
        Me.HScrollBar2_13.Size = New System.Drawing.Size(64, 21)
        Me.HScrollBar2_13.TabIndex = 207
        '
        'HScrollBar2_12
        '
        Me.HScrollBar2_12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar2_12.LargeChange = 1000
        Me.HScrollBar2_12.Location = New System.Drawing.Point(55, 379)
        Me.HScrollBar2_12.Maximum = 32767
        Me.HScrollBar2_12.Minimum = -32768
        Me.HScrollBar2_12.Name = "HScrollBar2_12"
        Me.HScrollBar2_12.Size = New System.Drawing.Size(64, 21)
        Me.HScrollBar2_12.TabIndex = 202
        '
        'HScrollBar2_11
        '
        Me.HScrollBar2_11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar2_11.LargeChange = 1000
        Me.HScrollBar2_11.Location = New System.Drawing.Point(55, 351)
        Me.HScrollBar2_11.Maximum = 32767
        Me.HScrollBar2_11.Minimum = -32768
        Me.HScrollBar2_11.Name = "HScrollBar2_11"
        Me.HScrollBar2_11.Size = New System.Drawing.Size(64, 21)
        Me.HScrollBar2_11.TabIndex = 206
        '
        'HScrollBar2_10
        '
        Me.HScrollBar2_10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar2_10.LargeChange = 1000
        Me.HScrollBar2_10.Location = New System.Drawing.Point(55, 323)
        Me.HScrollBar2_10.Maximum = 32767
        Me.HScrollBar2_10.Minimum = -32768
        Me.HScrollBar2_10.Name = "HScrollBar2_10"
        Me.HScrollBar2_10.Size = New System.Drawing.Size(64, 21)
        Me.HScrollBar2_10.TabIndex = 205
        '
        'HScrollBar2_9
        '
        Me.HScrollBar2_9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar2_9.LargeChange = 1000
        Me.HScrollBar2_9.Location = New System.Drawing.Point(54, 295)
        Me.HScrollBar2_9.Maximum = 32767
        Me.HScrollBar2_9.Minimum = -32768
        Me.HScrollBar2_9.Name = "HScrollBar2_9"
        Me.HScrollBar2_9.Size = New System.Drawing.Size(64, 21)
        Me.HScrollBar2_9.TabIndex = 204
        '
        'HScrollBar2_8
        '
        Me.HScrollBar2_8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar2_8.LargeChange = 1000
        Me.HScrollBar2_8.Location = New System.Drawing.Point(55, 267)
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
        Me.TextBox2_7.Location = New System.Drawing.Point(125, 239)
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
        Me.TextBox2_6.Location = New System.Drawing.Point(125, 211)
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
        Me.TextBox2_5.Location = New System.Drawing.Point(125, 183)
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
        Me.TextBox2_4.Location = New System.Drawing.Point(125, 155)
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
        Me.TextBox2_3.Location = New System.Drawing.Point(125, 127)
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
        Me.TextBox2_2.Location = New System.Drawing.Point(125, 99)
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
        Me.TextBox2_1.Location = New System.Drawing.Point(125, 71)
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
        Me.TextBox2_0.Location = New System.Drawing.Point(125, 43)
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
        Me.HScrollBar2_7.LargeChange = 1000
        Me.HScrollBar2_7.Location = New System.Drawing.Point(54, 240)
        Me.HScrollBar2_7.Maximum = 32767
        Me.HScrollBar2_7.Minimum = -32768
        Me.HScrollBar2_7.Name = "HScrollBar2_7"
        Me.HScrollBar2_7.Size = New System.Drawing.Size(64, 21)
        Me.HScrollBar2_7.TabIndex = 193
        '
        'HScrollBar2_6
        '
        Me.HScrollBar2_6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar2_6.LargeChange = 1000
        Me.HScrollBar2_6.Location = New System.Drawing.Point(54, 212)
        Me.HScrollBar2_6.Maximum = 32767
        Me.HScrollBar2_6.Minimum = -32768
        Me.HScrollBar2_6.Name = "HScrollBar2_6"
        Me.HScrollBar2_6.Size = New System.Drawing.Size(64, 21)
        Me.HScrollBar2_6.TabIndex = 192
        '
        'HScrollBar2_5
        '
        Me.HScrollBar2_5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar2_5.LargeChange = 1000
        Me.HScrollBar2_5.Location = New System.Drawing.Point(55, 184)
        Me.HScrollBar2_5.Maximum = 32767
        Me.HScrollBar2_5.Minimum = -32768
        Me.HScrollBar2_5.Name = "HScrollBar2_5"
        Me.HScrollBar2_5.Size = New System.Drawing.Size(64, 21)
        Me.HScrollBar2_5.TabIndex = 191
        '
        'HScrollBar2_4
        '
        Me.HScrollBar2_4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar2_4.LargeChange = 1000
        Me.HScrollBar2_4.Location = New System.Drawing.Point(55, 156)
        Me.HScrollBar2_4.Maximum = 32767
        Me.HScrollBar2_4.Minimum = -32768
        Me.HScrollBar2_4.Name = "HScrollBar2_4"
        Me.HScrollBar2_4.Size = New System.Drawing.Size(64, 21)
        Me.HScrollBar2_4.TabIndex = 180
        '
        'HScrollBar2_3
        '
        Me.HScrollBar2_3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar2_3.LargeChange = 1000
        Me.HScrollBar2_3.Location = New System.Drawing.Point(55, 128)
        Me.HScrollBar2_3.Maximum = 32767
        Me.HScrollBar2_3.Minimum = -32768
        Me.HScrollBar2_3.Name = "HScrollBar2_3"
        Me.HScrollBar2_3.Size = New System.Drawing.Size(64, 21)
        Me.HScrollBar2_3.TabIndex = 190
        '
        'HScrollBar2_2
        '
        Me.HScrollBar2_2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar2_2.LargeChange = 1000
        Me.HScrollBar2_2.Location = New System.Drawing.Point(55, 100)
        Me.HScrollBar2_2.Maximum = 32767
        Me.HScrollBar2_2.Minimum = -32768
        Me.HScrollBar2_2.Name = "HScrollBar2_2"
        Me.HScrollBar2_2.Size = New System.Drawing.Size(64, 21)
        Me.HScrollBar2_2.TabIndex = 189
        '
        'HScrollBar2_1
        '
        Me.HScrollBar2_1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar2_1.LargeChange = 1000
        Me.HScrollBar2_1.Location = New System.Drawing.Point(54, 70)
        Me.HScrollBar2_1.Maximum = 32767
        Me.HScrollBar2_1.Minimum = -32768
        Me.HScrollBar2_1.Name = "HScrollBar2_1"
        Me.HScrollBar2_1.Size = New System.Drawing.Size(64, 21)
        Me.HScrollBar2_1.TabIndex = 188
        '
        'HScrollBar2_0
        '
        Me.HScrollBar2_0.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar2_0.LargeChange = 1000
        Me.HScrollBar2_0.Location = New System.Drawing.Point(55, 43)
        Me.HScrollBar2_0.Maximum = 32767
        Me.HScrollBar2_0.Minimum = -32768
        Me.HScrollBar2_0.Name = "HScrollBar2_0"
        Me.HScrollBar2_0.Size = New System.Drawing.Size(64, 21)
        Me.HScrollBar2_0.TabIndex = 187
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ENAML_15)
        Me.GroupBox1.Controls.Add(Me.ENAM_15)
        Me.GroupBox1.Controls.Add(Me.ENAML_14)
        Me.GroupBox1.Controls.Add(Me.ENAM_14)
        Me.GroupBox1.Controls.Add(Me.ENAML_13)
        Me.GroupBox1.Controls.Add(Me.ENAM_13)
        Me.GroupBox1.Controls.Add(Me.ENAML_12)
        Me.GroupBox1.Controls.Add(Me.ENAM_12)
        Me.GroupBox1.Controls.Add(Me.ENAML_11)
        Me.GroupBox1.Controls.Add(Me.ENAM_11)
        Me.GroupBox1.Controls.Add(Me.ENAML_10)
        Me.GroupBox1.Controls.Add(Me.ENAM_10)
        Me.GroupBox1.Controls.Add(Me.ENAML_9)
        Me.GroupBox1.Controls.Add(Me.ENAM_9)
        Me.GroupBox1.Controls.Add(Me.ENAML_8)
        Me.GroupBox1.Controls.Add(Me.ENAM_8)
        Me.GroupBox1.Controls.Add(Me.ENAML_7)
        Me.GroupBox1.Controls.Add(Me.ENAM_7)
        Me.GroupBox1.Controls.Add(Me.ENAML_6)
        Me.GroupBox1.Controls.Add(Me.ENAM_6)
        Me.GroupBox1.Controls.Add(Me.ENAML_5)
        Me.GroupBox1.Controls.Add(Me.ENAM_5)
        Me.GroupBox1.Controls.Add(Me.ENAML_4)
        Me.GroupBox1.Controls.Add(Me.ENAM_4)
        Me.GroupBox1.Controls.Add(Me.ENAML_3)
        Me.GroupBox1.Controls.Add(Me.ENAM_3)
        Me.GroupBox1.Controls.Add(Me.ENAML_2)
        Me.GroupBox1.Controls.Add(Me.ENAM_2)
        Me.GroupBox1.Controls.Add(Me.ENAML_1)
        Me.GroupBox1.Controls.Add(Me.ENAM_1)
        Me.GroupBox1.Controls.Add(Me.ENAML_0)
        Me.GroupBox1.Controls.Add(Me.ENAM_0)
        Me.GroupBox1.Controls.Add(Me.Label3)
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
        Me.GroupBox1.Location = New System.Drawing.Point(8, 4)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.GroupBox1.Size = New System.Drawing.Size(278, 495)
        Me.GroupBox1.TabIndex = 201
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Tag = "2"
        Me.GroupBox1.Text = "Moneta"
        '
        'ENAML_15
        '
        Me.ENAML_15.BackColor = System.Drawing.Color.White
        Me.ENAML_15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ENAML_15.Location = New System.Drawing.Point(200, 464)
        Me.ENAML_15.Name = "ENAML_15"
        Me.ENAML_15.Size = New System.Drawing.Size(36, 20)
        Me.ENAML_15.TabIndex = 301
        Me.ENAML_15.Text = "Off"
        Me.ENAML_15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ENAM_15
        '
        Me.ENAM_15.Location = New System.Drawing.Point(200, 464)
        Me.ENAM_15.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ENAM_15.Name = "ENAM_15"
        Me.ENAM_15.Size = New System.Drawing.Size(52, 21)
        Me.ENAM_15.TabIndex = 300
        '
        'ENAML_14
        '
        Me.ENAML_14.BackColor = System.Drawing.Color.White
        Me.ENAML_14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ENAML_14.Location = New System.Drawing.Point(200, 436)
        Me.ENAML_14.Name = "ENAML_14"
        Me.ENAML_14.Size = New System.Drawing.Size(36, 20)
        Me.ENAML_14.TabIndex = 299
        Me.ENAML_14.Text = "Off"
        Me.ENAML_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ENAM_14
        '
        Me.ENAM_14.Location = New System.Drawing.Point(200, 436)
        Me.ENAM_14.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ENAM_14.Name = "ENAM_14"
        Me.ENAM_14.Size = New System.Drawing.Size(52, 21)
        Me.ENAM_14.TabIndex = 298
        '
        'ENAML_13
        '
        Me.ENAML_13.BackColor = System.Drawing.Color.White
        Me.ENAML_13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ENAML_13.Location = New System.Drawing.Point(200, 408)
        Me.ENAML_13.Name = "ENAML_13"
        Me.ENAML_13.Size = New System.Drawing.Size(36, 20)
        Me.ENAML_13.TabIndex = 297
        Me.ENAML_13.Text = "Off"
        Me.ENAML_13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ENAM_13
        '
        Me.ENAM_13.Location = New System.Drawing.Point(200, 408)
        Me.ENAM_13.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ENAM_13.Name = "ENAM_13"
        Me.ENAM_13.Size = New System.Drawing.Size(52, 21)
        Me.ENAM_13.TabIndex = 296
        '
        'ENAML_12
        '
        Me.ENAML_12.BackColor = System.Drawing.Color.White
        Me.ENAML_12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ENAML_12.Location = New System.Drawing.Point(198, 380)
        Me.ENAML_12.Name = "ENAML_12"
        Me.ENAML_12.Size = New System.Drawing.Size(36, 20)
        Me.ENAML_12.TabIndex = 295
        Me.ENAML_12.Text = "Off"
        Me.ENAML_12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ENAM_12
        '
        Me.ENAM_12.Location = New System.Drawing.Point(200, 380)
        Me.ENAM_12.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ENAM_12.Name = "ENAM_12"
        Me.ENAM_12.Size = New System.Drawing.Size(52, 21)
        Me.ENAM_12.TabIndex = 294
        '
        'ENAML_11
        '
        Me.ENAML_11.BackColor = System.Drawing.Color.White
        Me.ENAML_11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ENAML_11.Location = New System.Drawing.Point(200, 352)
        Me.ENAML_11.Name = "ENAML_11"
        Me.ENAML_11.Size = New System.Drawing.Size(36, 20)
        Me.ENAML_11.TabIndex = 293
        Me.ENAML_11.Text = "Off"
        Me.ENAML_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ENAM_11
        '
        Me.ENAM_11.Location = New System.Drawing.Point(200, 352)
        Me.ENAM_11.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ENAM_11.Name = "ENAM_11"
        Me.ENAM_11.Size = New System.Drawing.Size(52, 21)
        Me.ENAM_11.TabIndex = 292
        '
        'ENAML_10
        '
        Me.ENAML_10.BackColor = System.Drawing.Color.White
        Me.ENAML_10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ENAML_10.Location = New System.Drawing.Point(200, 324)
        Me.ENAML_10.Name = "ENAML_10"
        Me.ENAML_10.Size = New System.Drawing.Size(36, 20)
        Me.ENAML_10.TabIndex = 291
        Me.ENAML_10.Text = "Off"
        Me.ENAML_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ENAM_10
        '
        Me.ENAM_10.Location = New System.Drawing.Point(200, 324)
        Me.ENAM_10.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ENAM_10.Name = "ENAM_10"
        Me.ENAM_10.Size = New System.Drawing.Size(52, 21)
        Me.ENAM_10.TabIndex = 290
        '
        'ENAML_9
        '
        Me.ENAML_9.BackColor = System.Drawing.Color.White
        Me.ENAML_9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ENAML_9.Location = New System.Drawing.Point(200, 295)
        Me.ENAML_9.Name = "ENAML_9"
        Me.ENAML_9.Size = New System.Drawing.Size(36, 20)
        Me.ENAML_9.TabIndex = 289
        Me.ENAML_9.Text = "Off"
        Me.ENAML_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ENAM_9
        '
        Me.ENAM_9.Location = New System.Drawing.Point(200, 295)
        Me.ENAM_9.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ENAM_9.Name = "ENAM_9"
        Me.ENAM_9.Size = New System.Drawing.Size(52, 21)
        Me.ENAM_9.TabIndex = 288
        '
        'ENAML_8
        '
        Me.ENAML_8.BackColor = System.Drawing.Color.White
        Me.ENAML_8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ENAML_8.Location = New System.Drawing.Point(200, 267)
        Me.ENAML_8.Name = "ENAML_8"
        Me.ENAML_8.Size = New System.Drawing.Size(36, 20)
        Me.ENAML_8.TabIndex = 287
        Me.ENAML_8.Text = "Off"
        Me.ENAML_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ENAM_8
        '
        Me.ENAM_8.Location = New System.Drawing.Point(200, 267)
        Me.ENAM_8.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ENAM_8.Name = "ENAM_8"
        Me.ENAM_8.Size = New System.Drawing.Size(52, 21)
        Me.ENAM_8.TabIndex = 286
        '
        'ENAML_7
        '
        Me.ENAML_7.BackColor = System.Drawing.Color.White
        Me.ENAML_7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ENAML_7.Location = New System.Drawing.Point(200, 240)
        Me.ENAML_7.Name = "ENAML_7"
        Me.ENAML_7.Size = New System.Drawing.Size(36, 20)
        Me.ENAML_7.TabIndex = 285
        Me.ENAML_7.Text = "Off"
        Me.ENAML_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ENAM_7
        '
        Me.ENAM_7.Location = New System.Drawing.Point(200, 240)
        Me.ENAM_7.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ENAM_7.Name = "ENAM_7"
        Me.ENAM_7.Size = New System.Drawing.Size(52, 21)
        Me.ENAM_7.TabIndex = 284
        '
        'ENAML_6
        '
        Me.ENAML_6.BackColor = System.Drawing.Color.White
        Me.ENAML_6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ENAML_6.Location = New System.Drawing.Point(200, 212)
        Me.ENAML_6.Name = "ENAML_6"
        Me.ENAML_6.Size = New System.Drawing.Size(36, 20)
        Me.ENAML_6.TabIndex = 283
        Me.ENAML_6.Text = "Off"
        Me.ENAML_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ENAM_6
        '
        Me.ENAM_6.Location = New System.Drawing.Point(200, 212)
        Me.ENAM_6.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ENAM_6.Name = "ENAM_6"
        Me.ENAM_6.Size = New System.Drawing.Size(52, 21)
        Me.ENAM_6.TabIndex = 282
        '
        'ENAML_5
        '
        Me.ENAML_5.BackColor = System.Drawing.Color.White
        Me.ENAML_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ENAML_5.Location = New System.Drawing.Point(200, 184)
        Me.ENAML_5.Name = "ENAML_5"
        Me.ENAML_5.Size = New System.Drawing.Size(36, 20)
        Me.ENAML_5.TabIndex = 281
        Me.ENAML_5.Text = "Off"
        Me.ENAML_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ENAM_5
        '
        Me.ENAM_5.Location = New System.Drawing.Point(200, 184)
        Me.ENAM_5.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ENAM_5.Name = "ENAM_5"
        Me.ENAM_5.Size = New System.Drawing.Size(52, 21)
        Me.ENAM_5.TabIndex = 280
        '
        'ENAML_4
        '
        Me.ENAML_4.BackColor = System.Drawing.Color.White
        Me.ENAML_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ENAML_4.Location = New System.Drawing.Point(200, 156)
        Me.ENAML_4.Name = "ENAML_4"
        Me.ENAML_4.Size = New System.Drawing.Size(36, 20)
        Me.ENAML_4.TabIndex = 279
        Me.ENAML_4.Text = "Off"
        Me.ENAML_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ENAM_4
        '
        Me.ENAM_4.Location = New System.Drawing.Point(200, 156)
        Me.ENAM_4.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ENAM_4.Name = "ENAM_4"
        Me.ENAM_4.Size = New System.Drawing.Size(52, 21)
        Me.ENAM_4.TabIndex = 278
        '
        'ENAML_3
        '
        Me.ENAML_3.BackColor = System.Drawing.Color.White
        Me.ENAML_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ENAML_3.Location = New System.Drawing.Point(200, 128)
        Me.ENAML_3.Name = "ENAML_3"
        Me.ENAML_3.Size = New System.Drawing.Size(36, 20)
        Me.ENAML_3.TabIndex = 277
        Me.ENAML_3.Text = "Off"
        Me.ENAML_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ENAM_3
        '
        Me.ENAM_3.Location = New System.Drawing.Point(200, 128)
        Me.ENAM_3.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ENAM_3.Name = "ENAM_3"
        Me.ENAM_3.Size = New System.Drawing.Size(52, 21)
        Me.ENAM_3.TabIndex = 276
        '
        'ENAML_2
        '
        Me.ENAML_2.BackColor = System.Drawing.Color.White
        Me.ENAML_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ENAML_2.Location = New System.Drawing.Point(200, 100)
        Me.ENAML_2.Name = "ENAML_2"
        Me.ENAML_2.Size = New System.Drawing.Size(36, 20)
        Me.ENAML_2.TabIndex = 275
        Me.ENAML_2.Text = "Off"
        Me.ENAML_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ENAM_2
        '
        Me.ENAM_2.Location = New System.Drawing.Point(200, 100)
        Me.ENAM_2.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ENAM_2.Name = "ENAM_2"
        Me.ENAM_2.Size = New System.Drawing.Size(52, 21)
        Me.ENAM_2.TabIndex = 274
        '
        'ENAML_1
        '
        Me.ENAML_1.BackColor = System.Drawing.Color.White
        Me.ENAML_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ENAML_1.Location = New System.Drawing.Point(200, 72)
        Me.ENAML_1.Name = "ENAML_1"
        Me.ENAML_1.Size = New System.Drawing.Size(36, 20)
        Me.ENAML_1.TabIndex = 273
        Me.ENAML_1.Text = "Off"
        Me.ENAML_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ENAM_1
        '
        Me.ENAM_1.Location = New System.Drawing.Point(200, 72)
        Me.ENAM_1.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ENAM_1.Name = "ENAM_1"
        Me.ENAM_1.Size = New System.Drawing.Size(52, 21)
        Me.ENAM_1.TabIndex = 272
        '
        'ENAML_0
        '
        Me.ENAML_0.BackColor = System.Drawing.Color.White
        Me.ENAML_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ENAML_0.Location = New System.Drawing.Point(200, 44)
        Me.ENAML_0.Name = "ENAML_0"
        Me.ENAML_0.Size = New System.Drawing.Size(36, 20)
        Me.ENAML_0.TabIndex = 271
        Me.ENAML_0.Text = "Off"
        Me.ENAML_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ENAM_0
        '
        Me.ENAM_0.Location = New System.Drawing.Point(200, 44)
        Me.ENAM_0.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ENAM_0.Name = "ENAM_0"
        Me.ENAM_0.Size = New System.Drawing.Size(52, 21)
        Me.ENAM_0.TabIndex = 270
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(75, 22)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(91, 13)
        Me.Label3.TabIndex = 252
        Me.Label3.Tag = "3"
        Me.Label3.Text = "Value"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox3_15
        '
        Me.TextBox3_15.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox3_15.Location = New System.Drawing.Point(26, 463)
        Me.TextBox3_15.Margin = New System.Windows.Forms.Padding(6, 3, 6, 3)
        Me.TextBox3_15.Name = "TextBox3_15"
        Me.TextBox3_15.ReadOnly = True
        Me.TextBox3_15.Size = New System.Drawing.Size(21, 21)
        Me.TextBox3_15.TabIndex = 249
        Me.TextBox3_15.Text = "16"
        Me.TextBox3_15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3_14
        '
        Me.TextBox3_14.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox3_14.Location = New System.Drawing.Point(26, 435)
        Me.TextBox3_14.Margin = New System.Windows.Forms.Padding(6, 3, 6, 3)
        Me.TextBox3_14.Name = "TextBox3_14"
        Me.TextBox3_14.ReadOnly = True
        Me.TextBox3_14.Size = New System.Drawing.Size(21, 21)
        Me.TextBox3_14.TabIndex = 248
        Me.TextBox3_14.Text = "15"
        Me.TextBox3_14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3_13
        '
        Me.TextBox3_13.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox3_13.Location = New System.Drawing.Point(26, 407)
        Me.TextBox3_13.Margin = New System.Windows.Forms.Padding(6, 3, 6, 3)
        Me.TextBox3_13.Name = "TextBox3_13"
        Me.TextBox3_13.ReadOnly = True
        Me.TextBox3_13.Size = New System.Drawing.Size(21, 21)
        Me.TextBox3_13.TabIndex = 247
        Me.TextBox3_13.Text = "14"
        Me.TextBox3_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3_12
        '
        Me.TextBox3_12.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox3_12.Location = New System.Drawing.Point(26, 379)
        Me.TextBox3_12.Margin = New System.Windows.Forms.Padding(6, 3, 6, 3)
        Me.TextBox3_12.Name = "TextBox3_12"
        Me.TextBox3_12.ReadOnly = True
        Me.TextBox3_12.Size = New System.Drawing.Size(21, 21)
        Me.TextBox3_12.TabIndex = 246
        Me.TextBox3_12.Text = "13"
        Me.TextBox3_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3_11
        '
        Me.TextBox3_11.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox3_11.Location = New System.Drawing.Point(26, 351)
        Me.TextBox3_11.Margin = New System.Windows.Forms.Padding(6, 3, 6, 3)
        Me.TextBox3_11.Name = "TextBox3_11"
        Me.TextBox3_11.ReadOnly = True
        Me.TextBox3_11.Size = New System.Drawing.Size(21, 21)
        Me.TextBox3_11.TabIndex = 245
        Me.TextBox3_11.Text = "12"
        Me.TextBox3_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3_10
        '
        Me.TextBox3_10.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox3_10.Location = New System.Drawing.Point(27, 323)
        Me.TextBox3_10.Margin = New System.Windows.Forms.Padding(6, 3, 6, 3)
        Me.TextBox3_10.Name = "TextBox3_10"
        Me.TextBox3_10.ReadOnly = True
        Me.TextBox3_10.Size = New System.Drawing.Size(21, 21)
        Me.TextBox3_10.TabIndex = 244
        Me.TextBox3_10.Text = "11"
        Me.TextBox3_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3_9
        '
        Me.TextBox3_9.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox3_9.Location = New System.Drawing.Point(26, 295)
        Me.TextBox3_9.Margin = New System.Windows.Forms.Padding(6, 3, 6, 3)
        Me.TextBox3_9.Name = "TextBox3_9"
        Me.TextBox3_9.ReadOnly = True
        Me.TextBox3_9.Size = New System.Drawing.Size(21, 21)
        Me.TextBox3_9.TabIndex = 243
        Me.TextBox3_9.Text = "10"
        Me.TextBox3_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3_8
        '
        Me.TextBox3_8.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox3_8.Location = New System.Drawing.Point(27, 267)
        Me.TextBox3_8.Margin = New System.Windows.Forms.Padding(6, 3, 6, 3)
        Me.TextBox3_8.Name = "TextBox3_8"
        Me.TextBox3_8.ReadOnly = True
        Me.TextBox3_8.Size = New System.Drawing.Size(21, 21)
        Me.TextBox3_8.TabIndex = 242
        Me.TextBox3_8.Text = "9"
        Me.TextBox3_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3_7
        '
        Me.TextBox3_7.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox3_7.Location = New System.Drawing.Point(26, 239)
        Me.TextBox3_7.Margin = New System.Windows.Forms.Padding(6, 3, 6, 3)
        Me.TextBox3_7.Name = "TextBox3_7"
        Me.TextBox3_7.ReadOnly = True
        Me.TextBox3_7.Size = New System.Drawing.Size(21, 21)
        Me.TextBox3_7.TabIndex = 241
        Me.TextBox3_7.Text = "8"
        Me.TextBox3_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3_6
        '
        Me.TextBox3_6.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox3_6.Location = New System.Drawing.Point(27, 211)
        Me.TextBox3_6.Margin = New System.Windows.Forms.Padding(6, 3, 6, 3)
        Me.TextBox3_6.Name = "TextBox3_6"
        Me.TextBox3_6.ReadOnly = True
        Me.TextBox3_6.Size = New System.Drawing.Size(21, 21)
        Me.TextBox3_6.TabIndex = 240
        Me.TextBox3_6.Text = "7"
        Me.TextBox3_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3_5
        '
        Me.TextBox3_5.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox3_5.Location = New System.Drawing.Point(27, 183)
        Me.TextBox3_5.Margin = New System.Windows.Forms.Padding(6, 3, 6, 3)
        Me.TextBox3_5.Name = "TextBox3_5"
        Me.TextBox3_5.ReadOnly = True
        Me.TextBox3_5.Size = New System.Drawing.Size(21, 21)
        Me.TextBox3_5.TabIndex = 239
        Me.TextBox3_5.Text = "6"
        Me.TextBox3_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3_4
        '
        Me.TextBox3_4.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox3_4.Location = New System.Drawing.Point(27, 155)
        Me.TextBox3_4.Margin = New System.Windows.Forms.Padding(6, 3, 6, 3)
        Me.TextBox3_4.Name = "TextBox3_4"
        Me.TextBox3_4.ReadOnly = True
        Me.TextBox3_4.Size = New System.Drawing.Size(21, 21)
        Me.TextBox3_4.TabIndex = 238
        Me.TextBox3_4.Text = "5"
        Me.TextBox3_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3_3
        '
        Me.TextBox3_3.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox3_3.Location = New System.Drawing.Point(27, 127)
        Me.TextBox3_3.Margin = New System.Windows.Forms.Padding(6, 3, 6, 3)
        Me.TextBox3_3.Name = "TextBox3_3"
        Me.TextBox3_3.ReadOnly = True
        Me.TextBox3_3.Size = New System.Drawing.Size(21, 21)
        Me.TextBox3_3.TabIndex = 237
        Me.TextBox3_3.Text = "4"
        Me.TextBox3_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3_2
        '
        Me.TextBox3_2.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox3_2.Location = New System.Drawing.Point(27, 99)
        Me.TextBox3_2.Margin = New System.Windows.Forms.Padding(6, 3, 6, 3)
        Me.TextBox3_2.Name = "TextBox3_2"
        Me.TextBox3_2.ReadOnly = True
        Me.TextBox3_2.Size = New System.Drawing.Size(21, 21)
        Me.TextBox3_2.TabIndex = 236
        Me.TextBox3_2.Text = "3"
        Me.TextBox3_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3_1
        '
        Me.TextBox3_1.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox3_1.Location = New System.Drawing.Point(27, 71)
        Me.TextBox3_1.Margin = New System.Windows.Forms.Padding(6, 3, 6, 3)
        Me.TextBox3_1.Name = "TextBox3_1"
        Me.TextBox3_1.ReadOnly = True
        Me.TextBox3_1.Size = New System.Drawing.Size(21, 21)
        Me.TextBox3_1.TabIndex = 235
        Me.TextBox3_1.Text = "2"
        Me.TextBox3_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3_0
        '
        Me.TextBox3_0.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox3_0.Location = New System.Drawing.Point(27, 43)
        Me.TextBox3_0.Margin = New System.Windows.Forms.Padding(6, 3, 6, 3)
        Me.TextBox3_0.Name = "TextBox3_0"
        Me.TextBox3_0.ReadOnly = True
        Me.TextBox3_0.Size = New System.Drawing.Size(21, 21)
        Me.TextBox3_0.TabIndex = 234
        Me.TextBox3_0.Text = "1"
        Me.TextBox3_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1_15
        '
        Me.TextBox1_15.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1_15.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1_15.Location = New System.Drawing.Point(124, 463)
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
        Me.TextBox1_14.Location = New System.Drawing.Point(124, 435)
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
        Me.TextBox1_13.Location = New System.Drawing.Point(124, 407)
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
        Me.TextBox1_12.Location = New System.Drawing.Point(124, 379)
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
        Me.TextBox1_11.Location = New System.Drawing.Point(124, 351)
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
        Me.TextBox1_10.Location = New System.Drawing.Point(124, 323)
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
        Me.TextBox1_9.Location = New System.Drawing.Point(124, 295)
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
        Me.TextBox1_8.Location = New System.Drawing.Point(124, 267)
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
        Me.HScrollBar1_15.LargeChange = 1000
        Me.HScrollBar1_15.Location = New System.Drawing.Point(53, 464)
        Me.HScrollBar1_15.Maximum = 32767
        Me.HScrollBar1_15.Minimum = -32768
        Me.HScrollBar1_15.Name = "HScrollBar1_15"
        Me.HScrollBar1_15.Size = New System.Drawing.Size(64, 21)
        Me.HScrollBar1_15.TabIndex = 209
        '
        'HScrollBar1_14
        '
        Me.HScrollBar1_14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar1_14.LargeChange = 1000
        Me.HScrollBar1_14.Location = New System.Drawing.Point(53, 436)
        Me.HScrollBar1_14.Maximum = 32767
        Me.HScrollBar1_14.Minimum = -32768
        Me.HScrollBar1_14.Name = "HScrollBar1_14"
        Me.HScrollBar1_14.Size = New System.Drawing.Size(64, 21)
        Me.HScrollBar1_14.TabIndex = 208
        '
        'HScrollBar1_13
        '
        Me.HScrollBar1_13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar1_13.LargeChange = 1000
        Me.HScrollBar1_13.Location = New System.Drawing.Point(54, 408)
        Me.HScrollBar1_13.Maximum = 32767
        Me.HScrollBar1_13.Minimum = -32768
        Me.HScrollBar1_13.Name = "HScrollBar1_13"
        Me.HScrollBar1_13.Size = New System.Drawing.Size(64, 21)
        Me.HScrollBar1_13.TabIndex = 207
        '
        'HScrollBar1_12
        '
        Me.HScrollBar1_12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar1_12.LargeChange = 1000
        Me.HScrollBar1_12.Location = New System.Drawing.Point(54, 380)
        Me.HScrollBar1_12.Maximum = 32767
        Me.HScrollBar1_12.Minimum = -32768
        Me.HScrollBar1_12.Name = "HScrollBar1_12"
        Me.HScrollBar1_12.Size = New System.Drawing.Size(64, 21)
        Me.HScrollBar1_12.TabIndex = 202
        '
        'HScrollBar1_11
        '
        Me.HScrollBar1_11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar1_11.LargeChange = 1000
        Me.HScrollBar1_11.Location = New System.Drawing.Point(54, 352)
        Me.HScrollBar1_11.Maximum = 32767
        Me.HScrollBar1_11.Minimum = -32768
        Me.HScrollBar1_11.Name = "HScrollBar1_11"
        Me.HScrollBar1_11.Size = New System.Drawing.Size(64, 21)
        Me.HScrollBar1_11.TabIndex = 206
        '
        'HScrollBar1_10
        '
        Me.HScrollBar1_10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar1_10.LargeChange = 1000
        Me.HScrollBar1_10.Location = New System.Drawing.Point(54, 324)
        Me.HScrollBar1_10.Maximum = 32767
        Me.HScrollBar1_10.Minimum = -32768
        Me.HScrollBar1_10.Name = "HScrollBar1_10"
        Me.HScrollBar1_10.Size = New System.Drawing.Size(64, 21)
        Me.HScrollBar1_10.TabIndex = 205
        '
        'HScrollBar1_9
        '
        Me.HScrollBar1_9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar1_9.LargeChange = 1000
        Me.HScrollBar1_9.Location = New System.Drawing.Point(53, 294)
        Me.HScrollBar1_9.Maximum = 32767
        Me.HScrollBar1_9.Minimum = -32768
        Me.HScrollBar1_9.Name = "HScrollBar1_9"
        Me.HScrollBar1_9.Size = New System.Drawing.Size(64, 21)
        Me.HScrollBar1_9.TabIndex = 204
        '
        'HScrollBar1_8
        '
        Me.HScrollBar1_8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar1_8.LargeChange = 1000
        Me.HScrollBar1_8.Location = New System.Drawing.Point(54, 267)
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
        Me.TextBox1_7.Location = New System.Drawing.Point(124, 239)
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
        Me.TextBox1_6.Location = New System.Drawing.Point(124, 211)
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
        Me.TextBox1_5.Location = New System.Drawing.Point(124, 183)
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
        Me.TextBox1_4.Location = New System.Drawing.Point(124, 155)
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
        Me.TextBox1_3.Location = New System.Drawing.Point(124, 127)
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
        Me.TextBox1_2.Location = New System.Drawing.Point(124, 99)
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
        Me.TextBox1_1.Location = New System.Drawing.Point(124, 71)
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
        Me.TextBox1_0.Location = New System.Drawing.Point(124, 43)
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
        Me.HScrollBar1_7.LargeChange = 1000
        Me.HScrollBar1_7.Location = New System.Drawing.Point(53, 240)
        Me.HScrollBar1_7.Maximum = 32767
        Me.HScrollBar1_7.Minimum = -32768
        Me.HScrollBar1_7.Name = "HScrollBar1_7"
        Me.HScrollBar1_7.Size = New System.Drawing.Size(64, 21)
        Me.HScrollBar1_7.TabIndex = 193
        '
        'HScrollBar1_6
        '
        Me.HScrollBar1_6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar1_6.LargeChange = 1000
        Me.HScrollBar1_6.Location = New System.Drawing.Point(53, 212)
        Me.HScrollBar1_6.Maximum = 32767
        Me.HScrollBar1_6.Minimum = -32768
        Me.HScrollBar1_6.Name = "HScrollBar1_6"
        Me.HScrollBar1_6.Size = New System.Drawing.Size(64, 21)
        Me.HScrollBar1_6.TabIndex = 192
        '
        'HScrollBar1_5
        '
        Me.HScrollBar1_5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar1_5.LargeChange = 1000
        Me.HScrollBar1_5.Location = New System.Drawing.Point(54, 184)
        Me.HScrollBar1_5.Maximum = 32767
        Me.HScrollBar1_5.Minimum = -32768
        Me.HScrollBar1_5.Name = "HScrollBar1_5"
        Me.HScrollBar1_5.Size = New System.Drawing.Size(64, 21)
        Me.HScrollBar1_5.TabIndex = 191
        '
        'HScrollBar1_4
        '
        Me.HScrollBar1_4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar1_4.LargeChange = 1000
        Me.HScrollBar1_4.Location = New System.Drawing.Point(54, 156)
        Me.HScrollBar1_4.Maximum = 32767
        Me.HScrollBar1_4.Minimum = -32768
        Me.HScrollBar1_4.Name = "HScrollBar1_4"
        Me.HScrollBar1_4.Size = New System.Drawing.Size(64, 21)
        Me.HScrollBar1_4.TabIndex = 180
        '
        'HScrollBar1_3
        '
        Me.HScrollBar1_3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar1_3.LargeChange = 1000
        Me.HScrollBar1_3.Location = New System.Drawing.Point(54, 128)
        Me.HScrollBar1_3.Maximum = 32767
        Me.HScrollBar1_3.Minimum = -32768
        Me.HScrollBar1_3.Name = "HScrollBar1_3"
        Me.HScrollBar1_3.Size = New System.Drawing.Size(64, 21)
        Me.HScrollBar1_3.TabIndex = 190
        '
        'HScrollBar1_2
        '
        Me.HScrollBar1_2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar1_2.LargeChange = 1000
        Me.HScrollBar1_2.Location = New System.Drawing.Point(54, 100)
        Me.HScrollBar1_2.Maximum = 32767
        Me.HScrollBar1_2.Minimum = -32768
        Me.HScrollBar1_2.Name = "HScrollBar1_2"
        Me.HScrollBar1_2.Size = New System.Drawing.Size(64, 21)
        Me.HScrollBar1_2.TabIndex = 189
        '
        'HScrollBar1_1
        '
        Me.HScrollBar1_1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar1_1.LargeChange = 1000
        Me.HScrollBar1_1.Location = New System.Drawing.Point(53, 70)
        Me.HScrollBar1_1.Maximum = 32767
        Me.HScrollBar1_1.Minimum = -32768
        Me.HScrollBar1_1.Name = "HScrollBar1_1"
        Me.HScrollBar1_1.Size = New System.Drawing.Size(64, 21)
        Me.HScrollBar1_1.TabIndex = 188
        '
        'HScrollBar1_0
        '
        Me.HScrollBar1_0.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar1_0.LargeChange = 1000
        Me.HScrollBar1_0.Location = New System.Drawing.Point(54, 43)
        Me.HScrollBar1_0.Maximum = 32767
        Me.HScrollBar1_0.Minimum = -32768
        Me.HScrollBar1_0.Name = "HScrollBar1_0"
        Me.HScrollBar1_0.Size = New System.Drawing.Size(64, 21)
        Me.HScrollBar1_0.TabIndex = 187
        '
        'Slabel1
        '
        Me.Slabel1.BackColor = System.Drawing.Color.Red
        Me.Slabel1.Location = New System.Drawing.Point(583, 22)
        Me.Slabel1.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Slabel1.Name = "Slabel1"
        Me.Slabel1.Size = New System.Drawing.Size(18, 17)
        Me.Slabel1.TabIndex = 229
        Me.Slabel1.Visible = False
        '
        'Slabel0
        '
        Me.Slabel0.BackColor = System.Drawing.Color.Red
        Me.Slabel0.Location = New System.Drawing.Point(583, 43)
        Me.Slabel0.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Slabel0.Name = "Slabel0"
        Me.Slabel0.Size = New System.Drawing.Size(18, 17)
        Me.Slabel0.TabIndex = 228
        Me.Slabel0.Visible = False
        '
        'FrmMoneteBanconote
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(583, 503)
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
        Me.Tag = "1"
        Me.Text = "Monete & Banconote"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.ENAB_15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ENAB_14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ENAB_13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ENAB_12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ENAB_11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ENAB_10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ENAB_9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ENAB_8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ENAB_7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ENAB_6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ENAB_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ENAB_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ENAB_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ENAB_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ENAB_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ENAB_0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.ENAM_15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ENAM_14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ENAM_13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ENAM_12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ENAM_11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ENAM_10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ENAM_9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ENAM_8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ENAM_7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ENAM_6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ENAM_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ENAM_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ENAM_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ENAM_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ENAM_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ENAM_0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
