Partial Class FrmConf
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmConf))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.FullCtr13 = New ObsaRa.FullCtr
        Me.Label13 = New System.Windows.Forms.Label
        Me.FullCtr14 = New ObsaRa.FullCtr
        Me.Label14 = New System.Windows.Forms.Label
        Me.FullCtr15 = New ObsaRa.FullCtr
        Me.Label15 = New System.Windows.Forms.Label
        Me.FullCtr16 = New ObsaRa.FullCtr
        Me.Label16 = New System.Windows.Forms.Label
        Me.FullCtr17 = New ObsaRa.FullCtr
        Me.Label17 = New System.Windows.Forms.Label
        Me.FullCtr18 = New ObsaRa.FullCtr
        Me.Label18 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.FullCtr7 = New ObsaRa.FullCtr
        Me.Label7 = New System.Windows.Forms.Label
        Me.FullCtr8 = New ObsaRa.FullCtr
        Me.Label8 = New System.Windows.Forms.Label
        Me.FullCtr9 = New ObsaRa.FullCtr
        Me.Label9 = New System.Windows.Forms.Label
        Me.FullCtr10 = New ObsaRa.FullCtr
        Me.Label10 = New System.Windows.Forms.Label
        Me.FullCtr11 = New ObsaRa.FullCtr
        Me.Label11 = New System.Windows.Forms.Label
        Me.FullCtr12 = New ObsaRa.FullCtr
        Me.Label12 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.FullCtr6 = New ObsaRa.FullCtr
        Me.Label6 = New System.Windows.Forms.Label
        Me.FullCtr5 = New ObsaRa.FullCtr
        Me.Label5 = New System.Windows.Forms.Label
        Me.FullCtr4 = New ObsaRa.FullCtr
        Me.Label4 = New System.Windows.Forms.Label
        Me.FullCtr3 = New ObsaRa.FullCtr
        Me.Label3 = New System.Windows.Forms.Label
        Me.FullCtr2 = New ObsaRa.FullCtr
        Me.Label2 = New System.Windows.Forms.Label
        Me.FullCtr1 = New ObsaRa.FullCtr
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.FullCtr19 = New ObsaRa.FullCtr
        Me.FullCtr24 = New ObsaRa.FullCtr
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.FullCtr23 = New ObsaRa.FullCtr
        Me.FullCtr20 = New ObsaRa.FullCtr
        Me.Label22 = New System.Windows.Forms.Label
        Me.FullCtr22 = New ObsaRa.FullCtr
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.FullCtr21 = New ObsaRa.FullCtr
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.FullCtr25 = New ObsaRa.FullCtr
        Me.FullCtr30 = New ObsaRa.FullCtr
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.FullCtr26 = New ObsaRa.FullCtr
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.FullCtr29 = New ObsaRa.FullCtr
        Me.FullCtr27 = New ObsaRa.FullCtr
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.FullCtr28 = New ObsaRa.FullCtr
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.FullCtr38 = New ObsaRa.FullCtr
        Me.Label38 = New System.Windows.Forms.Label
        Me.FullCtr37 = New ObsaRa.FullCtr
        Me.Label37 = New System.Windows.Forms.Label
        Me.FullCtr36 = New ObsaRa.FullCtr
        Me.Label36 = New System.Windows.Forms.Label
        Me.FullCtr35 = New ObsaRa.FullCtr
        Me.Label35 = New System.Windows.Forms.Label
        Me.FullCtr34 = New ObsaRa.FullCtr
        Me.Label34 = New System.Windows.Forms.Label
        Me.FullCtr33 = New ObsaRa.FullCtr
        Me.Label33 = New System.Windows.Forms.Label
        Me.FullCtr32 = New ObsaRa.FullCtr
        Me.Label32 = New System.Windows.Forms.Label
        Me.FullCtr31 = New ObsaRa.FullCtr
        Me.Label31 = New System.Windows.Forms.Label
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.Label73 = New System.Windows.Forms.Label
        Me.FullCtr46 = New ObsaRa.FullCtr
        Me.Label47 = New System.Windows.Forms.Label
        Me.FullCtr45 = New ObsaRa.FullCtr
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.FullCtr43 = New ObsaRa.FullCtr
        Me.FullCtr40 = New ObsaRa.FullCtr
        Me.FullCtr42 = New ObsaRa.FullCtr
        Me.FullCtr41 = New ObsaRa.FullCtr
        Me.FullCtr39 = New ObsaRa.FullCtr
        Me.FullCtr44 = New ObsaRa.FullCtr
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.GroupBox12 = New System.Windows.Forms.GroupBox
        Me.Label64 = New System.Windows.Forms.Label
        Me.FullCtr54 = New ObsaRa.FullCtr
        Me.Label55 = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.Label59 = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.FullCtr55 = New ObsaRa.FullCtr
        Me.FullCtr56 = New ObsaRa.FullCtr
        Me.FullCtr57 = New ObsaRa.FullCtr
        Me.FullCtr58 = New ObsaRa.FullCtr
        Me.FullCtr59 = New ObsaRa.FullCtr
        Me.FullCtr60 = New ObsaRa.FullCtr
        Me.FullCtr53 = New ObsaRa.FullCtr
        Me.Label53 = New System.Windows.Forms.Label
        Me.FullCtr49 = New ObsaRa.FullCtr
        Me.Label50 = New System.Windows.Forms.Label
        Me.FullCtr50 = New ObsaRa.FullCtr
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.FullCtr48 = New ObsaRa.FullCtr
        Me.FullCtr52 = New ObsaRa.FullCtr
        Me.Label51 = New System.Windows.Forms.Label
        Me.FullCtr51 = New ObsaRa.FullCtr
        Me.Label52 = New System.Windows.Forms.Label
        Me.FullCtr47 = New ObsaRa.FullCtr
        Me.Label48 = New System.Windows.Forms.Label
        Me.GroupBox11 = New System.Windows.Forms.GroupBox
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.CheckBox9 = New System.Windows.Forms.CheckBox
        Me.CheckBox8 = New System.Windows.Forms.CheckBox
        Me.CheckBox7 = New System.Windows.Forms.CheckBox
        Me.CheckBox6 = New System.Windows.Forms.CheckBox
        Me.CheckBox4 = New System.Windows.Forms.CheckBox
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Label54 = New System.Windows.Forms.Label
        Me.TrackBar2 = New System.Windows.Forms.TrackBar
        Me.Label61 = New System.Windows.Forms.Label
        Me.GroupBox13 = New System.Windows.Forms.GroupBox
        Me.Label62 = New System.Windows.Forms.Label
        Me.Label63 = New System.Windows.Forms.Label
        Me.TrackBar1 = New System.Windows.Forms.TrackBar
        Me.GroupBox14 = New System.Windows.Forms.GroupBox
        Me.Label72 = New System.Windows.Forms.Label
        Me.Label67 = New System.Windows.Forms.Label
        Me.Label65 = New System.Windows.Forms.Label
        Me.Label66 = New System.Windows.Forms.Label
        Me.TrackBar3 = New System.Windows.Forms.TrackBar
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.Label69 = New System.Windows.Forms.Label
        Me.Label70 = New System.Windows.Forms.Label
        Me.TrackBar4 = New System.Windows.Forms.TrackBar
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.CheckBoxT_0 = New System.Windows.Forms.CheckBox
        Me.DomainUpDown1 = New System.Windows.Forms.DomainUpDown
        Me.GroupBox15 = New System.Windows.Forms.GroupBox
        Me.FullCtr61 = New ObsaRa.FullCtr
        Me.Label68 = New System.Windows.Forms.Label
        Me.GroupBox16 = New System.Windows.Forms.GroupBox
        Me.FullCtr62 = New ObsaRa.FullCtr
        Me.Label71 = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.FullCtr13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr18, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.FullCtr7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.FullCtr6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        CType(Me.FullCtr19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr21, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox7.SuspendLayout()
        CType(Me.FullCtr25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr28, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox9.SuspendLayout()
        CType(Me.FullCtr38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr31, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox10.SuspendLayout()
        CType(Me.FullCtr46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr44, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox12.SuspendLayout()
        CType(Me.FullCtr54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr57, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr58, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr59, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr47, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox11.SuspendLayout()
        CType(Me.TrackBar2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox13.SuspendLayout()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox14.SuspendLayout()
        CType(Me.TrackBar3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        CType(Me.TrackBar4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        CType(Me.FullCtr61, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox16.SuspendLayout()
        CType(Me.FullCtr62, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.GroupBox4)
        Me.GroupBox1.Controls.Add(Me.GroupBox3)
        Me.GroupBox1.Controls.Add(Me.GroupBox2)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 321)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(372, 203)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Tag = "22"
        Me.GroupBox1.Text = "Abbinamento EV-Polveri"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.FullCtr13)
        Me.GroupBox4.Controls.Add(Me.Label13)
        Me.GroupBox4.Controls.Add(Me.FullCtr14)
        Me.GroupBox4.Controls.Add(Me.Label14)
        Me.GroupBox4.Controls.Add(Me.FullCtr15)
        Me.GroupBox4.Controls.Add(Me.Label15)
        Me.GroupBox4.Controls.Add(Me.FullCtr16)
        Me.GroupBox4.Controls.Add(Me.Label16)
        Me.GroupBox4.Controls.Add(Me.FullCtr17)
        Me.GroupBox4.Controls.Add(Me.Label17)
        Me.GroupBox4.Controls.Add(Me.FullCtr18)
        Me.GroupBox4.Controls.Add(Me.Label18)
        Me.GroupBox4.Location = New System.Drawing.Point(263, 19)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(100, 178)
        Me.GroupBox4.TabIndex = 4
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Tag = "25"
        Me.GroupBox4.Text = "3° Polvere"
        '
        'FullCtr13
        '
        Me.FullCtr13.Location = New System.Drawing.Point(35, 150)
        Me.FullCtr13.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.FullCtr13.Name = "FullCtr13"
        Me.FullCtr13.ShowTextValue = Nothing
        Me.FullCtr13.Size = New System.Drawing.Size(59, 20)
        Me.FullCtr13.TabIndex = 10
        Me.FullCtr13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label13
        '
        Me.Label13.AutoEllipsis = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(6, 150)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(22, 20)
        Me.Label13.TabIndex = 11
        Me.Label13.Text = "6"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FullCtr14
        '
        Me.FullCtr14.Location = New System.Drawing.Point(35, 124)
        Me.FullCtr14.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.FullCtr14.Name = "FullCtr14"
        Me.FullCtr14.ShowTextValue = Nothing
        Me.FullCtr14.Size = New System.Drawing.Size(59, 20)
        Me.FullCtr14.TabIndex = 8
        Me.FullCtr14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label14
        '
        Me.Label14.AutoEllipsis = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(6, 124)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(22, 20)
        Me.Label14.TabIndex = 9
        Me.Label14.Text = "5"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FullCtr15
        '
        Me.FullCtr15.Location = New System.Drawing.Point(35, 98)
        Me.FullCtr15.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.FullCtr15.Name = "FullCtr15"
        Me.FullCtr15.ShowTextValue = Nothing
        Me.FullCtr15.Size = New System.Drawing.Size(59, 20)
        Me.FullCtr15.TabIndex = 6
        Me.FullCtr15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label15
        '
        Me.Label15.AutoEllipsis = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(6, 98)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(22, 20)
        Me.Label15.TabIndex = 7
        Me.Label15.Text = "4"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FullCtr16
        '
        Me.FullCtr16.Location = New System.Drawing.Point(35, 72)
        Me.FullCtr16.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.FullCtr16.Name = "FullCtr16"
        Me.FullCtr16.ShowTextValue = Nothing
        Me.FullCtr16.Size = New System.Drawing.Size(59, 20)
        Me.FullCtr16.TabIndex = 4
        Me.FullCtr16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label16
        '
        Me.Label16.AutoEllipsis = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(6, 72)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(22, 20)
        Me.Label16.TabIndex = 5
        Me.Label16.Text = "3"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FullCtr17
        '
        Me.FullCtr17.Location = New System.Drawing.Point(35, 46)
        Me.FullCtr17.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.FullCtr17.Name = "FullCtr17"
        Me.FullCtr17.ShowTextValue = Nothing
        Me.FullCtr17.Size = New System.Drawing.Size(59, 20)
        Me.FullCtr17.TabIndex = 2
        Me.FullCtr17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label17
        '
        Me.Label17.AutoEllipsis = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(6, 46)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(22, 20)
        Me.Label17.TabIndex = 3
        Me.Label17.Text = "2"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FullCtr18
        '
        Me.FullCtr18.Enabled = False
        Me.FullCtr18.Location = New System.Drawing.Point(35, 20)
        Me.FullCtr18.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.FullCtr18.Name = "FullCtr18"
        Me.FullCtr18.ShowTextValue = Nothing
        Me.FullCtr18.Size = New System.Drawing.Size(59, 20)
        Me.FullCtr18.TabIndex = 0
        Me.FullCtr18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label18
        '
        Me.Label18.AutoEllipsis = True
        Me.Label18.Enabled = False
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(6, 20)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(22, 20)
        Me.Label18.TabIndex = 1
        Me.Label18.Text = "1"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.FullCtr7)
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Controls.Add(Me.FullCtr8)
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.Controls.Add(Me.FullCtr9)
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Controls.Add(Me.FullCtr10)
        Me.GroupBox3.Controls.Add(Me.Label10)
        Me.GroupBox3.Controls.Add(Me.FullCtr11)
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.GroupBox3.Controls.Add(Me.FullCtr12)
        Me.GroupBox3.Controls.Add(Me.Label12)
        Me.GroupBox3.Location = New System.Drawing.Point(136, 19)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(100, 178)
        Me.GroupBox3.TabIndex = 3
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Tag = "24"
        Me.GroupBox3.Text = "2° Polvere"
        '
        'FullCtr7
        '
        Me.FullCtr7.Location = New System.Drawing.Point(35, 150)
        Me.FullCtr7.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.FullCtr7.Name = "FullCtr7"
        Me.FullCtr7.ShowTextValue = Nothing
        Me.FullCtr7.Size = New System.Drawing.Size(59, 20)
        Me.FullCtr7.TabIndex = 10
        Me.FullCtr7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label7
        '
        Me.Label7.AutoEllipsis = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(6, 150)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(22, 20)
        Me.Label7.TabIndex = 11
        Me.Label7.Text = "6"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FullCtr8
        '
        Me.FullCtr8.Location = New System.Drawing.Point(35, 124)
        Me.FullCtr8.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.FullCtr8.Name = "FullCtr8"
        Me.FullCtr8.ShowTextValue = Nothing
        Me.FullCtr8.Size = New System.Drawing.Size(59, 20)
        Me.FullCtr8.TabIndex = 8
        Me.FullCtr8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label8
        '
        Me.Label8.AutoEllipsis = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(6, 124)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(22, 20)
        Me.Label8.TabIndex = 9
        Me.Label8.Text = "5"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FullCtr9
        '
        Me.FullCtr9.Location = New System.Drawing.Point(35, 98)
        Me.FullCtr9.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.FullCtr9.Name = "FullCtr9"
        Me.FullCtr9.ShowTextValue = Nothing
        Me.FullCtr9.Size = New System.Drawing.Size(59, 20)
        Me.FullCtr9.TabIndex = 6
        Me.FullCtr9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label9
        '
        Me.Label9.AutoEllipsis = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(6, 98)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(22, 20)
        Me.Label9.TabIndex = 7
        Me.Label9.Text = "4"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FullCtr10
        '
        Me.FullCtr10.Location = New System.Drawing.Point(35, 72)
        Me.FullCtr10.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.FullCtr10.Name = "FullCtr10"
        Me.FullCtr10.ShowTextValue = Nothing
        Me.FullCtr10.Size = New System.Drawing.Size(59, 20)
        Me.FullCtr10.TabIndex = 4
        Me.FullCtr10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label10
        '
        Me.Label10.AutoEllipsis = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(6, 72)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(22, 20)
        Me.Label10.TabIndex = 5
        Me.Label10.Text = "3"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FullCtr11
        '
        Me.FullCtr11.Location = New System.Drawing.Point(35, 46)
        Me.FullCtr11.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.FullCtr11.Name = "FullCtr11"
        Me.FullCtr11.ShowTextValue = Nothing
        Me.FullCtr11.Size = New System.Drawing.Size(59, 20)
        Me.FullCtr11.TabIndex = 2
        Me.FullCtr11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label11
        '
        Me.Label11.AutoEllipsis = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(6, 46)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(22, 20)
        Me.Label11.TabIndex = 3
        Me.Label11.Text = "2"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FullCtr12
        '
        Me.FullCtr12.Enabled = False
        Me.FullCtr12.Location = New System.Drawing.Point(35, 20)
        Me.FullCtr12.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.FullCtr12.Name = "FullCtr12"
        Me.FullCtr12.ShowTextValue = Nothing
        Me.FullCtr12.Size = New System.Drawing.Size(59, 20)
        Me.FullCtr12.TabIndex = 0
        Me.FullCtr12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label12
        '
        Me.Label12.AutoEllipsis = True
        Me.Label12.Enabled = False
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(6, 20)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(22, 20)
        Me.Label12.TabIndex = 1
        Me.Label12.Text = "1"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.FullCtr6)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.FullCtr5)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.FullCtr4)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.FullCtr3)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.FullCtr2)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.FullCtr1)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Location = New System.Drawing.Point(9, 19)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(100, 178)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Tag = "23"
        Me.GroupBox2.Text = "1° Polvere"
        '
        'FullCtr6
        '
        Me.FullCtr6.Location = New System.Drawing.Point(34, 150)
        Me.FullCtr6.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.FullCtr6.Name = "FullCtr6"
        Me.FullCtr6.ShowTextValue = Nothing
        Me.FullCtr6.Size = New System.Drawing.Size(59, 20)
        Me.FullCtr6.TabIndex = 10
        Me.FullCtr6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label6
        '
        Me.Label6.AutoEllipsis = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(6, 150)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(22, 20)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "6"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FullCtr5
        '
        Me.FullCtr5.Location = New System.Drawing.Point(34, 124)
        Me.FullCtr5.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.FullCtr5.Name = "FullCtr5"
        Me.FullCtr5.ShowTextValue = Nothing
        Me.FullCtr5.Size = New System.Drawing.Size(59, 20)
        Me.FullCtr5.TabIndex = 8
        Me.FullCtr5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label5
        '
        Me.Label5.AutoEllipsis = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(6, 124)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(22, 20)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "5"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FullCtr4
        '
        Me.FullCtr4.Location = New System.Drawing.Point(34, 98)
        Me.FullCtr4.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.FullCtr4.Name = "FullCtr4"
        Me.FullCtr4.ShowTextValue = Nothing
        Me.FullCtr4.Size = New System.Drawing.Size(59, 20)
        Me.FullCtr4.TabIndex = 6
        Me.FullCtr4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.AutoEllipsis = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(6, 98)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(22, 20)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "4"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FullCtr3
        '
        Me.FullCtr3.Location = New System.Drawing.Point(34, 72)
        Me.FullCtr3.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.FullCtr3.Name = "FullCtr3"
        Me.FullCtr3.ShowTextValue = Nothing
        Me.FullCtr3.Size = New System.Drawing.Size(59, 20)
        Me.FullCtr3.TabIndex = 4
        Me.FullCtr3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.AutoEllipsis = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(6, 72)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(22, 20)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "3"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FullCtr2
        '
        Me.FullCtr2.Location = New System.Drawing.Point(34, 46)
        Me.FullCtr2.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.FullCtr2.Name = "FullCtr2"
        Me.FullCtr2.ShowTextValue = Nothing
        Me.FullCtr2.Size = New System.Drawing.Size(59, 20)
        Me.FullCtr2.TabIndex = 2
        Me.FullCtr2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.AutoEllipsis = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(6, 46)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(22, 20)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "2"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FullCtr1
        '
        Me.FullCtr1.Enabled = False
        Me.FullCtr1.Location = New System.Drawing.Point(34, 20)
        Me.FullCtr1.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.FullCtr1.Name = "FullCtr1"
        Me.FullCtr1.ShowTextValue = Nothing
        Me.FullCtr1.Size = New System.Drawing.Size(59, 20)
        Me.FullCtr1.TabIndex = 0
        Me.FullCtr1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.AutoEllipsis = True
        Me.Label1.Enabled = False
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(6, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(22, 20)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "1"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.FullCtr19)
        Me.GroupBox5.Controls.Add(Me.FullCtr24)
        Me.GroupBox5.Controls.Add(Me.Label24)
        Me.GroupBox5.Controls.Add(Me.Label19)
        Me.GroupBox5.Controls.Add(Me.Label23)
        Me.GroupBox5.Controls.Add(Me.FullCtr23)
        Me.GroupBox5.Controls.Add(Me.FullCtr20)
        Me.GroupBox5.Controls.Add(Me.Label22)
        Me.GroupBox5.Controls.Add(Me.FullCtr22)
        Me.GroupBox5.Controls.Add(Me.Label20)
        Me.GroupBox5.Controls.Add(Me.Label21)
        Me.GroupBox5.Controls.Add(Me.FullCtr21)
        Me.GroupBox5.Location = New System.Drawing.Point(391, 321)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(136, 203)
        Me.GroupBox5.TabIndex = 1
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Tag = "26"
        Me.GroupBox5.Text = "Abbinamento EV-Mixer"
        '
        'FullCtr19
        '
        Me.FullCtr19.Location = New System.Drawing.Point(53, 169)
        Me.FullCtr19.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.FullCtr19.Name = "FullCtr19"
        Me.FullCtr19.ShowTextValue = Nothing
        Me.FullCtr19.Size = New System.Drawing.Size(59, 20)
        Me.FullCtr19.TabIndex = 10
        Me.FullCtr19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FullCtr24
        '
        Me.FullCtr24.Enabled = False
        Me.FullCtr24.Location = New System.Drawing.Point(53, 39)
        Me.FullCtr24.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.FullCtr24.Name = "FullCtr24"
        Me.FullCtr24.ShowTextValue = Nothing
        Me.FullCtr24.Size = New System.Drawing.Size(59, 20)
        Me.FullCtr24.TabIndex = 0
        Me.FullCtr24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label24
        '
        Me.Label24.AutoEllipsis = True
        Me.Label24.Enabled = False
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(12, 39)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(22, 20)
        Me.Label24.TabIndex = 1
        Me.Label24.Text = "1"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label19
        '
        Me.Label19.AutoEllipsis = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(12, 169)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(22, 20)
        Me.Label19.TabIndex = 11
        Me.Label19.Text = "6"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label23
        '
        Me.Label23.AutoEllipsis = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(12, 65)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(22, 20)
        Me.Label23.TabIndex = 3
        Me.Label23.Text = "2"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FullCtr23
        '
        Me.FullCtr23.Location = New System.Drawing.Point(53, 65)
        Me.FullCtr23.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.FullCtr23.Name = "FullCtr23"
        Me.FullCtr23.ShowTextValue = Nothing
        Me.FullCtr23.Size = New System.Drawing.Size(59, 20)
        Me.FullCtr23.TabIndex = 2
        Me.FullCtr23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FullCtr20
        '
        Me.FullCtr20.Location = New System.Drawing.Point(53, 143)
        Me.FullCtr20.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.FullCtr20.Name = "FullCtr20"
        Me.FullCtr20.ShowTextValue = Nothing
        Me.FullCtr20.Size = New System.Drawing.Size(59, 20)
        Me.FullCtr20.TabIndex = 8
        Me.FullCtr20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label22
        '
        Me.Label22.AutoEllipsis = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(12, 91)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(22, 20)
        Me.Label22.TabIndex = 5
        Me.Label22.Text = "3"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FullCtr22
        '
        Me.FullCtr22.Location = New System.Drawing.Point(53, 91)
        Me.FullCtr22.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.FullCtr22.Name = "FullCtr22"
        Me.FullCtr22.ShowTextValue = Nothing
        Me.FullCtr22.Size = New System.Drawing.Size(59, 20)
        Me.FullCtr22.TabIndex = 4
        Me.FullCtr22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label20
        '
        Me.Label20.AutoEllipsis = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(12, 143)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(22, 20)
        Me.Label20.TabIndex = 9
        Me.Label20.Text = "5"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label21
        '
        Me.Label21.AutoEllipsis = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(12, 117)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(22, 20)
        Me.Label21.TabIndex = 7
        Me.Label21.Text = "4"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FullCtr21
        '
        Me.FullCtr21.Location = New System.Drawing.Point(53, 117)
        Me.FullCtr21.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.FullCtr21.Name = "FullCtr21"
        Me.FullCtr21.ShowTextValue = Nothing
        Me.FullCtr21.Size = New System.Drawing.Size(59, 20)
        Me.FullCtr21.TabIndex = 6
        Me.FullCtr21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.FullCtr25)
        Me.GroupBox7.Controls.Add(Me.FullCtr30)
        Me.GroupBox7.Controls.Add(Me.Label25)
        Me.GroupBox7.Controls.Add(Me.Label30)
        Me.GroupBox7.Controls.Add(Me.FullCtr26)
        Me.GroupBox7.Controls.Add(Me.Label29)
        Me.GroupBox7.Controls.Add(Me.Label26)
        Me.GroupBox7.Controls.Add(Me.FullCtr29)
        Me.GroupBox7.Controls.Add(Me.FullCtr27)
        Me.GroupBox7.Controls.Add(Me.Label28)
        Me.GroupBox7.Controls.Add(Me.Label27)
        Me.GroupBox7.Controls.Add(Me.FullCtr28)
        Me.GroupBox7.Location = New System.Drawing.Point(391, 7)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(136, 163)
        Me.GroupBox7.TabIndex = 2
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Tag = "13"
        Me.GroupBox7.Text = "Tempo pausa finale"
        '
        'FullCtr25
        '
        Me.FullCtr25.DecimalPlaces = 1
        Me.FullCtr25.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.FullCtr25.Location = New System.Drawing.Point(66, 129)
        Me.FullCtr25.Maximum = New Decimal(New Integer() {255, 0, 0, 65536})
        Me.FullCtr25.Name = "FullCtr25"
        Me.FullCtr25.ShowTextValue = Nothing
        Me.FullCtr25.Size = New System.Drawing.Size(59, 20)
        Me.FullCtr25.TabIndex = 10
        Me.FullCtr25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FullCtr30
        '
        Me.FullCtr30.DecimalPlaces = 1
        Me.FullCtr30.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.FullCtr30.Location = New System.Drawing.Point(66, 19)
        Me.FullCtr30.Maximum = New Decimal(New Integer() {255, 0, 0, 65536})
        Me.FullCtr30.Name = "FullCtr30"
        Me.FullCtr30.ShowTextValue = Nothing
        Me.FullCtr30.Size = New System.Drawing.Size(59, 20)
        Me.FullCtr30.TabIndex = 0
        Me.FullCtr30.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label25
        '
        Me.Label25.AutoEllipsis = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(12, 129)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(22, 20)
        Me.Label25.TabIndex = 11
        Me.Label25.Text = "6"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label30
        '
        Me.Label30.AutoEllipsis = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(12, 19)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(22, 20)
        Me.Label30.TabIndex = 1
        Me.Label30.Text = "1"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FullCtr26
        '
        Me.FullCtr26.DecimalPlaces = 1
        Me.FullCtr26.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.FullCtr26.Location = New System.Drawing.Point(66, 107)
        Me.FullCtr26.Maximum = New Decimal(New Integer() {255, 0, 0, 65536})
        Me.FullCtr26.Name = "FullCtr26"
        Me.FullCtr26.ShowTextValue = Nothing
        Me.FullCtr26.Size = New System.Drawing.Size(59, 20)
        Me.FullCtr26.TabIndex = 8
        Me.FullCtr26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label29
        '
        Me.Label29.AutoEllipsis = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(12, 41)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(22, 20)
        Me.Label29.TabIndex = 3
        Me.Label29.Text = "2"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label26
        '
        Me.Label26.AutoEllipsis = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(12, 107)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(22, 20)
        Me.Label26.TabIndex = 9
        Me.Label26.Text = "5"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FullCtr29
        '
        Me.FullCtr29.DecimalPlaces = 1
        Me.FullCtr29.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.FullCtr29.Location = New System.Drawing.Point(66, 41)
        Me.FullCtr29.Maximum = New Decimal(New Integer() {255, 0, 0, 65536})
        Me.FullCtr29.Name = "FullCtr29"
        Me.FullCtr29.ShowTextValue = Nothing
        Me.FullCtr29.Size = New System.Drawing.Size(59, 20)
        Me.FullCtr29.TabIndex = 2
        Me.FullCtr29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FullCtr27
        '
        Me.FullCtr27.DecimalPlaces = 1
        Me.FullCtr27.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.FullCtr27.Location = New System.Drawing.Point(66, 85)
        Me.FullCtr27.Maximum = New Decimal(New Integer() {255, 0, 0, 65536})
        Me.FullCtr27.Name = "FullCtr27"
        Me.FullCtr27.ShowTextValue = Nothing
        Me.FullCtr27.Size = New System.Drawing.Size(59, 20)
        Me.FullCtr27.TabIndex = 6
        Me.FullCtr27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label28
        '
        Me.Label28.AutoEllipsis = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(12, 63)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(22, 20)
        Me.Label28.TabIndex = 5
        Me.Label28.Text = "3"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label27
        '
        Me.Label27.AutoEllipsis = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(12, 85)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(22, 20)
        Me.Label27.TabIndex = 7
        Me.Label27.Text = "4"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FullCtr28
        '
        Me.FullCtr28.DecimalPlaces = 1
        Me.FullCtr28.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.FullCtr28.Location = New System.Drawing.Point(66, 63)
        Me.FullCtr28.Maximum = New Decimal(New Integer() {255, 0, 0, 65536})
        Me.FullCtr28.Name = "FullCtr28"
        Me.FullCtr28.ShowTextValue = Nothing
        Me.FullCtr28.Size = New System.Drawing.Size(59, 20)
        Me.FullCtr28.TabIndex = 4
        Me.FullCtr28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.FullCtr38)
        Me.GroupBox9.Controls.Add(Me.Label38)
        Me.GroupBox9.Controls.Add(Me.FullCtr37)
        Me.GroupBox9.Controls.Add(Me.Label37)
        Me.GroupBox9.Controls.Add(Me.FullCtr36)
        Me.GroupBox9.Controls.Add(Me.Label36)
        Me.GroupBox9.Controls.Add(Me.FullCtr35)
        Me.GroupBox9.Controls.Add(Me.Label35)
        Me.GroupBox9.Controls.Add(Me.FullCtr34)
        Me.GroupBox9.Controls.Add(Me.Label34)
        Me.GroupBox9.Controls.Add(Me.FullCtr33)
        Me.GroupBox9.Controls.Add(Me.Label33)
        Me.GroupBox9.Controls.Add(Me.FullCtr32)
        Me.GroupBox9.Controls.Add(Me.Label32)
        Me.GroupBox9.Controls.Add(Me.FullCtr31)
        Me.GroupBox9.Controls.Add(Me.Label31)
        Me.GroupBox9.Location = New System.Drawing.Point(12, 7)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(231, 205)
        Me.GroupBox9.TabIndex = 3
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Tag = "2"
        Me.GroupBox9.Text = "Configurazioni"
        '
        'FullCtr38
        '
        Me.FullCtr38.Location = New System.Drawing.Point(164, 173)
        Me.FullCtr38.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.FullCtr38.Name = "FullCtr38"
        Me.FullCtr38.ShowTextValue = Nothing
        Me.FullCtr38.Size = New System.Drawing.Size(59, 20)
        Me.FullCtr38.TabIndex = 16
        Me.FullCtr38.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label38
        '
        Me.Label38.AutoEllipsis = True
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(6, 173)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(152, 20)
        Me.Label38.TabIndex = 17
        Me.Label38.Tag = "10"
        Me.Label38.Text = "Tempo extra zucchero (s)"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FullCtr37
        '
        Me.FullCtr37.Location = New System.Drawing.Point(164, 151)
        Me.FullCtr37.Maximum = New Decimal(New Integer() {25, 0, 0, 0})
        Me.FullCtr37.Name = "FullCtr37"
        Me.FullCtr37.ShowTextValue = Nothing
        Me.FullCtr37.Size = New System.Drawing.Size(59, 20)
        Me.FullCtr37.TabIndex = 14
        Me.FullCtr37.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label37
        '
        Me.Label37.AutoEllipsis = True
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(6, 151)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(152, 20)
        Me.Label37.TabIndex = 15
        Me.Label37.Tag = "9"
        Me.Label37.Text = "Bricco unico"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FullCtr36
        '
        Me.FullCtr36.DecimalPlaces = 1
        Me.FullCtr36.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.FullCtr36.Location = New System.Drawing.Point(164, 129)
        Me.FullCtr36.Maximum = New Decimal(New Integer() {8, 0, 0, 0})
        Me.FullCtr36.Name = "FullCtr36"
        Me.FullCtr36.ShowTextValue = Nothing
        Me.FullCtr36.Size = New System.Drawing.Size(59, 20)
        Me.FullCtr36.TabIndex = 12
        Me.FullCtr36.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label36
        '
        Me.Label36.AutoEllipsis = True
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(6, 129)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(152, 20)
        Me.Label36.TabIndex = 13
        Me.Label36.Tag = "8"
        Me.Label36.Text = "Tempo OFF pompa (s)"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FullCtr35
        '
        Me.FullCtr35.DecimalPlaces = 1
        Me.FullCtr35.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.FullCtr35.Location = New System.Drawing.Point(164, 107)
        Me.FullCtr35.Maximum = New Decimal(New Integer() {8, 0, 0, 0})
        Me.FullCtr35.Name = "FullCtr35"
        Me.FullCtr35.ShowTextValue = Nothing
        Me.FullCtr35.Size = New System.Drawing.Size(59, 20)
        Me.FullCtr35.TabIndex = 10
        Me.FullCtr35.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label35
        '
        Me.Label35.AutoEllipsis = True
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(6, 107)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(152, 20)
        Me.Label35.TabIndex = 11
        Me.Label35.Tag = "7"
        Me.Label35.Text = "Tempo START pompa (s)"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FullCtr34
        '
        Me.FullCtr34.Location = New System.Drawing.Point(164, 85)
        Me.FullCtr34.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.FullCtr34.Name = "FullCtr34"
        Me.FullCtr34.ShowTextValue = Nothing
        Me.FullCtr34.Size = New System.Drawing.Size(59, 20)
        Me.FullCtr34.TabIndex = 8
        Me.FullCtr34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label34
        '
        Me.Label34.AutoEllipsis = True
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(6, 85)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(152, 20)
        Me.Label34.TabIndex = 9
        Me.Label34.Tag = "6"
        Me.Label34.Text = "N° scatola zucchero"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FullCtr33
        '
        Me.FullCtr33.Location = New System.Drawing.Point(164, 63)
        Me.FullCtr33.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.FullCtr33.Name = "FullCtr33"
        Me.FullCtr33.ShowTextValue = Nothing
        Me.FullCtr33.Size = New System.Drawing.Size(59, 20)
        Me.FullCtr33.TabIndex = 6
        Me.FullCtr33.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label33
        '
        Me.Label33.AutoEllipsis = True
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(6, 63)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(152, 20)
        Me.Label33.TabIndex = 7
        Me.Label33.Tag = "5"
        Me.Label33.Text = "N° Max scatole"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FullCtr32
        '
        Me.FullCtr32.Location = New System.Drawing.Point(164, 41)
        Me.FullCtr32.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.FullCtr32.Name = "FullCtr32"
        Me.FullCtr32.ShowTextValue = Nothing
        Me.FullCtr32.Size = New System.Drawing.Size(59, 20)
        Me.FullCtr32.TabIndex = 4
        Me.FullCtr32.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label32
        '
        Me.Label32.AutoEllipsis = True
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(6, 41)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(152, 20)
        Me.Label32.TabIndex = 5
        Me.Label32.Tag = "4"
        Me.Label32.Text = "N° Max Mixer "
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FullCtr31
        '
        Me.FullCtr31.Location = New System.Drawing.Point(164, 19)
        Me.FullCtr31.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.FullCtr31.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.FullCtr31.Name = "FullCtr31"
        Me.FullCtr31.ShowTextValue = Nothing
        Me.FullCtr31.Size = New System.Drawing.Size(59, 20)
        Me.FullCtr31.TabIndex = 2
        Me.FullCtr31.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.FullCtr31.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label31
        '
        Me.Label31.AutoEllipsis = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(6, 19)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(152, 20)
        Me.Label31.TabIndex = 3
        Me.Label31.Tag = "3"
        Me.Label31.Text = "N° Max EV. "
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.Label73)
        Me.GroupBox10.Controls.Add(Me.FullCtr46)
        Me.GroupBox10.Controls.Add(Me.Label47)
        Me.GroupBox10.Controls.Add(Me.FullCtr45)
        Me.GroupBox10.Controls.Add(Me.Label42)
        Me.GroupBox10.Controls.Add(Me.Label40)
        Me.GroupBox10.Controls.Add(Me.Label45)
        Me.GroupBox10.Controls.Add(Me.Label44)
        Me.GroupBox10.Controls.Add(Me.FullCtr43)
        Me.GroupBox10.Controls.Add(Me.FullCtr40)
        Me.GroupBox10.Controls.Add(Me.FullCtr42)
        Me.GroupBox10.Controls.Add(Me.FullCtr41)
        Me.GroupBox10.Controls.Add(Me.FullCtr39)
        Me.GroupBox10.Controls.Add(Me.FullCtr44)
        Me.GroupBox10.Controls.Add(Me.Label43)
        Me.GroupBox10.Controls.Add(Me.Label39)
        Me.GroupBox10.Controls.Add(Me.Label41)
        Me.GroupBox10.Location = New System.Drawing.Point(250, 7)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(134, 205)
        Me.GroupBox10.TabIndex = 4
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Tag = "11"
        Me.GroupBox10.Text = "Velocità motoriduttori"
        '
        'Label73
        '
        Me.Label73.AutoEllipsis = True
        Me.Label73.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.Location = New System.Drawing.Point(6, 151)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(22, 20)
        Me.Label73.TabIndex = 28
        Me.Label73.Text = "7"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label73.Visible = False
        '
        'FullCtr46
        '
        Me.FullCtr46.Enabled = False
        Me.FullCtr46.Location = New System.Drawing.Point(67, 173)
        Me.FullCtr46.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.FullCtr46.Name = "FullCtr46"
        Me.FullCtr46.ShowTextValue = Nothing
        Me.FullCtr46.Size = New System.Drawing.Size(59, 20)
        Me.FullCtr46.TabIndex = 26
        Me.FullCtr46.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.FullCtr46.Value = New Decimal(New Integer() {20, 0, 0, 0})
        Me.FullCtr46.Visible = False
        '
        'Label47
        '
        Me.Label47.AutoEllipsis = True
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(6, 173)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(22, 20)
        Me.Label47.TabIndex = 27
        Me.Label47.Text = "8"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label47.Visible = False
        '
        'FullCtr45
        '
        Me.FullCtr45.Location = New System.Drawing.Point(67, 151)
        Me.FullCtr45.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.FullCtr45.Name = "FullCtr45"
        Me.FullCtr45.ShowTextValue = Nothing
        Me.FullCtr45.Size = New System.Drawing.Size(59, 20)
        Me.FullCtr45.TabIndex = 24
        Me.FullCtr45.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.FullCtr45.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'Label42
        '
        Me.Label42.AutoEllipsis = True
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(6, 63)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(22, 20)
        Me.Label42.TabIndex = 17
        Me.Label42.Text = "3"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label40
        '
        Me.Label40.AutoEllipsis = True
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(6, 107)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(22, 20)
        Me.Label40.TabIndex = 21
        Me.Label40.Text = "5"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label45
        '
        Me.Label45.AutoEllipsis = True
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(7, 151)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(54, 20)
        Me.Label45.TabIndex = 25
        Me.Label45.Tag = "12"
        Me.Label45.Text = "Gruppo"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label44
        '
        Me.Label44.AutoEllipsis = True
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(6, 19)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(22, 20)
        Me.Label44.TabIndex = 13
        Me.Label44.Text = "1"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FullCtr43
        '
        Me.FullCtr43.Location = New System.Drawing.Point(67, 41)
        Me.FullCtr43.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.FullCtr43.Name = "FullCtr43"
        Me.FullCtr43.ShowTextValue = Nothing
        Me.FullCtr43.Size = New System.Drawing.Size(59, 20)
        Me.FullCtr43.TabIndex = 14
        Me.FullCtr43.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.FullCtr43.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'FullCtr40
        '
        Me.FullCtr40.Location = New System.Drawing.Point(67, 107)
        Me.FullCtr40.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.FullCtr40.Name = "FullCtr40"
        Me.FullCtr40.ShowTextValue = Nothing
        Me.FullCtr40.Size = New System.Drawing.Size(59, 20)
        Me.FullCtr40.TabIndex = 20
        Me.FullCtr40.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.FullCtr40.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'FullCtr42
        '
        Me.FullCtr42.Location = New System.Drawing.Point(67, 63)
        Me.FullCtr42.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.FullCtr42.Name = "FullCtr42"
        Me.FullCtr42.ShowTextValue = Nothing
        Me.FullCtr42.Size = New System.Drawing.Size(59, 20)
        Me.FullCtr42.TabIndex = 16
        Me.FullCtr42.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.FullCtr42.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'FullCtr41
        '
        Me.FullCtr41.Location = New System.Drawing.Point(67, 85)
        Me.FullCtr41.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.FullCtr41.Name = "FullCtr41"
        Me.FullCtr41.ShowTextValue = Nothing
        Me.FullCtr41.Size = New System.Drawing.Size(59, 20)
        Me.FullCtr41.TabIndex = 18
        Me.FullCtr41.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.FullCtr41.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'FullCtr39
        '
        Me.FullCtr39.Location = New System.Drawing.Point(67, 129)
        Me.FullCtr39.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.FullCtr39.Name = "FullCtr39"
        Me.FullCtr39.ShowTextValue = Nothing
        Me.FullCtr39.Size = New System.Drawing.Size(59, 20)
        Me.FullCtr39.TabIndex = 22
        Me.FullCtr39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.FullCtr39.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'FullCtr44
        '
        Me.FullCtr44.Location = New System.Drawing.Point(67, 19)
        Me.FullCtr44.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.FullCtr44.Name = "FullCtr44"
        Me.FullCtr44.ShowTextValue = Nothing
        Me.FullCtr44.Size = New System.Drawing.Size(59, 20)
        Me.FullCtr44.TabIndex = 12
        Me.FullCtr44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.FullCtr44.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'Label43
        '
        Me.Label43.AutoEllipsis = True
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(6, 41)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(22, 20)
        Me.Label43.TabIndex = 15
        Me.Label43.Text = "2"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label39
        '
        Me.Label39.AutoEllipsis = True
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(6, 129)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(22, 20)
        Me.Label39.TabIndex = 23
        Me.Label39.Text = "6"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label41
        '
        Me.Label41.AutoEllipsis = True
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(6, 85)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(22, 20)
        Me.Label41.TabIndex = 19
        Me.Label41.Text = "4"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.Label64)
        Me.GroupBox12.Controls.Add(Me.FullCtr54)
        Me.GroupBox12.Controls.Add(Me.Label55)
        Me.GroupBox12.Controls.Add(Me.Label56)
        Me.GroupBox12.Controls.Add(Me.Label57)
        Me.GroupBox12.Controls.Add(Me.Label58)
        Me.GroupBox12.Controls.Add(Me.Label59)
        Me.GroupBox12.Controls.Add(Me.Label60)
        Me.GroupBox12.Controls.Add(Me.FullCtr55)
        Me.GroupBox12.Controls.Add(Me.FullCtr56)
        Me.GroupBox12.Controls.Add(Me.FullCtr57)
        Me.GroupBox12.Controls.Add(Me.FullCtr58)
        Me.GroupBox12.Controls.Add(Me.FullCtr59)
        Me.GroupBox12.Controls.Add(Me.FullCtr60)
        Me.GroupBox12.Controls.Add(Me.FullCtr53)
        Me.GroupBox12.Controls.Add(Me.Label53)
        Me.GroupBox12.Controls.Add(Me.FullCtr49)
        Me.GroupBox12.Controls.Add(Me.Label50)
        Me.GroupBox12.Controls.Add(Me.FullCtr50)
        Me.GroupBox12.Controls.Add(Me.Label46)
        Me.GroupBox12.Controls.Add(Me.Label49)
        Me.GroupBox12.Controls.Add(Me.FullCtr48)
        Me.GroupBox12.Controls.Add(Me.FullCtr52)
        Me.GroupBox12.Controls.Add(Me.Label51)
        Me.GroupBox12.Controls.Add(Me.FullCtr51)
        Me.GroupBox12.Controls.Add(Me.Label52)
        Me.GroupBox12.Controls.Add(Me.FullCtr47)
        Me.GroupBox12.Controls.Add(Me.Label48)
        Me.GroupBox12.Location = New System.Drawing.Point(535, 321)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(189, 203)
        Me.GroupBox12.TabIndex = 5
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Tag = "27"
        Me.GroupBox12.Text = "Encoder"
        '
        'Label64
        '
        Me.Label64.AutoEllipsis = True
        Me.Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.Location = New System.Drawing.Point(102, 175)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(21, 20)
        Me.Label64.TabIndex = 40
        Me.Label64.Text = "14"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FullCtr54
        '
        Me.FullCtr54.Location = New System.Drawing.Point(124, 175)
        Me.FullCtr54.Maximum = New Decimal(New Integer() {65000, 0, 0, 0})
        Me.FullCtr54.Name = "FullCtr54"
        Me.FullCtr54.ShowTextValue = Nothing
        Me.FullCtr54.Size = New System.Drawing.Size(52, 20)
        Me.FullCtr54.TabIndex = 39
        Me.FullCtr54.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label55
        '
        Me.Label55.AutoEllipsis = True
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(102, 149)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(21, 20)
        Me.Label55.TabIndex = 38
        Me.Label55.Text = "13"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label56
        '
        Me.Label56.AutoEllipsis = True
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.Location = New System.Drawing.Point(102, 71)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(21, 20)
        Me.Label56.TabIndex = 35
        Me.Label56.Text = "10"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label57
        '
        Me.Label57.AutoEllipsis = True
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.Location = New System.Drawing.Point(102, 97)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(21, 20)
        Me.Label57.TabIndex = 36
        Me.Label57.Text = "11"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label58
        '
        Me.Label58.AutoEllipsis = True
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(102, 19)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(21, 20)
        Me.Label58.TabIndex = 33
        Me.Label58.Text = "8"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label59
        '
        Me.Label59.AutoEllipsis = True
        Me.Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.Location = New System.Drawing.Point(102, 123)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(21, 20)
        Me.Label59.TabIndex = 37
        Me.Label59.Text = "12"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label60
        '
        Me.Label60.AutoEllipsis = True
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.Location = New System.Drawing.Point(102, 45)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(21, 20)
        Me.Label60.TabIndex = 34
        Me.Label60.Text = "9"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FullCtr55
        '
        Me.FullCtr55.Location = New System.Drawing.Point(124, 149)
        Me.FullCtr55.Maximum = New Decimal(New Integer() {65000, 0, 0, 0})
        Me.FullCtr55.Name = "FullCtr55"
        Me.FullCtr55.ShowTextValue = Nothing
        Me.FullCtr55.Size = New System.Drawing.Size(52, 20)
        Me.FullCtr55.TabIndex = 31
        Me.FullCtr55.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FullCtr56
        '
        Me.FullCtr56.Location = New System.Drawing.Point(124, 19)
        Me.FullCtr56.Maximum = New Decimal(New Integer() {65000, 0, 0, 0})
        Me.FullCtr56.Name = "FullCtr56"
        Me.FullCtr56.ShowTextValue = Nothing
        Me.FullCtr56.Size = New System.Drawing.Size(52, 20)
        Me.FullCtr56.TabIndex = 26
        Me.FullCtr56.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FullCtr57
        '
        Me.FullCtr57.Location = New System.Drawing.Point(124, 71)
        Me.FullCtr57.Maximum = New Decimal(New Integer() {65000, 0, 0, 0})
        Me.FullCtr57.Name = "FullCtr57"
        Me.FullCtr57.ShowTextValue = Nothing
        Me.FullCtr57.Size = New System.Drawing.Size(52, 20)
        Me.FullCtr57.TabIndex = 28
        Me.FullCtr57.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FullCtr58
        '
        Me.FullCtr58.Location = New System.Drawing.Point(124, 123)
        Me.FullCtr58.Maximum = New Decimal(New Integer() {65000, 0, 0, 0})
        Me.FullCtr58.Name = "FullCtr58"
        Me.FullCtr58.ShowTextValue = Nothing
        Me.FullCtr58.Size = New System.Drawing.Size(52, 20)
        Me.FullCtr58.TabIndex = 30
        Me.FullCtr58.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FullCtr59
        '
        Me.FullCtr59.Location = New System.Drawing.Point(124, 97)
        Me.FullCtr59.Maximum = New Decimal(New Integer() {65000, 0, 0, 0})
        Me.FullCtr59.Name = "FullCtr59"
        Me.FullCtr59.ShowTextValue = Nothing
        Me.FullCtr59.Size = New System.Drawing.Size(52, 20)
        Me.FullCtr59.TabIndex = 29
        Me.FullCtr59.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FullCtr60
        '
        Me.FullCtr60.Location = New System.Drawing.Point(124, 45)
        Me.FullCtr60.Maximum = New Decimal(New Integer() {65000, 0, 0, 0})
        Me.FullCtr60.Name = "FullCtr60"
        Me.FullCtr60.ShowTextValue = Nothing
        Me.FullCtr60.Size = New System.Drawing.Size(52, 20)
        Me.FullCtr60.TabIndex = 27
        Me.FullCtr60.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FullCtr53
        '
        Me.FullCtr53.Location = New System.Drawing.Point(28, 175)
        Me.FullCtr53.Maximum = New Decimal(New Integer() {65000, 0, 0, 0})
        Me.FullCtr53.Name = "FullCtr53"
        Me.FullCtr53.ShowTextValue = Nothing
        Me.FullCtr53.Size = New System.Drawing.Size(52, 20)
        Me.FullCtr53.TabIndex = 24
        Me.FullCtr53.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label53
        '
        Me.Label53.AutoEllipsis = True
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(12, 175)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(11, 20)
        Me.Label53.TabIndex = 25
        Me.Label53.Text = "7"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FullCtr49
        '
        Me.FullCtr49.Location = New System.Drawing.Point(28, 149)
        Me.FullCtr49.Maximum = New Decimal(New Integer() {65000, 0, 0, 0})
        Me.FullCtr49.Name = "FullCtr49"
        Me.FullCtr49.ShowTextValue = Nothing
        Me.FullCtr49.Size = New System.Drawing.Size(52, 20)
        Me.FullCtr49.TabIndex = 22
        Me.FullCtr49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label50
        '
        Me.Label50.AutoEllipsis = True
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(12, 149)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(11, 20)
        Me.Label50.TabIndex = 23
        Me.Label50.Text = "6"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FullCtr50
        '
        Me.FullCtr50.Location = New System.Drawing.Point(28, 19)
        Me.FullCtr50.Maximum = New Decimal(New Integer() {65000, 0, 0, 0})
        Me.FullCtr50.Name = "FullCtr50"
        Me.FullCtr50.ShowTextValue = Nothing
        Me.FullCtr50.Size = New System.Drawing.Size(52, 20)
        Me.FullCtr50.TabIndex = 12
        Me.FullCtr50.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label46
        '
        Me.Label46.AutoEllipsis = True
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(12, 71)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(11, 20)
        Me.Label46.TabIndex = 17
        Me.Label46.Text = "3"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label49
        '
        Me.Label49.AutoEllipsis = True
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(12, 97)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(11, 20)
        Me.Label49.TabIndex = 19
        Me.Label49.Text = "4"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FullCtr48
        '
        Me.FullCtr48.Location = New System.Drawing.Point(28, 71)
        Me.FullCtr48.Maximum = New Decimal(New Integer() {65000, 0, 0, 0})
        Me.FullCtr48.Name = "FullCtr48"
        Me.FullCtr48.ShowTextValue = Nothing
        Me.FullCtr48.Size = New System.Drawing.Size(52, 20)
        Me.FullCtr48.TabIndex = 16
        Me.FullCtr48.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FullCtr52
        '
        Me.FullCtr52.Location = New System.Drawing.Point(28, 123)
        Me.FullCtr52.Maximum = New Decimal(New Integer() {65000, 0, 0, 0})
        Me.FullCtr52.Name = "FullCtr52"
        Me.FullCtr52.ShowTextValue = Nothing
        Me.FullCtr52.Size = New System.Drawing.Size(52, 20)
        Me.FullCtr52.TabIndex = 20
        Me.FullCtr52.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label51
        '
        Me.Label51.AutoEllipsis = True
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(12, 19)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(11, 20)
        Me.Label51.TabIndex = 13
        Me.Label51.Text = "1"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FullCtr51
        '
        Me.FullCtr51.Location = New System.Drawing.Point(28, 97)
        Me.FullCtr51.Maximum = New Decimal(New Integer() {65000, 0, 0, 0})
        Me.FullCtr51.Name = "FullCtr51"
        Me.FullCtr51.ShowTextValue = Nothing
        Me.FullCtr51.Size = New System.Drawing.Size(52, 20)
        Me.FullCtr51.TabIndex = 18
        Me.FullCtr51.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label52
        '
        Me.Label52.AutoEllipsis = True
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(12, 123)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(11, 20)
        Me.Label52.TabIndex = 21
        Me.Label52.Text = "5"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FullCtr47
        '
        Me.FullCtr47.Location = New System.Drawing.Point(28, 45)
        Me.FullCtr47.Maximum = New Decimal(New Integer() {65000, 0, 0, 0})
        Me.FullCtr47.Name = "FullCtr47"
        Me.FullCtr47.ShowTextValue = Nothing
        Me.FullCtr47.Size = New System.Drawing.Size(52, 20)
        Me.FullCtr47.TabIndex = 14
        Me.FullCtr47.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label48
        '
        Me.Label48.AutoEllipsis = True
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(12, 45)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(11, 20)
        Me.Label48.TabIndex = 15
        Me.Label48.Text = "2"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.CheckBox2)
        Me.GroupBox11.Controls.Add(Me.CheckBox1)
        Me.GroupBox11.Controls.Add(Me.CheckBox9)
        Me.GroupBox11.Controls.Add(Me.CheckBox8)
        Me.GroupBox11.Controls.Add(Me.CheckBox7)
        Me.GroupBox11.Controls.Add(Me.CheckBox6)
        Me.GroupBox11.Controls.Add(Me.CheckBox4)
        Me.GroupBox11.Location = New System.Drawing.Point(535, 7)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(189, 163)
        Me.GroupBox11.TabIndex = 6
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Tag = "14"
        Me.GroupBox11.Text = "Abilitazioni"
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoEllipsis = True
        Me.CheckBox2.Location = New System.Drawing.Point(15, 138)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(158, 20)
        Me.CheckBox2.TabIndex = 10
        Me.CheckBox2.Tag = ""
        Me.CheckBox2.Text = "MUG"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoEllipsis = True
        Me.CheckBox1.Location = New System.Drawing.Point(15, 118)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(158, 20)
        Me.CheckBox1.TabIndex = 9
        Me.CheckBox1.Tag = "28"
        Me.CheckBox1.Text = "Contemporaneità"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'CheckBox9
        '
        Me.CheckBox9.AutoEllipsis = True
        Me.CheckBox9.Location = New System.Drawing.Point(15, 98)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Size = New System.Drawing.Size(158, 20)
        Me.CheckBox9.TabIndex = 8
        Me.CheckBox9.Tag = "21"
        Me.CheckBox9.Text = "Cooling Unit"
        Me.CheckBox9.UseVisualStyleBackColor = True
        '
        'CheckBox8
        '
        Me.CheckBox8.AutoEllipsis = True
        Me.CheckBox8.Location = New System.Drawing.Point(15, 78)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(158, 20)
        Me.CheckBox8.TabIndex = 7
        Me.CheckBox8.Tag = "20"
        Me.CheckBox8.Text = "Sempre bicchiere"
        Me.CheckBox8.UseVisualStyleBackColor = True
        '
        'CheckBox7
        '
        Me.CheckBox7.AutoEllipsis = True
        Me.CheckBox7.Location = New System.Drawing.Point(15, 58)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(158, 20)
        Me.CheckBox7.TabIndex = 6
        Me.CheckBox7.Tag = "19"
        Me.CheckBox7.Text = "Gestione bicchieri"
        Me.CheckBox7.UseVisualStyleBackColor = True
        '
        'CheckBox6
        '
        Me.CheckBox6.AutoEllipsis = True
        Me.CheckBox6.Location = New System.Drawing.Point(15, 38)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(158, 20)
        Me.CheckBox6.TabIndex = 5
        Me.CheckBox6.Tag = "18"
        Me.CheckBox6.Text = "Sempre paletta"
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoEllipsis = True
        Me.CheckBox4.Location = New System.Drawing.Point(15, 18)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(158, 20)
        Me.CheckBox4.TabIndex = 3
        Me.CheckBox4.Tag = "17"
        Me.CheckBox4.Text = "Gestione paletta"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'Label54
        '
        Me.Label54.AutoEllipsis = True
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(12, 56)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(111, 12)
        Me.Label54.TabIndex = 8
        Me.Label54.Tag = "16"
        Me.Label54.Text = "Blocco bicchiere"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TrackBar2
        '
        Me.TrackBar2.AutoSize = False
        Me.TrackBar2.BackColor = System.Drawing.SystemColors.Window
        Me.TrackBar2.Location = New System.Drawing.Point(121, 42)
        Me.TrackBar2.Margin = New System.Windows.Forms.Padding(0)
        Me.TrackBar2.Maximum = 1
        Me.TrackBar2.Name = "TrackBar2"
        Me.TrackBar2.Size = New System.Drawing.Size(51, 28)
        Me.TrackBar2.TabIndex = 24
        Me.TrackBar2.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'Label61
        '
        Me.Label61.AutoEllipsis = True
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.Location = New System.Drawing.Point(12, 37)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(111, 12)
        Me.Label61.TabIndex = 27
        Me.Label61.Tag = "15"
        Me.Label61.Text = "Presenza bicchiere"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.Label62)
        Me.GroupBox13.Controls.Add(Me.Label63)
        Me.GroupBox13.Controls.Add(Me.TrackBar1)
        Me.GroupBox13.Controls.Add(Me.Label61)
        Me.GroupBox13.Controls.Add(Me.Label54)
        Me.GroupBox13.Controls.Add(Me.TrackBar2)
        Me.GroupBox13.Location = New System.Drawing.Point(535, 220)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(191, 93)
        Me.GroupBox13.TabIndex = 29
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Tag = "29"
        Me.GroupBox13.Text = "Sensori"
        '
        'Label62
        '
        Me.Label62.AutoEllipsis = True
        Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.Location = New System.Drawing.Point(110, 19)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(38, 13)
        Me.Label62.TabIndex = 33
        Me.Label62.Tag = ""
        Me.Label62.Text = "Low"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label63
        '
        Me.Label63.AutoEllipsis = True
        Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.Location = New System.Drawing.Point(150, 19)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(38, 13)
        Me.Label63.TabIndex = 32
        Me.Label63.Tag = ""
        Me.Label63.Text = "High"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TrackBar1
        '
        Me.TrackBar1.AutoSize = False
        Me.TrackBar1.BackColor = System.Drawing.SystemColors.Window
        Me.TrackBar1.Location = New System.Drawing.Point(121, 23)
        Me.TrackBar1.Maximum = 1
        Me.TrackBar1.Name = "TrackBar1"
        Me.TrackBar1.Size = New System.Drawing.Size(51, 28)
        Me.TrackBar1.TabIndex = 31
        Me.TrackBar1.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.Label72)
        Me.GroupBox14.Controls.Add(Me.Label67)
        Me.GroupBox14.Controls.Add(Me.Label65)
        Me.GroupBox14.Controls.Add(Me.Label66)
        Me.GroupBox14.Controls.Add(Me.TrackBar3)
        Me.GroupBox14.Location = New System.Drawing.Point(200, 220)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(183, 93)
        Me.GroupBox14.TabIndex = 30
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Tag = "30"
        Me.GroupBox14.Text = "Tipo caldaia"
        '
        'Label72
        '
        Me.Label72.AutoEllipsis = True
        Me.Label72.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.Location = New System.Drawing.Point(53, 21)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(127, 13)
        Me.Label72.TabIndex = 34
        Me.Label72.Tag = "40"
        Me.Label72.Text = "Solubile"
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label67
        '
        Me.Label67.AutoEllipsis = True
        Me.Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.Location = New System.Drawing.Point(53, 69)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(127, 13)
        Me.Label67.TabIndex = 33
        Me.Label67.Tag = "33"
        Me.Label67.Text = "Nessuna"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label65
        '
        Me.Label65.AutoEllipsis = True
        Me.Label65.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.Location = New System.Drawing.Point(53, 37)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(127, 13)
        Me.Label65.TabIndex = 31
        Me.Label65.Tag = "31"
        Me.Label65.Text = "Doppia caldaia"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label66
        '
        Me.Label66.AutoEllipsis = True
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.Location = New System.Drawing.Point(53, 53)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(127, 13)
        Me.Label66.TabIndex = 32
        Me.Label66.Tag = "32"
        Me.Label66.Text = "Monocaldaia espresso"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TrackBar3
        '
        Me.TrackBar3.AutoSize = False
        Me.TrackBar3.BackColor = System.Drawing.SystemColors.Window
        Me.TrackBar3.LargeChange = 1
        Me.TrackBar3.Location = New System.Drawing.Point(15, 15)
        Me.TrackBar3.Maximum = 3
        Me.TrackBar3.Name = "TrackBar3"
        Me.TrackBar3.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.TrackBar3.Size = New System.Drawing.Size(28, 75)
        Me.TrackBar3.TabIndex = 31
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Label69)
        Me.GroupBox6.Controls.Add(Me.Label70)
        Me.GroupBox6.Controls.Add(Me.TrackBar4)
        Me.GroupBox6.Location = New System.Drawing.Point(391, 220)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(136, 93)
        Me.GroupBox6.TabIndex = 34
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Tag = "34"
        Me.GroupBox6.Text = "Tipo gestione frigo"
        '
        'Label69
        '
        Me.Label69.AutoEllipsis = True
        Me.Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.Location = New System.Drawing.Point(48, 34)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(84, 13)
        Me.Label69.TabIndex = 31
        Me.Label69.Tag = "35"
        Me.Label69.Text = "Freddo"
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label70
        '
        Me.Label70.AutoEllipsis = True
        Me.Label70.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.Location = New System.Drawing.Point(48, 55)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(84, 13)
        Me.Label70.TabIndex = 32
        Me.Label70.Tag = "36"
        Me.Label70.Text = "Bag in Box"
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TrackBar4
        '
        Me.TrackBar4.AutoSize = False
        Me.TrackBar4.BackColor = System.Drawing.SystemColors.Window
        Me.TrackBar4.LargeChange = 1
        Me.TrackBar4.Location = New System.Drawing.Point(13, 27)
        Me.TrackBar4.Maximum = 1
        Me.TrackBar4.Name = "TrackBar4"
        Me.TrackBar4.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.TrackBar4.Size = New System.Drawing.Size(28, 49)
        Me.TrackBar4.TabIndex = 31
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.CheckBoxT_0)
        Me.GroupBox8.Controls.Add(Me.DomainUpDown1)
        Me.GroupBox8.Location = New System.Drawing.Point(12, 220)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(181, 93)
        Me.GroupBox8.TabIndex = 35
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Tag = "37"
        Me.GroupBox8.Text = "Tipo macchina"
        '
        'CheckBoxT_0
        '
        Me.CheckBoxT_0.AutoEllipsis = True
        Me.CheckBoxT_0.Location = New System.Drawing.Point(18, 58)
        Me.CheckBoxT_0.Name = "CheckBoxT_0"
        Me.CheckBoxT_0.Size = New System.Drawing.Size(158, 20)
        Me.CheckBoxT_0.TabIndex = 4
        Me.CheckBoxT_0.Tag = ""
        Me.CheckBoxT_0.Text = "Touch"
        Me.CheckBoxT_0.UseVisualStyleBackColor = True
        '
        'DomainUpDown1
        '
        Me.DomainUpDown1.BackColor = System.Drawing.Color.White
        Me.DomainUpDown1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DomainUpDown1.Items.Add("Fennoto 2 Cups")
        Me.DomainUpDown1.Items.Add("Fennoto 500")
        Me.DomainUpDown1.Location = New System.Drawing.Point(18, 31)
        Me.DomainUpDown1.Name = "DomainUpDown1"
        Me.DomainUpDown1.ReadOnly = True
        Me.DomainUpDown1.Size = New System.Drawing.Size(145, 21)
        Me.DomainUpDown1.TabIndex = 0
        Me.DomainUpDown1.Text = "Fennoto 2 Cups"
        Me.DomainUpDown1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.FullCtr61)
        Me.GroupBox15.Controls.Add(Me.Label68)
        Me.GroupBox15.Location = New System.Drawing.Point(535, 170)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(189, 42)
        Me.GroupBox15.TabIndex = 36
        Me.GroupBox15.TabStop = False
        '
        'FullCtr61
        '
        Me.FullCtr61.Enabled = False
        Me.FullCtr61.Location = New System.Drawing.Point(119, 14)
        Me.FullCtr61.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.FullCtr61.Name = "FullCtr61"
        Me.FullCtr61.ShowTextValue = Nothing
        Me.FullCtr61.Size = New System.Drawing.Size(59, 20)
        Me.FullCtr61.TabIndex = 18
        Me.FullCtr61.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label68
        '
        Me.Label68.AutoEllipsis = True
        Me.Label68.Enabled = False
        Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.Location = New System.Drawing.Point(12, 12)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(98, 20)
        Me.Label68.TabIndex = 19
        Me.Label68.Tag = "38"
        Me.Label68.Text = "Prelievo prodotto"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.FullCtr62)
        Me.GroupBox16.Controls.Add(Me.Label71)
        Me.GroupBox16.Location = New System.Drawing.Point(391, 170)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(136, 42)
        Me.GroupBox16.TabIndex = 37
        Me.GroupBox16.TabStop = False
        '
        'FullCtr62
        '
        Me.FullCtr62.Location = New System.Drawing.Point(66, 14)
        Me.FullCtr62.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.FullCtr62.Name = "FullCtr62"
        Me.FullCtr62.ShowTextValue = Nothing
        Me.FullCtr62.Size = New System.Drawing.Size(59, 20)
        Me.FullCtr62.TabIndex = 18
        Me.FullCtr62.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label71
        '
        Me.Label71.AutoEllipsis = True
        Me.Label71.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.Location = New System.Drawing.Point(4, 12)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(62, 20)
        Me.Label71.TabIndex = 19
        Me.Label71.Tag = "39"
        Me.Label71.Text = "Tipo LCD"
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FrmConf
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.ClientSize = New System.Drawing.Size(734, 534)
        Me.Controls.Add(Me.GroupBox16)
        Me.Controls.Add(Me.GroupBox15)
        Me.Controls.Add(Me.GroupBox8)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox14)
        Me.Controls.Add(Me.GroupBox13)
        Me.Controls.Add(Me.GroupBox11)
        Me.Controls.Add(Me.GroupBox12)
        Me.Controls.Add(Me.GroupBox10)
        Me.Controls.Add(Me.GroupBox9)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "FrmConf"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = "1"
        Me.Text = "Configurazione generale"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        CType(Me.FullCtr13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr18, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.FullCtr7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.FullCtr6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        CType(Me.FullCtr19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr21, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox7.ResumeLayout(False)
        CType(Me.FullCtr25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr28, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox9.ResumeLayout(False)
        CType(Me.FullCtr38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr31, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox10.ResumeLayout(False)
        CType(Me.FullCtr46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr44, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox12.ResumeLayout(False)
        CType(Me.FullCtr54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr57, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr58, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr59, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr60, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr47, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox11.ResumeLayout(False)
        CType(Me.TrackBar2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox13.ResumeLayout(False)
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox14.ResumeLayout(False)
        CType(Me.TrackBar3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        CType(Me.TrackBar4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox15.ResumeLayout(False)
        CType(Me.FullCtr61, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox16.ResumeLayout(False)
        CType(Me.FullCtr62, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
