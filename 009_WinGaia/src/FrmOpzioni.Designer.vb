Partial Class FrmOpzioni
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla tramite l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmOpzioni))
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.ENABL_5 = New System.Windows.Forms.Label
        Me.ENAB_5 = New System.Windows.Forms.NumericUpDown
        Me.Label23 = New System.Windows.Forms.Label
        Me.ENABL3_0 = New System.Windows.Forms.Label
        Me.ENAB3_0 = New System.Windows.Forms.NumericUpDown
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown
        Me.Label18 = New System.Windows.Forms.Label
        Me.ENABL_4 = New System.Windows.Forms.Label
        Me.ENAB_4 = New System.Windows.Forms.NumericUpDown
        Me.Label3 = New System.Windows.Forms.Label
        Me.ENABL_3 = New System.Windows.Forms.Label
        Me.ENAB_3 = New System.Windows.Forms.NumericUpDown
        Me.ENABL_2 = New System.Windows.Forms.Label
        Me.ENAB_2 = New System.Windows.Forms.NumericUpDown
        Me.ENABL_1 = New System.Windows.Forms.Label
        Me.ENAB_1 = New System.Windows.Forms.NumericUpDown
        Me.ENABL_0 = New System.Windows.Forms.Label
        Me.ENAB_0 = New System.Windows.Forms.NumericUpDown
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2_1 = New System.Windows.Forms.Label
        Me.Label2_2 = New System.Windows.Forms.Label
        Me.Label2_0 = New System.Windows.Forms.Label
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.ENAZL_4 = New System.Windows.Forms.Label
        Me.ENAZ_4 = New System.Windows.Forms.NumericUpDown
        Me.ENAZL_3 = New System.Windows.Forms.Label
        Me.ENAZ_3 = New System.Windows.Forms.NumericUpDown
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.ENAVL_7 = New System.Windows.Forms.Label
        Me.ENAV_7 = New System.Windows.Forms.NumericUpDown
        Me.ENAVL_6 = New System.Windows.Forms.Label
        Me.ENAV_6 = New System.Windows.Forms.NumericUpDown
        Me.ENAVL_5 = New System.Windows.Forms.Label
        Me.ENAV_5 = New System.Windows.Forms.NumericUpDown
        Me.ENAVL_4 = New System.Windows.Forms.Label
        Me.ENAV_4 = New System.Windows.Forms.NumericUpDown
        Me.Label13 = New System.Windows.Forms.Label
        Me.ENAVL_3 = New System.Windows.Forms.Label
        Me.ENAV_3 = New System.Windows.Forms.NumericUpDown
        Me.Label12 = New System.Windows.Forms.Label
        Me.ENAVL_2 = New System.Windows.Forms.Label
        Me.ENAV_2 = New System.Windows.Forms.NumericUpDown
        Me.ENAVL_1 = New System.Windows.Forms.Label
        Me.ENAV_1 = New System.Windows.Forms.NumericUpDown
        Me.ENAVL_0 = New System.Windows.Forms.Label
        Me.ENAV_0 = New System.Windows.Forms.NumericUpDown
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.ENARL_6 = New System.Windows.Forms.Label
        Me.ENAR_6 = New System.Windows.Forms.NumericUpDown
        Me.ENARL_5 = New System.Windows.Forms.Label
        Me.ENAR_5 = New System.Windows.Forms.NumericUpDown
        Me.ENARL_4 = New System.Windows.Forms.Label
        Me.ENAR_4 = New System.Windows.Forms.NumericUpDown
        Me.ENARL_3 = New System.Windows.Forms.Label
        Me.ENAR_3 = New System.Windows.Forms.NumericUpDown
        Me.ENARL_2 = New System.Windows.Forms.Label
        Me.ENAR_2 = New System.Windows.Forms.NumericUpDown
        Me.ENARL_1 = New System.Windows.Forms.Label
        Me.ENAR_1 = New System.Windows.Forms.NumericUpDown
        Me.ENARL_0 = New System.Windows.Forms.Label
        Me.ENAR_0 = New System.Windows.Forms.NumericUpDown
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.EVADTS_2 = New System.Windows.Forms.RadioButton
        Me.EVADTS_1 = New System.Windows.Forms.RadioButton
        Me.ENAAL_0 = New System.Windows.Forms.Label
        Me.ENAA_0 = New System.Windows.Forms.NumericUpDown
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label1_7 = New System.Windows.Forms.Label
        Me.HS1_1 = New System.Windows.Forms.HScrollBar
        Me.TextBox1_6 = New System.Windows.Forms.TextBox
        Me.Label1_6 = New System.Windows.Forms.Label
        Me.HS1_0 = New System.Windows.Forms.HScrollBar
        Me.TextBox1_5 = New System.Windows.Forms.TextBox
        Me.Label1_5 = New System.Windows.Forms.Label
        Me.TextBox1_4 = New System.Windows.Forms.TextBox
        Me.TextBox1_3 = New System.Windows.Forms.TextBox
        Me.TextBox1_2 = New System.Windows.Forms.TextBox
        Me.TextBox1_1 = New System.Windows.Forms.TextBox
        Me.TextBox1_0 = New System.Windows.Forms.TextBox
        Me.Label1_4 = New System.Windows.Forms.Label
        Me.Label1_3 = New System.Windows.Forms.Label
        Me.Label1_2 = New System.Windows.Forms.Label
        Me.Label1_1 = New System.Windows.Forms.Label
        Me.Label1_0 = New System.Windows.Forms.Label
        Me.Slabel0 = New System.Windows.Forms.Label
        Me.Slabel1 = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.ENAB_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ENAB3_0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ENAB_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ENAB_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ENAB_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ENAB_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ENAB_0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.ENAZ_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ENAZ_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ENAV_7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ENAV_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ENAV_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ENAV_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ENAV_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ENAV_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ENAV_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ENAV_0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.ENAR_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ENAR_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ENAR_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ENAR_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ENAR_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ENAR_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ENAR_0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.ENAA_0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(291, 14)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(265, 483)
        Me.TabControl1.TabIndex = 207
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(257, 457)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Tag = "9"
        Me.TabPage1.Text = "Caldo"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.ENABL_5)
        Me.GroupBox2.Controls.Add(Me.ENAB_5)
        Me.GroupBox2.Controls.Add(Me.Label23)
        Me.GroupBox2.Controls.Add(Me.ENABL3_0)
        Me.GroupBox2.Controls.Add(Me.ENAB3_0)
        Me.GroupBox2.Controls.Add(Me.Label21)
        Me.GroupBox2.Controls.Add(Me.Label19)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown1)
        Me.GroupBox2.Controls.Add(Me.Label18)
        Me.GroupBox2.Controls.Add(Me.ENABL_4)
        Me.GroupBox2.Controls.Add(Me.ENAB_4)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.ENABL_3)
        Me.GroupBox2.Controls.Add(Me.ENAB_3)
        Me.GroupBox2.Controls.Add(Me.ENABL_2)
        Me.GroupBox2.Controls.Add(Me.ENAB_2)
        Me.GroupBox2.Controls.Add(Me.ENABL_1)
        Me.GroupBox2.Controls.Add(Me.ENAB_1)
        Me.GroupBox2.Controls.Add(Me.ENABL_0)
        Me.GroupBox2.Controls.Add(Me.ENAB_0)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.Label2_1)
        Me.GroupBox2.Controls.Add(Me.Label2_2)
        Me.GroupBox2.Controls.Add(Me.Label2_0)
        Me.GroupBox2.Location = New System.Drawing.Point(18, 44)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(219, 296)
        Me.GroupBox2.TabIndex = 201
        Me.GroupBox2.TabStop = False
        '
        'ENABL_5
        '
        Me.ENABL_5.BackColor = System.Drawing.Color.White
        Me.ENABL_5.Location = New System.Drawing.Point(153, 241)
        Me.ENABL_5.Name = "ENABL_5"
        Me.ENABL_5.Size = New System.Drawing.Size(35, 18)
        Me.ENABL_5.TabIndex = 341
        Me.ENABL_5.Text = "Off"
        Me.ENABL_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ENAB_5
        '
        Me.ENAB_5.Location = New System.Drawing.Point(152, 240)
        Me.ENAB_5.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ENAB_5.Name = "ENAB_5"
        Me.ENAB_5.Size = New System.Drawing.Size(52, 20)
        Me.ENAB_5.TabIndex = 340
        '
        'Label23
        '
        Me.Label23.AutoEllipsis = True
        Me.Label23.Location = New System.Drawing.Point(11, 244)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(138, 13)
        Me.Label23.TabIndex = 339
        Me.Label23.Tag = "33"
        Me.Label23.Text = "3° posizione paletta"
        '
        'ENABL3_0
        '
        Me.ENABL3_0.BackColor = System.Drawing.Color.White
        Me.ENABL3_0.Location = New System.Drawing.Point(153, 211)
        Me.ENABL3_0.Name = "ENABL3_0"
        Me.ENABL3_0.Size = New System.Drawing.Size(35, 18)
        Me.ENABL3_0.TabIndex = 338
        Me.ENABL3_0.Text = "Off"
        Me.ENABL3_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ENAB3_0
        '
        Me.ENAB3_0.Location = New System.Drawing.Point(152, 210)
        Me.ENAB3_0.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ENAB3_0.Name = "ENAB3_0"
        Me.ENAB3_0.Size = New System.Drawing.Size(52, 20)
        Me.ENAB3_0.TabIndex = 337
        '
        'Label21
        '
        Me.Label21.AutoEllipsis = True
        Me.Label21.Location = New System.Drawing.Point(11, 214)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(138, 13)
        Me.Label21.TabIndex = 336
        Me.Label21.Tag = "32"
        Me.Label21.Text = "Barra a 0"
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.White
        Me.Label19.Location = New System.Drawing.Point(153, 181)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(35, 18)
        Me.Label19.TabIndex = 335
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.BackColor = System.Drawing.Color.White
        Me.NumericUpDown1.Location = New System.Drawing.Point(152, 180)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.NumericUpDown1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.ReadOnly = True
        Me.NumericUpDown1.Size = New System.Drawing.Size(52, 20)
        Me.NumericUpDown1.TabIndex = 334
        Me.NumericUpDown1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label18
        '
        Me.Label18.AutoEllipsis = True
        Me.Label18.Location = New System.Drawing.Point(11, 184)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(138, 13)
        Me.Label18.TabIndex = 333
        Me.Label18.Tag = "31"
        Me.Label18.Text = "N° tentativi sgancio bicch."
        '
        'ENABL_4
        '
        Me.ENABL_4.BackColor = System.Drawing.Color.White
        Me.ENABL_4.Location = New System.Drawing.Point(153, 151)
        Me.ENABL_4.Name = "ENABL_4"
        Me.ENABL_4.Size = New System.Drawing.Size(35, 18)
        Me.ENABL_4.TabIndex = 332
        Me.ENABL_4.Text = "Off"
        Me.ENABL_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ENAB_4
        '
        Me.ENAB_4.Location = New System.Drawing.Point(152, 150)
        Me.ENAB_4.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ENAB_4.Name = "ENAB_4"
        Me.ENAB_4.Size = New System.Drawing.Size(52, 20)
        Me.ENAB_4.TabIndex = 331
        '
        'Label3
        '
        Me.Label3.AutoEllipsis = True
        Me.Label3.Location = New System.Drawing.Point(11, 154)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(138, 13)
        Me.Label3.TabIndex = 330
        Me.Label3.Tag = "23"
        Me.Label3.Text = "Barra erogazione"
        '
        'ENABL_3
        '
        Me.ENABL_3.BackColor = System.Drawing.Color.White
        Me.ENABL_3.Location = New System.Drawing.Point(153, 121)
        Me.ENABL_3.Name = "ENABL_3"
        Me.ENABL_3.Size = New System.Drawing.Size(35, 18)
        Me.ENABL_3.TabIndex = 329
        Me.ENABL_3.Text = "Off"
        Me.ENABL_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ENAB_3
        '
        Me.ENAB_3.Location = New System.Drawing.Point(152, 120)
        Me.ENAB_3.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ENAB_3.Name = "ENAB_3"
        Me.ENAB_3.Size = New System.Drawing.Size(52, 20)
        Me.ENAB_3.TabIndex = 328
        '
        'ENABL_2
        '
        Me.ENABL_2.BackColor = System.Drawing.Color.White
        Me.ENABL_2.Location = New System.Drawing.Point(153, 91)
        Me.ENABL_2.Name = "ENABL_2"
        Me.ENABL_2.Size = New System.Drawing.Size(35, 18)
        Me.ENABL_2.TabIndex = 327
        Me.ENABL_2.Text = "Off"
        Me.ENABL_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ENAB_2
        '
        Me.ENAB_2.Location = New System.Drawing.Point(152, 90)
        Me.ENAB_2.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ENAB_2.Name = "ENAB_2"
        Me.ENAB_2.Size = New System.Drawing.Size(52, 20)
        Me.ENAB_2.TabIndex = 326
        '
        'ENABL_1
        '
        Me.ENABL_1.BackColor = System.Drawing.Color.White
        Me.ENABL_1.Location = New System.Drawing.Point(153, 61)
        Me.ENABL_1.Name = "ENABL_1"
        Me.ENABL_1.Size = New System.Drawing.Size(35, 18)
        Me.ENABL_1.TabIndex = 325
        Me.ENABL_1.Text = "Off"
        Me.ENABL_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ENAB_1
        '
        Me.ENAB_1.Location = New System.Drawing.Point(152, 60)
        Me.ENAB_1.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ENAB_1.Name = "ENAB_1"
        Me.ENAB_1.Size = New System.Drawing.Size(52, 20)
        Me.ENAB_1.TabIndex = 324
        '
        'ENABL_0
        '
        Me.ENABL_0.BackColor = System.Drawing.Color.White
        Me.ENABL_0.Location = New System.Drawing.Point(153, 31)
        Me.ENABL_0.Name = "ENABL_0"
        Me.ENABL_0.Size = New System.Drawing.Size(35, 18)
        Me.ENABL_0.TabIndex = 307
        Me.ENABL_0.Text = "Off"
        Me.ENABL_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ENAB_0
        '
        Me.ENAB_0.Location = New System.Drawing.Point(152, 30)
        Me.ENAB_0.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ENAB_0.Name = "ENAB_0"
        Me.ENAB_0.Size = New System.Drawing.Size(52, 20)
        Me.ENAB_0.TabIndex = 306
        '
        'Label1
        '
        Me.Label1.AutoEllipsis = True
        Me.Label1.Location = New System.Drawing.Point(11, 124)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(138, 13)
        Me.Label1.TabIndex = 109
        Me.Label1.Tag = "19"
        Me.Label1.Text = "Decalcificazione"
        '
        'Label2_1
        '
        Me.Label2_1.AutoEllipsis = True
        Me.Label2_1.Location = New System.Drawing.Point(11, 64)
        Me.Label2_1.Name = "Label2_1"
        Me.Label2_1.Size = New System.Drawing.Size(138, 13)
        Me.Label2_1.TabIndex = 106
        Me.Label2_1.Tag = "10"
        Me.Label2_1.Text = "Lavaggio"
        '
        'Label2_2
        '
        Me.Label2_2.AutoEllipsis = True
        Me.Label2_2.Location = New System.Drawing.Point(11, 94)
        Me.Label2_2.Name = "Label2_2"
        Me.Label2_2.Size = New System.Drawing.Size(138, 13)
        Me.Label2_2.TabIndex = 92
        Me.Label2_2.Tag = "11"
        Me.Label2_2.Text = "Ciclo Lavaggio"
        '
        'Label2_0
        '
        Me.Label2_0.AutoEllipsis = True
        Me.Label2_0.Location = New System.Drawing.Point(11, 34)
        Me.Label2_0.Name = "Label2_0"
        Me.Label2_0.Size = New System.Drawing.Size(138, 13)
        Me.Label2_0.TabIndex = 88
        Me.Label2_0.Tag = "12"
        Me.Label2_0.Text = "Macinatura Istantanea"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.GroupBox3)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(257, 457)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Tag = "13"
        Me.TabPage2.Text = "Vega"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label16)
        Me.GroupBox3.Controls.Add(Me.Label17)
        Me.GroupBox3.Controls.Add(Me.ENAZL_4)
        Me.GroupBox3.Controls.Add(Me.ENAZ_4)
        Me.GroupBox3.Controls.Add(Me.ENAZL_3)
        Me.GroupBox3.Controls.Add(Me.ENAZ_3)
        Me.GroupBox3.Controls.Add(Me.Label15)
        Me.GroupBox3.Controls.Add(Me.Label14)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Controls.Add(Me.ENAVL_7)
        Me.GroupBox3.Controls.Add(Me.ENAV_7)
        Me.GroupBox3.Controls.Add(Me.ENAVL_6)
        Me.GroupBox3.Controls.Add(Me.ENAV_6)
        Me.GroupBox3.Controls.Add(Me.ENAVL_5)
        Me.GroupBox3.Controls.Add(Me.ENAV_5)
        Me.GroupBox3.Controls.Add(Me.ENAVL_4)
        Me.GroupBox3.Controls.Add(Me.ENAV_4)
        Me.GroupBox3.Controls.Add(Me.Label13)
        Me.GroupBox3.Controls.Add(Me.ENAVL_3)
        Me.GroupBox3.Controls.Add(Me.ENAV_3)
        Me.GroupBox3.Controls.Add(Me.Label12)
        Me.GroupBox3.Controls.Add(Me.ENAVL_2)
        Me.GroupBox3.Controls.Add(Me.ENAV_2)
        Me.GroupBox3.Controls.Add(Me.ENAVL_1)
        Me.GroupBox3.Controls.Add(Me.ENAV_1)
        Me.GroupBox3.Controls.Add(Me.ENAVL_0)
        Me.GroupBox3.Controls.Add(Me.ENAV_0)
        Me.GroupBox3.Controls.Add(Me.GroupBox4)
        Me.GroupBox3.Controls.Add(Me.Label29)
        Me.GroupBox3.Controls.Add(Me.Label30)
        Me.GroupBox3.Controls.Add(Me.Label31)
        Me.GroupBox3.Location = New System.Drawing.Point(6, 0)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(243, 451)
        Me.GroupBox3.TabIndex = 201
        Me.GroupBox3.TabStop = False
        '
        'Label16
        '
        Me.Label16.AutoEllipsis = True
        Me.Label16.Location = New System.Drawing.Point(16, 237)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(158, 18)
        Me.Label16.TabIndex = 357
        Me.Label16.Tag = "30"
        Me.Label16.Text = "Ev Sbrina"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label17
        '
        Me.Label17.AutoEllipsis = True
        Me.Label17.Location = New System.Drawing.Point(16, 213)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(158, 18)
        Me.Label17.TabIndex = 356
        Me.Label17.Tag = "29"
        Me.Label17.Text = "Ventola Evap. Rit."
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ENAZL_4
        '
        Me.ENAZL_4.BackColor = System.Drawing.Color.White
        Me.ENAZL_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ENAZL_4.Location = New System.Drawing.Point(175, 236)
        Me.ENAZL_4.Name = "ENAZL_4"
        Me.ENAZL_4.Size = New System.Drawing.Size(36, 20)
        Me.ENAZL_4.TabIndex = 355
        Me.ENAZL_4.Text = "Off"
        Me.ENAZL_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ENAZ_4
        '
        Me.ENAZ_4.Location = New System.Drawing.Point(175, 236)
        Me.ENAZ_4.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ENAZ_4.Name = "ENAZ_4"
        Me.ENAZ_4.Size = New System.Drawing.Size(52, 20)
        Me.ENAZ_4.TabIndex = 354
        '
        'ENAZL_3
        '
        Me.ENAZL_3.BackColor = System.Drawing.Color.White
        Me.ENAZL_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ENAZL_3.Location = New System.Drawing.Point(175, 212)
        Me.ENAZL_3.Name = "ENAZL_3"
        Me.ENAZL_3.Size = New System.Drawing.Size(36, 20)
        Me.ENAZL_3.TabIndex = 353
        Me.ENAZL_3.Text = "Off"
        Me.ENAZL_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ENAZ_3
        '
        Me.ENAZ_3.Location = New System.Drawing.Point(175, 212)
        Me.ENAZ_3.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ENAZ_3.Name = "ENAZ_3"
        Me.ENAZ_3.Size = New System.Drawing.Size(52, 20)
        Me.ENAZ_3.TabIndex = 352
        '
        'Label15
        '
        Me.Label15.AutoEllipsis = True
        Me.Label15.Location = New System.Drawing.Point(16, 189)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(158, 18)
        Me.Label15.TabIndex = 351
        Me.Label15.Tag = "28"
        Me.Label15.Text = "Off porta Led 2"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.AutoEllipsis = True
        Me.Label14.Location = New System.Drawing.Point(16, 165)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(158, 18)
        Me.Label14.TabIndex = 350
        Me.Label14.Tag = "27"
        Me.Label14.Text = "Off porta Led 1"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.AutoEllipsis = True
        Me.Label2.Location = New System.Drawing.Point(16, 141)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(158, 18)
        Me.Label2.TabIndex = 349
        Me.Label2.Tag = "26"
        Me.Label2.Text = "Ciclo illuminazione porta Led 2"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ENAVL_7
        '
        Me.ENAVL_7.BackColor = System.Drawing.Color.White
        Me.ENAVL_7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ENAVL_7.Location = New System.Drawing.Point(175, 188)
        Me.ENAVL_7.Name = "ENAVL_7"
        Me.ENAVL_7.Size = New System.Drawing.Size(36, 20)
        Me.ENAVL_7.TabIndex = 348
        Me.ENAVL_7.Text = "Off"
        Me.ENAVL_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ENAV_7
        '
        Me.ENAV_7.Location = New System.Drawing.Point(175, 188)
        Me.ENAV_7.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ENAV_7.Name = "ENAV_7"
        Me.ENAV_7.Size = New System.Drawing.Size(52, 20)
        Me.ENAV_7.TabIndex = 347
        '
        'ENAVL_6
        '
        Me.ENAVL_6.BackColor = System.Drawing.Color.White
        Me.ENAVL_6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ENAVL_6.Location = New System.Drawing.Point(175, 164)
        Me.ENAVL_6.Name = "ENAVL_6"
        Me.ENAVL_6.Size = New System.Drawing.Size(36, 20)
        Me.ENAVL_6.TabIndex = 346
        Me.ENAVL_6.Text = "Off"
        Me.ENAVL_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ENAV_6
        '
        Me.ENAV_6.Location = New System.Drawing.Point(175, 164)
        Me.ENAV_6.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ENAV_6.Name = "ENAV_6"
        Me.ENAV_6.Size = New System.Drawing.Size(52, 20)
        Me.ENAV_6.TabIndex = 345
        '
        'ENAVL_5
        '
        Me.ENAVL_5.BackColor = System.Drawing.Color.White
        Me.ENAVL_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ENAVL_5.Location = New System.Drawing.Point(175, 140)
        Me.ENAVL_5.Name = "ENAVL_5"
        Me.ENAVL_5.Size = New System.Drawing.Size(36, 20)
        Me.ENAVL_5.TabIndex = 344
        Me.ENAVL_5.Text = "Off"
        Me.ENAVL_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ENAV_5
        '
        Me.ENAV_5.Location = New System.Drawing.Point(175, 140)
        Me.ENAV_5.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ENAV_5.Name = "ENAV_5"
        Me.ENAV_5.Size = New System.Drawing.Size(52, 20)
        Me.ENAV_5.TabIndex = 343
        '
        'ENAVL_4
        '
        Me.ENAVL_4.BackColor = System.Drawing.Color.White
        Me.ENAVL_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ENAVL_4.Location = New System.Drawing.Point(175, 92)
        Me.ENAVL_4.Name = "ENAVL_4"
        Me.ENAVL_4.Size = New System.Drawing.Size(36, 20)
        Me.ENAVL_4.TabIndex = 339
        Me.ENAVL_4.Text = "Off"
        Me.ENAVL_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ENAV_4
        '
        Me.ENAV_4.Location = New System.Drawing.Point(175, 92)
        Me.ENAV_4.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ENAV_4.Name = "ENAV_4"
        Me.ENAV_4.Size = New System.Drawing.Size(52, 20)
        Me.ENAV_4.TabIndex = 338
        '
        'Label13
        '
        Me.Label13.AutoEllipsis = True
        Me.Label13.Location = New System.Drawing.Point(16, 93)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(158, 18)
        Me.Label13.TabIndex = 337
        Me.Label13.Tag = "25"
        Me.Label13.Text = "Energy saving vista"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ENAVL_3
        '
        Me.ENAVL_3.BackColor = System.Drawing.Color.White
        Me.ENAVL_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ENAVL_3.Location = New System.Drawing.Point(175, 116)
        Me.ENAVL_3.Name = "ENAVL_3"
        Me.ENAVL_3.Size = New System.Drawing.Size(36, 20)
        Me.ENAVL_3.TabIndex = 336
        Me.ENAVL_3.Text = "Off"
        Me.ENAVL_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ENAV_3
        '
        Me.ENAV_3.Location = New System.Drawing.Point(175, 116)
        Me.ENAV_3.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ENAV_3.Name = "ENAV_3"
        Me.ENAV_3.Size = New System.Drawing.Size(52, 20)
        Me.ENAV_3.TabIndex = 335
        '
        'Label12
        '
        Me.Label12.AutoEllipsis = True
        Me.Label12.Location = New System.Drawing.Point(16, 117)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(158, 18)
        Me.Label12.TabIndex = 334
        Me.Label12.Tag = "24"
        Me.Label12.Text = "Ciclo illuminazione porta Led 1"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ENAVL_2
        '
        Me.ENAVL_2.BackColor = System.Drawing.Color.White
        Me.ENAVL_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ENAVL_2.Location = New System.Drawing.Point(175, 68)
        Me.ENAVL_2.Name = "ENAVL_2"
        Me.ENAVL_2.Size = New System.Drawing.Size(36, 20)
        Me.ENAVL_2.TabIndex = 333
        Me.ENAVL_2.Text = "Off"
        Me.ENAVL_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ENAV_2
        '
        Me.ENAV_2.Location = New System.Drawing.Point(175, 68)
        Me.ENAV_2.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ENAV_2.Name = "ENAV_2"
        Me.ENAV_2.Size = New System.Drawing.Size(52, 20)
        Me.ENAV_2.TabIndex = 332
        '
        'ENAVL_1
        '
        Me.ENAVL_1.BackColor = System.Drawing.Color.White
        Me.ENAVL_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ENAVL_1.Location = New System.Drawing.Point(175, 44)
        Me.ENAVL_1.Name = "ENAVL_1"
        Me.ENAVL_1.Size = New System.Drawing.Size(36, 20)
        Me.ENAVL_1.TabIndex = 331
        Me.ENAVL_1.Text = "Off"
        Me.ENAVL_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ENAV_1
        '
        Me.ENAV_1.Location = New System.Drawing.Point(175, 44)
        Me.ENAV_1.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ENAV_1.Name = "ENAV_1"
        Me.ENAV_1.Size = New System.Drawing.Size(52, 20)
        Me.ENAV_1.TabIndex = 330
        '
        'ENAVL_0
        '
        Me.ENAVL_0.BackColor = System.Drawing.Color.White
        Me.ENAVL_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ENAVL_0.Location = New System.Drawing.Point(175, 20)
        Me.ENAVL_0.Name = "ENAVL_0"
        Me.ENAVL_0.Size = New System.Drawing.Size(36, 20)
        Me.ENAVL_0.TabIndex = 329
        Me.ENAVL_0.Text = "Off"
        Me.ENAVL_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ENAV_0
        '
        Me.ENAV_0.Location = New System.Drawing.Point(175, 20)
        Me.ENAV_0.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ENAV_0.Name = "ENAV_0"
        Me.ENAV_0.Size = New System.Drawing.Size(52, 20)
        Me.ENAV_0.TabIndex = 328
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.ENARL_6)
        Me.GroupBox4.Controls.Add(Me.ENAR_6)
        Me.GroupBox4.Controls.Add(Me.ENARL_5)
        Me.GroupBox4.Controls.Add(Me.ENAR_5)
        Me.GroupBox4.Controls.Add(Me.ENARL_4)
        Me.GroupBox4.Controls.Add(Me.ENAR_4)
        Me.GroupBox4.Controls.Add(Me.ENARL_3)
        Me.GroupBox4.Controls.Add(Me.ENAR_3)
        Me.GroupBox4.Controls.Add(Me.ENARL_2)
        Me.GroupBox4.Controls.Add(Me.ENAR_2)
        Me.GroupBox4.Controls.Add(Me.ENARL_1)
        Me.GroupBox4.Controls.Add(Me.ENAR_1)
        Me.GroupBox4.Controls.Add(Me.ENARL_0)
        Me.GroupBox4.Controls.Add(Me.ENAR_0)
        Me.GroupBox4.Controls.Add(Me.Label5)
        Me.GroupBox4.Controls.Add(Me.Label11)
        Me.GroupBox4.Controls.Add(Me.Label6)
        Me.GroupBox4.Controls.Add(Me.Label10)
        Me.GroupBox4.Controls.Add(Me.Label7)
        Me.GroupBox4.Controls.Add(Me.Label9)
        Me.GroupBox4.Controls.Add(Me.Label8)
        Me.GroupBox4.Location = New System.Drawing.Point(9, 261)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(226, 183)
        Me.GroupBox4.TabIndex = 114
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Tag = "21"
        Me.GroupBox4.Text = "Disabilita righe"
        '
        'ENARL_6
        '
        Me.ENARL_6.BackColor = System.Drawing.Color.White
        Me.ENARL_6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ENARL_6.Location = New System.Drawing.Point(166, 157)
        Me.ENARL_6.Name = "ENARL_6"
        Me.ENARL_6.Size = New System.Drawing.Size(36, 20)
        Me.ENARL_6.TabIndex = 343
        Me.ENARL_6.Text = "Off"
        Me.ENARL_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ENAR_6
        '
        Me.ENAR_6.Location = New System.Drawing.Point(166, 157)
        Me.ENAR_6.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ENAR_6.Name = "ENAR_6"
        Me.ENAR_6.Size = New System.Drawing.Size(52, 20)
        Me.ENAR_6.TabIndex = 342
        '
        'ENARL_5
        '
        Me.ENARL_5.BackColor = System.Drawing.Color.White
        Me.ENARL_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ENARL_5.Location = New System.Drawing.Point(166, 134)
        Me.ENARL_5.Name = "ENARL_5"
        Me.ENARL_5.Size = New System.Drawing.Size(36, 20)
        Me.ENARL_5.TabIndex = 341
        Me.ENARL_5.Text = "Off"
        Me.ENARL_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ENAR_5
        '
        Me.ENAR_5.Location = New System.Drawing.Point(166, 134)
        Me.ENAR_5.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ENAR_5.Name = "ENAR_5"
        Me.ENAR_5.Size = New System.Drawing.Size(52, 20)
        Me.ENAR_5.TabIndex = 340
        '
        'ENARL_4
        '
        Me.ENARL_4.BackColor = System.Drawing.Color.White
        Me.ENARL_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ENARL_4.Location = New System.Drawing.Point(166, 112)
        Me.ENARL_4.Name = "ENARL_4"
        Me.ENARL_4.Size = New System.Drawing.Size(36, 20)
        Me.ENARL_4.TabIndex = 339
        Me.ENARL_4.Text = "Off"
        Me.ENARL_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ENAR_4
        '
        Me.ENAR_4.Location = New System.Drawing.Point(166, 112)
        Me.ENAR_4.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ENAR_4.Name = "ENAR_4"
        Me.ENAR_4.Size = New System.Drawing.Size(52, 20)
        Me.ENAR_4.TabIndex = 338
        '
        'ENARL_3
        '
        Me.ENARL_3.BackColor = System.Drawing.Color.White
        Me.ENARL_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ENARL_3.Location = New System.Drawing.Point(166, 88)
        Me.ENARL_3.Name = "ENARL_3"
        Me.ENARL_3.Size = New System.Drawing.Size(36, 20)
        Me.ENARL_3.TabIndex = 337
        Me.ENARL_3.Text = "Off"
        Me.ENARL_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ENAR_3
        '
        Me.ENAR_3.Location = New System.Drawing.Point(166, 88)
        Me.ENAR_3.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ENAR_3.Name = "ENAR_3"
        Me.ENAR_3.Size = New System.Drawing.Size(52, 20)
        Me.ENAR_3.TabIndex = 336
        '
        'ENARL_2
        '
        Me.ENARL_2.BackColor = System.Drawing.Color.White
        Me.ENARL_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ENARL_2.Location = New System.Drawing.Point(166, 65)
        Me.ENARL_2.Name = "ENARL_2"
        Me.ENARL_2.Size = New System.Drawing.Size(36, 20)
        Me.ENARL_2.TabIndex = 335
        Me.ENARL_2.Text = "Off"
        Me.ENARL_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ENAR_2
        '
        Me.ENAR_2.Location = New System.Drawing.Point(166, 65)
        Me.ENAR_2.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ENAR_2.Name = "ENAR_2"
        Me.ENAR_2.Size = New System.Drawing.Size(52, 20)
        Me.ENAR_2.TabIndex = 334
        '
        'ENARL_1
        '
        Me.ENARL_1.BackColor = System.Drawing.Color.White
        Me.ENARL_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ENARL_1.Location = New System.Drawing.Point(167, 42)
        Me.ENARL_1.Name = "ENARL_1"
        Me.ENARL_1.Size = New System.Drawing.Size(36, 20)
        Me.ENARL_1.TabIndex = 333
        Me.ENARL_1.Text = "Off"
        Me.ENARL_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ENAR_1
        '
        Me.ENAR_1.Location = New System.Drawing.Point(167, 42)
        Me.ENAR_1.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ENAR_1.Name = "ENAR_1"
        Me.ENAR_1.Size = New System.Drawing.Size(52, 20)
        Me.ENAR_1.TabIndex = 332
        '
        'ENARL_0
        '
        Me.ENARL_0.BackColor = System.Drawing.Color.White
        Me.ENARL_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ENARL_0.Location = New System.Drawing.Point(166, 19)
        Me.ENARL_0.Name = "ENARL_0"
        Me.ENARL_0.Size = New System.Drawing.Size(36, 20)
        Me.ENARL_0.TabIndex = 331
        Me.ENARL_0.Text = "Off"
        Me.ENARL_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ENAR_0
        '
        Me.ENAR_0.Location = New System.Drawing.Point(166, 19)
        Me.ENAR_0.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ENAR_0.Name = "ENAR_0"
        Me.ENAR_0.Size = New System.Drawing.Size(52, 20)
        Me.ENAR_0.TabIndex = 330
        '
        'Label5
        '
        Me.Label5.AutoEllipsis = True
        Me.Label5.Location = New System.Drawing.Point(7, 20)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(145, 18)
        Me.Label5.TabIndex = 107
        Me.Label5.Tag = "22"
        Me.Label5.Text = "Riga 1"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.AutoEllipsis = True
        Me.Label11.Location = New System.Drawing.Point(7, 158)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(145, 18)
        Me.Label11.TabIndex = 113
        Me.Label11.Tag = "22"
        Me.Label11.Text = "Riga 7"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.AutoEllipsis = True
        Me.Label6.Location = New System.Drawing.Point(7, 43)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(145, 18)
        Me.Label6.TabIndex = 108
        Me.Label6.Tag = "22"
        Me.Label6.Text = "Riga 2"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.AutoEllipsis = True
        Me.Label10.Location = New System.Drawing.Point(7, 135)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(145, 18)
        Me.Label10.TabIndex = 112
        Me.Label10.Tag = "22"
        Me.Label10.Text = "Riga 6"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.AutoEllipsis = True
        Me.Label7.Location = New System.Drawing.Point(7, 66)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(145, 18)
        Me.Label7.TabIndex = 109
        Me.Label7.Tag = "22"
        Me.Label7.Text = "Riga 3"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.AutoEllipsis = True
        Me.Label9.Location = New System.Drawing.Point(7, 112)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(145, 18)
        Me.Label9.TabIndex = 111
        Me.Label9.Tag = "22"
        Me.Label9.Text = "Riga 5"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.AutoEllipsis = True
        Me.Label8.Location = New System.Drawing.Point(7, 89)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(145, 18)
        Me.Label8.TabIndex = 110
        Me.Label8.Tag = "22"
        Me.Label8.Text = "Riga 4"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label29
        '
        Me.Label29.AutoEllipsis = True
        Me.Label29.Location = New System.Drawing.Point(16, 69)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(158, 18)
        Me.Label29.TabIndex = 94
        Me.Label29.Tag = "16"
        Me.Label29.Text = "Sequenza Spirali"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label30
        '
        Me.Label30.AutoEllipsis = True
        Me.Label30.Location = New System.Drawing.Point(16, 45)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(158, 18)
        Me.Label30.TabIndex = 93
        Me.Label30.Tag = "15"
        Me.Label30.Text = "Sensore Caduta Prodotto"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label31
        '
        Me.Label31.AutoEllipsis = True
        Me.Label31.Location = New System.Drawing.Point(16, 21)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(158, 18)
        Me.Label31.TabIndex = 92
        Me.Label31.Tag = "14"
        Me.Label31.Text = "Visualizza Temperatura"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.GroupBox5)
        Me.GroupBox1.Controls.Add(Me.ENAAL_0)
        Me.GroupBox1.Controls.Add(Me.ENAA_0)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label1_7)
        Me.GroupBox1.Controls.Add(Me.HS1_1)
        Me.GroupBox1.Controls.Add(Me.TextBox1_6)
        Me.GroupBox1.Controls.Add(Me.Label1_6)
        Me.GroupBox1.Controls.Add(Me.HS1_0)
        Me.GroupBox1.Controls.Add(Me.TextBox1_5)
        Me.GroupBox1.Controls.Add(Me.Label1_5)
        Me.GroupBox1.Controls.Add(Me.TextBox1_4)
        Me.GroupBox1.Controls.Add(Me.TextBox1_3)
        Me.GroupBox1.Controls.Add(Me.TextBox1_2)
        Me.GroupBox1.Controls.Add(Me.TextBox1_1)
        Me.GroupBox1.Controls.Add(Me.TextBox1_0)
        Me.GroupBox1.Controls.Add(Me.Label1_4)
        Me.GroupBox1.Controls.Add(Me.Label1_3)
        Me.GroupBox1.Controls.Add(Me.Label1_2)
        Me.GroupBox1.Controls.Add(Me.Label1_1)
        Me.GroupBox1.Controls.Add(Me.Label1_0)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 14)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(271, 479)
        Me.GroupBox1.TabIndex = 206
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Tag = "1"
        Me.GroupBox1.Text = "Generale"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.EVADTS_2)
        Me.GroupBox5.Controls.Add(Me.EVADTS_1)
        Me.GroupBox5.Location = New System.Drawing.Point(136, 253)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(123, 57)
        Me.GroupBox5.TabIndex = 312
        Me.GroupBox5.TabStop = False
        '
        'EVADTS_2
        '
        Me.EVADTS_2.AutoSize = True
        Me.EVADTS_2.Location = New System.Drawing.Point(25, 35)
        Me.EVADTS_2.Name = "EVADTS_2"
        Me.EVADTS_2.Size = New System.Drawing.Size(72, 17)
        Me.EVADTS_2.TabIndex = 311
        Me.EVADTS_2.TabStop = True
        Me.EVADTS_2.Text = "DEX-UCS"
        Me.EVADTS_2.UseVisualStyleBackColor = True
        '
        'EVADTS_1
        '
        Me.EVADTS_1.AutoSize = True
        Me.EVADTS_1.Location = New System.Drawing.Point(25, 12)
        Me.EVADTS_1.Name = "EVADTS_1"
        Me.EVADTS_1.Size = New System.Drawing.Size(64, 17)
        Me.EVADTS_1.TabIndex = 310
        Me.EVADTS_1.TabStop = True
        Me.EVADTS_1.Text = "DDCMP"
        Me.EVADTS_1.UseVisualStyleBackColor = True
        '
        'ENAAL_0
        '
        Me.ENAAL_0.BackColor = System.Drawing.Color.White
        Me.ENAAL_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ENAAL_0.Location = New System.Drawing.Point(191, 160)
        Me.ENAAL_0.Name = "ENAAL_0"
        Me.ENAAL_0.Size = New System.Drawing.Size(56, 20)
        Me.ENAAL_0.TabIndex = 309
        Me.ENAAL_0.Text = "Off"
        Me.ENAAL_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ENAA_0
        '
        Me.ENAA_0.Location = New System.Drawing.Point(191, 160)
        Me.ENAA_0.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ENAA_0.Name = "ENAA_0"
        Me.ENAA_0.Size = New System.Drawing.Size(72, 20)
        Me.ENAA_0.TabIndex = 308
        '
        'Label4
        '
        Me.Label4.AutoEllipsis = True
        Me.Label4.Location = New System.Drawing.Point(6, 277)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(104, 18)
        Me.Label4.TabIndex = 148
        Me.Label4.Tag = "20"
        Me.Label4.Text = "Protocollo EVA-DTS"
        '
        'Label1_7
        '
        Me.Label1_7.AutoEllipsis = True
        Me.Label1_7.Location = New System.Drawing.Point(8, 162)
        Me.Label1_7.Name = "Label1_7"
        Me.Label1_7.Size = New System.Drawing.Size(112, 21)
        Me.Label1_7.TabIndex = 74
        Me.Label1_7.Tag = "18"
        Me.Label1_7.Text = "Visualizza allarmi"
        '
        'HS1_1
        '
        Me.HS1_1.LargeChange = 1
        Me.HS1_1.Location = New System.Drawing.Point(217, 222)
        Me.HS1_1.Maximum = 3
        Me.HS1_1.Minimum = 1
        Me.HS1_1.Name = "HS1_1"
        Me.HS1_1.Size = New System.Drawing.Size(46, 21)
        Me.HS1_1.TabIndex = 73
        Me.HS1_1.Value = 1
        '
        'TextBox1_6
        '
        Me.TextBox1_6.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1_6.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1_6.ForeColor = System.Drawing.Color.Black
        Me.TextBox1_6.Location = New System.Drawing.Point(105, 222)
        Me.TextBox1_6.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox1_6.Name = "TextBox1_6"
        Me.TextBox1_6.ReadOnly = True
        Me.TextBox1_6.Size = New System.Drawing.Size(108, 22)
        Me.TextBox1_6.TabIndex = 72
        Me.TextBox1_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1_6
        '
        Me.Label1_6.AutoEllipsis = True
        Me.Label1_6.Location = New System.Drawing.Point(8, 226)
        Me.Label1_6.Name = "Label1_6"
        Me.Label1_6.Size = New System.Drawing.Size(92, 18)
        Me.Label1_6.TabIndex = 71
        Me.Label1_6.Tag = "8"
        Me.Label1_6.Text = "Livello EVA-DTS"
        '
        'HS1_0
        '
        Me.HS1_0.LargeChange = 1
        Me.HS1_0.Location = New System.Drawing.Point(217, 196)
        Me.HS1_0.Maximum = 5
        Me.HS1_0.Name = "HS1_0"
        Me.HS1_0.Size = New System.Drawing.Size(46, 21)
        Me.HS1_0.TabIndex = 70
        '
        'TextBox1_5
        '
        Me.TextBox1_5.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1_5.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1_5.ForeColor = System.Drawing.Color.Red
        Me.TextBox1_5.Location = New System.Drawing.Point(105, 196)
        Me.TextBox1_5.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox1_5.Name = "TextBox1_5"
        Me.TextBox1_5.ReadOnly = True
        Me.TextBox1_5.Size = New System.Drawing.Size(108, 22)
        Me.TextBox1_5.TabIndex = 69
        Me.TextBox1_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1_5
        '
        Me.Label1_5.AutoEllipsis = True
        Me.Label1_5.Location = New System.Drawing.Point(8, 200)
        Me.Label1_5.Name = "Label1_5"
        Me.Label1_5.Size = New System.Drawing.Size(53, 18)
        Me.Label1_5.TabIndex = 68
        Me.Label1_5.Tag = "7"
        Me.Label1_5.Text = "Lingua"
        '
        'TextBox1_4
        '
        Me.TextBox1_4.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1_4.Location = New System.Drawing.Point(191, 120)
        Me.TextBox1_4.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox1_4.MaxLength = 3
        Me.TextBox1_4.Name = "TextBox1_4"
        Me.TextBox1_4.Size = New System.Drawing.Size(72, 20)
        Me.TextBox1_4.TabIndex = 59
        Me.TextBox1_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1_3
        '
        Me.TextBox1_3.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1_3.Location = New System.Drawing.Point(191, 96)
        Me.TextBox1_3.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox1_3.MaxLength = 5
        Me.TextBox1_3.Name = "TextBox1_3"
        Me.TextBox1_3.Size = New System.Drawing.Size(72, 20)
        Me.TextBox1_3.TabIndex = 58
        Me.TextBox1_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1_2
        '
        Me.TextBox1_2.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1_2.Location = New System.Drawing.Point(191, 72)
        Me.TextBox1_2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox1_2.MaxLength = 5
        Me.TextBox1_2.Name = "TextBox1_2"
        Me.TextBox1_2.Size = New System.Drawing.Size(72, 20)
        Me.TextBox1_2.TabIndex = 57
        Me.TextBox1_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1_1
        '
        Me.TextBox1_1.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1_1.Location = New System.Drawing.Point(191, 46)
        Me.TextBox1_1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox1_1.MaxLength = 8
        Me.TextBox1_1.Name = "TextBox1_1"
        Me.TextBox1_1.Size = New System.Drawing.Size(72, 20)
        Me.TextBox1_1.TabIndex = 55
        Me.TextBox1_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1_0
        '
        Me.TextBox1_0.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1_0.Location = New System.Drawing.Point(191, 22)
        Me.TextBox1_0.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox1_0.MaxLength = 8
        Me.TextBox1_0.Name = "TextBox1_0"
        Me.TextBox1_0.Size = New System.Drawing.Size(72, 20)
        Me.TextBox1_0.TabIndex = 54
        Me.TextBox1_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1_4
        '
        Me.Label1_4.AutoEllipsis = True
        Me.Label1_4.Location = New System.Drawing.Point(8, 123)
        Me.Label1_4.Name = "Label1_4"
        Me.Label1_4.Size = New System.Drawing.Size(112, 18)
        Me.Label1_4.TabIndex = 5
        Me.Label1_4.Tag = "6"
        Me.Label1_4.Text = "Currency Code"
        '
        'Label1_3
        '
        Me.Label1_3.AutoEllipsis = True
        Me.Label1_3.Location = New System.Drawing.Point(8, 99)
        Me.Label1_3.Name = "Label1_3"
        Me.Label1_3.Size = New System.Drawing.Size(112, 18)
        Me.Label1_3.TabIndex = 4
        Me.Label1_3.Tag = "5"
        Me.Label1_3.Text = "Numero Cliente"
        '
        'Label1_2
        '
        Me.Label1_2.AutoEllipsis = True
        Me.Label1_2.Location = New System.Drawing.Point(8, 75)
        Me.Label1_2.Name = "Label1_2"
        Me.Label1_2.Size = New System.Drawing.Size(112, 18)
        Me.Label1_2.TabIndex = 3
        Me.Label1_2.Tag = "4"
        Me.Label1_2.Text = "Numero Locazione"
        '
        'Label1_1
        '
        Me.Label1_1.AutoEllipsis = True
        Me.Label1_1.Location = New System.Drawing.Point(8, 50)
        Me.Label1_1.Name = "Label1_1"
        Me.Label1_1.Size = New System.Drawing.Size(112, 18)
        Me.Label1_1.TabIndex = 1
        Me.Label1_1.Tag = "3"
        Me.Label1_1.Text = "Matricola Vega A"
        '
        'Label1_0
        '
        Me.Label1_0.AutoEllipsis = True
        Me.Label1_0.Location = New System.Drawing.Point(8, 25)
        Me.Label1_0.Name = "Label1_0"
        Me.Label1_0.Size = New System.Drawing.Size(135, 18)
        Me.Label1_0.TabIndex = 0
        Me.Label1_0.Tag = "2"
        Me.Label1_0.Text = "Matricola Distributore"
        '
        'Slabel0
        '
        Me.Slabel0.BackColor = System.Drawing.Color.Red
        Me.Slabel0.Location = New System.Drawing.Point(-22, 449)
        Me.Slabel0.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Slabel0.Name = "Slabel0"
        Me.Slabel0.Size = New System.Drawing.Size(49, 21)
        Me.Slabel0.TabIndex = 204
        Me.Slabel0.Visible = False
        '
        'Slabel1
        '
        Me.Slabel1.BackColor = System.Drawing.Color.Red
        Me.Slabel1.Location = New System.Drawing.Point(-23, 472)
        Me.Slabel1.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Slabel1.Name = "Slabel1"
        Me.Slabel1.Size = New System.Drawing.Size(50, 21)
        Me.Slabel1.TabIndex = 205
        Me.Slabel1.Visible = False
        '
        'Timer1
        '
        Me.Timer1.Interval = 50
        '
        'FrmOpzioni
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(564, 502)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Slabel0)
        Me.Controls.Add(Me.Slabel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "FrmOpzioni"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = "17"
        Me.Text = "Opzioni"
        Me.TopMost = True
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.ENAB_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ENAB3_0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ENAB_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ENAB_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ENAB_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ENAB_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ENAB_0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.ENAZ_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ENAZ_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ENAV_7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ENAV_6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ENAV_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ENAV_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ENAV_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ENAV_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ENAV_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ENAV_0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        CType(Me.ENAR_6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ENAR_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ENAR_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ENAR_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ENAR_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ENAR_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ENAR_0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.ENAA_0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
