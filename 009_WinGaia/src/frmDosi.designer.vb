Partial Class FrmDosi
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmDosi))
        Me.Slabel1 = New System.Windows.Forms.Label
        Me.Slabel0 = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label1_38 = New System.Windows.Forms.Label
        Me.Label1_35 = New System.Windows.Forms.Label
        Me.Label1_36 = New System.Windows.Forms.Label
        Me.Label3_16 = New System.Windows.Forms.Label
        Me.Label3_15 = New System.Windows.Forms.Label
        Me.Label3_14 = New System.Windows.Forms.Label
        Me.Label3_13 = New System.Windows.Forms.Label
        Me.Label1_34 = New System.Windows.Forms.Label
        Me.Label3_12 = New System.Windows.Forms.Label
        Me.Label3_11 = New System.Windows.Forms.Label
        Me.Label3_10 = New System.Windows.Forms.Label
        Me.Label3_9 = New System.Windows.Forms.Label
        Me.Label3_8 = New System.Windows.Forms.Label
        Me.Label3_7 = New System.Windows.Forms.Label
        Me.Label3_6 = New System.Windows.Forms.Label
        Me.Label3_5 = New System.Windows.Forms.Label
        Me.Label3_4 = New System.Windows.Forms.Label
        Me.Label3_3 = New System.Windows.Forms.Label
        Me.Label3_2 = New System.Windows.Forms.Label
        Me.Label3_1 = New System.Windows.Forms.Label
        Me.Label3_0 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.HScrollBar3_16 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar3_0 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar3_1 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar3_15 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar3_2 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar3_3 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar3_14 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar3_4 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar3_5 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar3_13 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar3_6 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar3_7 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar3_12 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar3_8 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar3_9 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar3_11 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar3_10 = New System.Windows.Forms.HScrollBar
        Me.TextBox3_16 = New System.Windows.Forms.TextBox
        Me.TextBox3_15 = New System.Windows.Forms.TextBox
        Me.TextBox3_14 = New System.Windows.Forms.TextBox
        Me.TextBox3_13 = New System.Windows.Forms.TextBox
        Me.TextBox3_12 = New System.Windows.Forms.TextBox
        Me.TextBox3_11 = New System.Windows.Forms.TextBox
        Me.TextBox3_10 = New System.Windows.Forms.TextBox
        Me.TextBox3_9 = New System.Windows.Forms.TextBox
        Me.TextBox3_8 = New System.Windows.Forms.TextBox
        Me.TextBox3_7 = New System.Windows.Forms.TextBox
        Me.TextBox3_6 = New System.Windows.Forms.TextBox
        Me.TextBox3_5 = New System.Windows.Forms.TextBox
        Me.TextBox3_4 = New System.Windows.Forms.TextBox
        Me.TextBox3_3 = New System.Windows.Forms.TextBox
        Me.TextBox3_2 = New System.Windows.Forms.TextBox
        Me.TextBox3_1 = New System.Windows.Forms.TextBox
        Me.TextBox3_0 = New System.Windows.Forms.TextBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.HScrollBar2_16 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar2_0 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar2_1 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar2_15 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar2_2 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar2_3 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar2_14 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar2_4 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar2_5 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar2_13 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar2_6 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar2_7 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar2_12 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar2_8 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar2_9 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar2_11 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar2_10 = New System.Windows.Forms.HScrollBar
        Me.TextBox2_16 = New System.Windows.Forms.TextBox
        Me.TextBox2_15 = New System.Windows.Forms.TextBox
        Me.TextBox2_14 = New System.Windows.Forms.TextBox
        Me.TextBox2_13 = New System.Windows.Forms.TextBox
        Me.TextBox2_12 = New System.Windows.Forms.TextBox
        Me.TextBox2_11 = New System.Windows.Forms.TextBox
        Me.TextBox2_10 = New System.Windows.Forms.TextBox
        Me.TextBox2_9 = New System.Windows.Forms.TextBox
        Me.TextBox2_8 = New System.Windows.Forms.TextBox
        Me.TextBox2_7 = New System.Windows.Forms.TextBox
        Me.TextBox2_6 = New System.Windows.Forms.TextBox
        Me.TextBox2_5 = New System.Windows.Forms.TextBox
        Me.TextBox2_4 = New System.Windows.Forms.TextBox
        Me.TextBox2_3 = New System.Windows.Forms.TextBox
        Me.TextBox2_2 = New System.Windows.Forms.TextBox
        Me.TextBox2_1 = New System.Windows.Forms.TextBox
        Me.TextBox2_0 = New System.Windows.Forms.TextBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.HScrollBar1_0 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar1_16 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar1_1 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar1_2 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar1_15 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar1_3 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar1_4 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar1_14 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar1_5 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar1_6 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar1_13 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar1_7 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar1_8 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar1_12 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar1_9 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar1_10 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar1_11 = New System.Windows.Forms.HScrollBar
        Me.TextBox1_16 = New System.Windows.Forms.TextBox
        Me.TextBox1_15 = New System.Windows.Forms.TextBox
        Me.TextBox1_14 = New System.Windows.Forms.TextBox
        Me.TextBox1_13 = New System.Windows.Forms.TextBox
        Me.TextBox1_12 = New System.Windows.Forms.TextBox
        Me.TextBox1_11 = New System.Windows.Forms.TextBox
        Me.TextBox1_10 = New System.Windows.Forms.TextBox
        Me.TextBox1_9 = New System.Windows.Forms.TextBox
        Me.TextBox1_8 = New System.Windows.Forms.TextBox
        Me.TextBox1_7 = New System.Windows.Forms.TextBox
        Me.TextBox1_6 = New System.Windows.Forms.TextBox
        Me.TextBox1_5 = New System.Windows.Forms.TextBox
        Me.TextBox1_4 = New System.Windows.Forms.TextBox
        Me.TextBox1_3 = New System.Windows.Forms.TextBox
        Me.TextBox1_2 = New System.Windows.Forms.TextBox
        Me.TextBox1_1 = New System.Windows.Forms.TextBox
        Me.TextBox1_0 = New System.Windows.Forms.TextBox
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.ENABL_2 = New System.Windows.Forms.Label
        Me.ENAB_2 = New System.Windows.Forms.NumericUpDown
        Me.ENABL_3 = New System.Windows.Forms.Label
        Me.ENAB_3 = New System.Windows.Forms.NumericUpDown
        Me.ENABL_4 = New System.Windows.Forms.Label
        Me.ENAB_4 = New System.Windows.Forms.NumericUpDown
        Me.ENABL_1 = New System.Windows.Forms.Label
        Me.ENAB_1 = New System.Windows.Forms.NumericUpDown
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        Me.Button7 = New System.Windows.Forms.Button
        Me.Button8 = New System.Windows.Forms.Button
        Me.Button9 = New System.Windows.Forms.Button
        Me.Button10 = New System.Windows.Forms.Button
        Me.Button11 = New System.Windows.Forms.Button
        Me.Button12 = New System.Windows.Forms.Button
        Me.Button13 = New System.Windows.Forms.Button
        Me.Button14 = New System.Windows.Forms.Button
        Me.Button15 = New System.Windows.Forms.Button
        Me.Button16 = New System.Windows.Forms.Button
        Me.Button17 = New System.Windows.Forms.Button
        Me.Button18 = New System.Windows.Forms.Button
        Me.Button19 = New System.Windows.Forms.Button
        Me.Button20 = New System.Windows.Forms.Button
        Me.Button21 = New System.Windows.Forms.Button
        Me.Button22 = New System.Windows.Forms.Button
        Me.Button23 = New System.Windows.Forms.Button
        Me.Button24 = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Button27 = New System.Windows.Forms.Button
        Me.Button26 = New System.Windows.Forms.Button
        Me.Button25 = New System.Windows.Forms.Button
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.HScrollBar0_1 = New System.Windows.Forms.HScrollBar
        Me.TextBox0_1 = New System.Windows.Forms.TextBox
        Me.HScrollBar0_0 = New System.Windows.Forms.HScrollBar
        Me.TextBox0_0 = New System.Windows.Forms.TextBox
        Me.Label_uso_interno = New System.Windows.Forms.Label
        Me.GroupBox3.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.ENAB_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ENAB_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ENAB_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ENAB_1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.SuspendLayout()
        '
        'Slabel1
        '
        Me.Slabel1.BackColor = System.Drawing.Color.Red
        Me.Slabel1.Location = New System.Drawing.Point(695, 3)
        Me.Slabel1.Name = "Slabel1"
        Me.Slabel1.Size = New System.Drawing.Size(52, 10)
        Me.Slabel1.TabIndex = 4
        Me.Slabel1.Visible = False
        '
        'Slabel0
        '
        Me.Slabel0.BackColor = System.Drawing.Color.Red
        Me.Slabel0.Location = New System.Drawing.Point(637, 3)
        Me.Slabel0.Name = "Slabel0"
        Me.Slabel0.Size = New System.Drawing.Size(52, 10)
        Me.Slabel0.TabIndex = 3
        Me.Slabel0.Visible = False
        '
        'Timer1
        '
        Me.Timer1.Interval = 50
        '
        'Label1_38
        '
        Me.Label1_38.AutoEllipsis = True
        Me.Label1_38.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1_38.Location = New System.Drawing.Point(163, 24)
        Me.Label1_38.Name = "Label1_38"
        Me.Label1_38.Size = New System.Drawing.Size(75, 15)
        Me.Label1_38.TabIndex = 114
        Me.Label1_38.Tag = "5"
        Me.Label1_38.Text = "Gratis"
        '
        'Label1_35
        '
        Me.Label1_35.AutoEllipsis = True
        Me.Label1_35.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1_35.Location = New System.Drawing.Point(8, 74)
        Me.Label1_35.Name = "Label1_35"
        Me.Label1_35.Size = New System.Drawing.Size(75, 15)
        Me.Label1_35.TabIndex = 112
        Me.Label1_35.Tag = "7"
        Me.Label1_35.Text = "Paletta"
        '
        'Label1_36
        '
        Me.Label1_36.AutoEllipsis = True
        Me.Label1_36.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1_36.Location = New System.Drawing.Point(8, 49)
        Me.Label1_36.Name = "Label1_36"
        Me.Label1_36.Size = New System.Drawing.Size(75, 15)
        Me.Label1_36.TabIndex = 113
        Me.Label1_36.Tag = "6"
        Me.Label1_36.Text = "Bicchiere"
        '
        'Label3_16
        '
        Me.Label3_16.AutoEllipsis = True
        Me.Label3_16.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3_16.Location = New System.Drawing.Point(6, 451)
        Me.Label3_16.Name = "Label3_16"
        Me.Label3_16.Size = New System.Drawing.Size(90, 15)
        Me.Label3_16.TabIndex = 110
        Me.Label3_16.Tag = "27"
        Me.Label3_16.Text = "Toff Sol. 3"
        '
        'Label3_15
        '
        Me.Label3_15.AutoEllipsis = True
        Me.Label3_15.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3_15.Location = New System.Drawing.Point(6, 428)
        Me.Label3_15.Name = "Label3_15"
        Me.Label3_15.Size = New System.Drawing.Size(90, 15)
        Me.Label3_15.TabIndex = 109
        Me.Label3_15.Tag = "26"
        Me.Label3_15.Text = "Ton Sol. 3"
        '
        'Label3_14
        '
        Me.Label3_14.AutoEllipsis = True
        Me.Label3_14.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3_14.Location = New System.Drawing.Point(6, 409)
        Me.Label3_14.Name = "Label3_14"
        Me.Label3_14.Size = New System.Drawing.Size(90, 15)
        Me.Label3_14.TabIndex = 108
        Me.Label3_14.Tag = "25"
        Me.Label3_14.Text = "Ritardo Sol. 3"
        '
        'Label3_13
        '
        Me.Label3_13.AutoEllipsis = True
        Me.Label3_13.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3_13.Location = New System.Drawing.Point(6, 386)
        Me.Label3_13.Name = "Label3_13"
        Me.Label3_13.Size = New System.Drawing.Size(90, 15)
        Me.Label3_13.TabIndex = 107
        Me.Label3_13.Tag = "24"
        Me.Label3_13.Text = "Tempo Sol. 3"
        '
        'Label1_34
        '
        Me.Label1_34.AutoEllipsis = True
        Me.Label1_34.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1_34.Location = New System.Drawing.Point(8, 24)
        Me.Label1_34.Name = "Label1_34"
        Me.Label1_34.Size = New System.Drawing.Size(75, 15)
        Me.Label1_34.TabIndex = 111
        Me.Label1_34.Tag = "4"
        Me.Label1_34.Text = "Bevanda"
        '
        'Label3_12
        '
        Me.Label3_12.AutoEllipsis = True
        Me.Label3_12.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3_12.Location = New System.Drawing.Point(6, 343)
        Me.Label3_12.Name = "Label3_12"
        Me.Label3_12.Size = New System.Drawing.Size(90, 15)
        Me.Label3_12.TabIndex = 106
        Me.Label3_12.Tag = "23"
        Me.Label3_12.Text = "Toff Sol. 2"
        '
        'Label3_11
        '
        Me.Label3_11.AutoEllipsis = True
        Me.Label3_11.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3_11.Location = New System.Drawing.Point(6, 322)
        Me.Label3_11.Name = "Label3_11"
        Me.Label3_11.Size = New System.Drawing.Size(90, 15)
        Me.Label3_11.TabIndex = 105
        Me.Label3_11.Tag = "22"
        Me.Label3_11.Text = "Ton Sol. 2"
        '
        'Label3_10
        '
        Me.Label3_10.AutoEllipsis = True
        Me.Label3_10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3_10.Location = New System.Drawing.Point(6, 301)
        Me.Label3_10.Name = "Label3_10"
        Me.Label3_10.Size = New System.Drawing.Size(90, 15)
        Me.Label3_10.TabIndex = 104
        Me.Label3_10.Tag = "21"
        Me.Label3_10.Text = "Ritardo Sol. 2"
        '
        'Label3_9
        '
        Me.Label3_9.AutoEllipsis = True
        Me.Label3_9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3_9.Location = New System.Drawing.Point(6, 280)
        Me.Label3_9.Name = "Label3_9"
        Me.Label3_9.Size = New System.Drawing.Size(90, 15)
        Me.Label3_9.TabIndex = 103
        Me.Label3_9.Tag = "20"
        Me.Label3_9.Text = "Tempo Sol. 2"
        '
        'Label3_8
        '
        Me.Label3_8.AutoEllipsis = True
        Me.Label3_8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3_8.Location = New System.Drawing.Point(6, 242)
        Me.Label3_8.Name = "Label3_8"
        Me.Label3_8.Size = New System.Drawing.Size(90, 15)
        Me.Label3_8.TabIndex = 102
        Me.Label3_8.Tag = "19"
        Me.Label3_8.Text = "Toff Sol. 1"
        '
        'Label3_7
        '
        Me.Label3_7.AutoEllipsis = True
        Me.Label3_7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3_7.Location = New System.Drawing.Point(6, 221)
        Me.Label3_7.Name = "Label3_7"
        Me.Label3_7.Size = New System.Drawing.Size(90, 15)
        Me.Label3_7.TabIndex = 101
        Me.Label3_7.Tag = "18"
        Me.Label3_7.Text = "Ton Sol. 1"
        '
        'Label3_6
        '
        Me.Label3_6.AutoEllipsis = True
        Me.Label3_6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3_6.Location = New System.Drawing.Point(6, 200)
        Me.Label3_6.Name = "Label3_6"
        Me.Label3_6.Size = New System.Drawing.Size(90, 15)
        Me.Label3_6.TabIndex = 100
        Me.Label3_6.Tag = "17"
        Me.Label3_6.Text = "Ritardo Sol. 1"
        '
        'Label3_5
        '
        Me.Label3_5.AutoEllipsis = True
        Me.Label3_5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3_5.Location = New System.Drawing.Point(6, 179)
        Me.Label3_5.Name = "Label3_5"
        Me.Label3_5.Size = New System.Drawing.Size(90, 15)
        Me.Label3_5.TabIndex = 99
        Me.Label3_5.Tag = "16"
        Me.Label3_5.Text = "Tempo Sol. 1"
        '
        'Label3_4
        '
        Me.Label3_4.AutoEllipsis = True
        Me.Label3_4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3_4.Location = New System.Drawing.Point(6, 139)
        Me.Label3_4.Name = "Label3_4"
        Me.Label3_4.Size = New System.Drawing.Size(90, 15)
        Me.Label3_4.TabIndex = 98
        Me.Label3_4.Tag = "15"
        Me.Label3_4.Text = "Ritardo mixer"
        '
        'Label3_3
        '
        Me.Label3_3.AutoEllipsis = True
        Me.Label3_3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3_3.Location = New System.Drawing.Point(7, 118)
        Me.Label3_3.Name = "Label3_3"
        Me.Label3_3.Size = New System.Drawing.Size(90, 15)
        Me.Label3_3.TabIndex = 97
        Me.Label3_3.Tag = "14"
        Me.Label3_3.Text = "Tempo mixer"
        '
        'Label3_2
        '
        Me.Label3_2.AutoEllipsis = True
        Me.Label3_2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3_2.Location = New System.Drawing.Point(6, 80)
        Me.Label3_2.Name = "Label3_2"
        Me.Label3_2.Size = New System.Drawing.Size(90, 15)
        Me.Label3_2.TabIndex = 96
        Me.Label3_2.Tag = "13"
        Me.Label3_2.Text = "Ritardo EV."
        '
        'Label3_1
        '
        Me.Label3_1.AutoEllipsis = True
        Me.Label3_1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3_1.Location = New System.Drawing.Point(6, 58)
        Me.Label3_1.Name = "Label3_1"
        Me.Label3_1.Size = New System.Drawing.Size(90, 15)
        Me.Label3_1.TabIndex = 95
        Me.Label3_1.Tag = "12"
        Me.Label3_1.Text = "Tempo EV."
        '
        'Label3_0
        '
        Me.Label3_0.AutoEllipsis = True
        Me.Label3_0.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3_0.Location = New System.Drawing.Point(6, 35)
        Me.Label3_0.Name = "Label3_0"
        Me.Label3_0.Size = New System.Drawing.Size(90, 15)
        Me.Label3_0.TabIndex = 94
        Me.Label3_0.Tag = "11"
        Me.Label3_0.Text = "EV."
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Panel3)
        Me.GroupBox3.Controls.Add(Me.TextBox3_16)
        Me.GroupBox3.Controls.Add(Me.TextBox3_15)
        Me.GroupBox3.Controls.Add(Me.TextBox3_14)
        Me.GroupBox3.Controls.Add(Me.TextBox3_13)
        Me.GroupBox3.Controls.Add(Me.TextBox3_12)
        Me.GroupBox3.Controls.Add(Me.TextBox3_11)
        Me.GroupBox3.Controls.Add(Me.TextBox3_10)
        Me.GroupBox3.Controls.Add(Me.TextBox3_9)
        Me.GroupBox3.Controls.Add(Me.TextBox3_8)
        Me.GroupBox3.Controls.Add(Me.TextBox3_7)
        Me.GroupBox3.Controls.Add(Me.TextBox3_6)
        Me.GroupBox3.Controls.Add(Me.TextBox3_5)
        Me.GroupBox3.Controls.Add(Me.TextBox3_4)
        Me.GroupBox3.Controls.Add(Me.TextBox3_3)
        Me.GroupBox3.Controls.Add(Me.TextBox3_2)
        Me.GroupBox3.Controls.Add(Me.TextBox3_1)
        Me.GroupBox3.Controls.Add(Me.TextBox3_0)
        Me.GroupBox3.Location = New System.Drawing.Point(395, 12)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(148, 465)
        Me.GroupBox3.TabIndex = 93
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Tag = "30"
        Me.GroupBox3.Text = "Elettrovalvola 3"
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.HScrollBar3_16)
        Me.Panel3.Controls.Add(Me.HScrollBar3_0)
        Me.Panel3.Controls.Add(Me.HScrollBar3_1)
        Me.Panel3.Controls.Add(Me.HScrollBar3_15)
        Me.Panel3.Controls.Add(Me.HScrollBar3_2)
        Me.Panel3.Controls.Add(Me.HScrollBar3_3)
        Me.Panel3.Controls.Add(Me.HScrollBar3_14)
        Me.Panel3.Controls.Add(Me.HScrollBar3_4)
        Me.Panel3.Controls.Add(Me.HScrollBar3_5)
        Me.Panel3.Controls.Add(Me.HScrollBar3_13)
        Me.Panel3.Controls.Add(Me.HScrollBar3_6)
        Me.Panel3.Controls.Add(Me.HScrollBar3_7)
        Me.Panel3.Controls.Add(Me.HScrollBar3_12)
        Me.Panel3.Controls.Add(Me.HScrollBar3_8)
        Me.Panel3.Controls.Add(Me.HScrollBar3_9)
        Me.Panel3.Controls.Add(Me.HScrollBar3_11)
        Me.Panel3.Controls.Add(Me.HScrollBar3_10)
        Me.Panel3.Location = New System.Drawing.Point(69, 19)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(72, 440)
        Me.Panel3.TabIndex = 111
        '
        'HScrollBar3_16
        '
        Me.HScrollBar3_16.Location = New System.Drawing.Point(0, 413)
        Me.HScrollBar3_16.Maximum = 255
        Me.HScrollBar3_16.Name = "HScrollBar3_16"
        Me.HScrollBar3_16.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar3_16.TabIndex = 75
        '
        'HScrollBar3_0
        '
        Me.HScrollBar3_0.LargeChange = 1
        Me.HScrollBar3_0.Location = New System.Drawing.Point(0, 0)
        Me.HScrollBar3_0.Maximum = 8
        Me.HScrollBar3_0.Name = "HScrollBar3_0"
        Me.HScrollBar3_0.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar3_0.TabIndex = 40
        '
        'HScrollBar3_1
        '
        Me.HScrollBar3_1.LargeChange = 50
        Me.HScrollBar3_1.Location = New System.Drawing.Point(0, 21)
        Me.HScrollBar3_1.Maximum = 999
        Me.HScrollBar3_1.Name = "HScrollBar3_1"
        Me.HScrollBar3_1.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar3_1.TabIndex = 42
        '
        'HScrollBar3_15
        '
        Me.HScrollBar3_15.Location = New System.Drawing.Point(0, 392)
        Me.HScrollBar3_15.Maximum = 255
        Me.HScrollBar3_15.Name = "HScrollBar3_15"
        Me.HScrollBar3_15.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar3_15.TabIndex = 73
        '
        'HScrollBar3_2
        '
        Me.HScrollBar3_2.Location = New System.Drawing.Point(0, 42)
        Me.HScrollBar3_2.Maximum = 255
        Me.HScrollBar3_2.Name = "HScrollBar3_2"
        Me.HScrollBar3_2.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar3_2.TabIndex = 44
        '
        'HScrollBar3_3
        '
        Me.HScrollBar3_3.Location = New System.Drawing.Point(0, 84)
        Me.HScrollBar3_3.Maximum = 255
        Me.HScrollBar3_3.Name = "HScrollBar3_3"
        Me.HScrollBar3_3.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar3_3.TabIndex = 46
        '
        'HScrollBar3_14
        '
        Me.HScrollBar3_14.Location = New System.Drawing.Point(0, 371)
        Me.HScrollBar3_14.Maximum = 255
        Me.HScrollBar3_14.Name = "HScrollBar3_14"
        Me.HScrollBar3_14.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar3_14.TabIndex = 71
        '
        'HScrollBar3_4
        '
        Me.HScrollBar3_4.Location = New System.Drawing.Point(0, 105)
        Me.HScrollBar3_4.Maximum = 255
        Me.HScrollBar3_4.Name = "HScrollBar3_4"
        Me.HScrollBar3_4.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar3_4.TabIndex = 48
        '
        'HScrollBar3_5
        '
        Me.HScrollBar3_5.Location = New System.Drawing.Point(0, 143)
        Me.HScrollBar3_5.Maximum = 255
        Me.HScrollBar3_5.Name = "HScrollBar3_5"
        Me.HScrollBar3_5.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar3_5.TabIndex = 53
        '
        'HScrollBar3_13
        '
        Me.HScrollBar3_13.Location = New System.Drawing.Point(0, 350)
        Me.HScrollBar3_13.Maximum = 255
        Me.HScrollBar3_13.Name = "HScrollBar3_13"
        Me.HScrollBar3_13.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar3_13.TabIndex = 69
        '
        'HScrollBar3_6
        '
        Me.HScrollBar3_6.Location = New System.Drawing.Point(0, 164)
        Me.HScrollBar3_6.Maximum = 255
        Me.HScrollBar3_6.Name = "HScrollBar3_6"
        Me.HScrollBar3_6.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar3_6.TabIndex = 55
        '
        'HScrollBar3_7
        '
        Me.HScrollBar3_7.Location = New System.Drawing.Point(0, 185)
        Me.HScrollBar3_7.Maximum = 255
        Me.HScrollBar3_7.Name = "HScrollBar3_7"
        Me.HScrollBar3_7.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar3_7.TabIndex = 57
        '
        'HScrollBar3_12
        '
        Me.HScrollBar3_12.Location = New System.Drawing.Point(0, 306)
        Me.HScrollBar3_12.Maximum = 255
        Me.HScrollBar3_12.Name = "HScrollBar3_12"
        Me.HScrollBar3_12.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar3_12.TabIndex = 67
        '
        'HScrollBar3_8
        '
        Me.HScrollBar3_8.Location = New System.Drawing.Point(0, 206)
        Me.HScrollBar3_8.Maximum = 255
        Me.HScrollBar3_8.Name = "HScrollBar3_8"
        Me.HScrollBar3_8.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar3_8.TabIndex = 59
        '
        'HScrollBar3_9
        '
        Me.HScrollBar3_9.Location = New System.Drawing.Point(0, 243)
        Me.HScrollBar3_9.Maximum = 255
        Me.HScrollBar3_9.Name = "HScrollBar3_9"
        Me.HScrollBar3_9.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar3_9.TabIndex = 61
        '
        'HScrollBar3_11
        '
        Me.HScrollBar3_11.Location = New System.Drawing.Point(0, 285)
        Me.HScrollBar3_11.Maximum = 255
        Me.HScrollBar3_11.Name = "HScrollBar3_11"
        Me.HScrollBar3_11.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar3_11.TabIndex = 65
        '
        'HScrollBar3_10
        '
        Me.HScrollBar3_10.Location = New System.Drawing.Point(0, 264)
        Me.HScrollBar3_10.Maximum = 255
        Me.HScrollBar3_10.Name = "HScrollBar3_10"
        Me.HScrollBar3_10.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar3_10.TabIndex = 63
        '
        'TextBox3_16
        '
        Me.TextBox3_16.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox3_16.Location = New System.Drawing.Point(0, 433)
        Me.TextBox3_16.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox3_16.Name = "TextBox3_16"
        Me.TextBox3_16.ReadOnly = True
        Me.TextBox3_16.Size = New System.Drawing.Size(65, 21)
        Me.TextBox3_16.TabIndex = 74
        Me.TextBox3_16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3_15
        '
        Me.TextBox3_15.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox3_15.Location = New System.Drawing.Point(0, 412)
        Me.TextBox3_15.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox3_15.Name = "TextBox3_15"
        Me.TextBox3_15.ReadOnly = True
        Me.TextBox3_15.Size = New System.Drawing.Size(65, 21)
        Me.TextBox3_15.TabIndex = 72
        Me.TextBox3_15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3_14
        '
        Me.TextBox3_14.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox3_14.Location = New System.Drawing.Point(0, 391)
        Me.TextBox3_14.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox3_14.Name = "TextBox3_14"
        Me.TextBox3_14.ReadOnly = True
        Me.TextBox3_14.Size = New System.Drawing.Size(65, 21)
        Me.TextBox3_14.TabIndex = 70
        Me.TextBox3_14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3_13
        '
        Me.TextBox3_13.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox3_13.Location = New System.Drawing.Point(0, 370)
        Me.TextBox3_13.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox3_13.Name = "TextBox3_13"
        Me.TextBox3_13.ReadOnly = True
        Me.TextBox3_13.Size = New System.Drawing.Size(65, 21)
        Me.TextBox3_13.TabIndex = 68
        Me.TextBox3_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3_12
        '
        Me.TextBox3_12.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox3_12.Location = New System.Drawing.Point(0, 326)
        Me.TextBox3_12.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox3_12.Name = "TextBox3_12"
        Me.TextBox3_12.ReadOnly = True
        Me.TextBox3_12.Size = New System.Drawing.Size(65, 21)
        Me.TextBox3_12.TabIndex = 66
        Me.TextBox3_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3_11
        '
        Me.TextBox3_11.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox3_11.Location = New System.Drawing.Point(0, 305)
        Me.TextBox3_11.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox3_11.Name = "TextBox3_11"
        Me.TextBox3_11.ReadOnly = True
        Me.TextBox3_11.Size = New System.Drawing.Size(65, 21)
        Me.TextBox3_11.TabIndex = 64
        Me.TextBox3_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3_10
        '
        Me.TextBox3_10.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox3_10.Location = New System.Drawing.Point(0, 284)
        Me.TextBox3_10.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox3_10.Name = "TextBox3_10"
        Me.TextBox3_10.ReadOnly = True
        Me.TextBox3_10.Size = New System.Drawing.Size(65, 21)
        Me.TextBox3_10.TabIndex = 62
        Me.TextBox3_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3_9
        '
        Me.TextBox3_9.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox3_9.Location = New System.Drawing.Point(0, 263)
        Me.TextBox3_9.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox3_9.Name = "TextBox3_9"
        Me.TextBox3_9.ReadOnly = True
        Me.TextBox3_9.Size = New System.Drawing.Size(65, 21)
        Me.TextBox3_9.TabIndex = 60
        Me.TextBox3_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3_8
        '
        Me.TextBox3_8.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox3_8.Location = New System.Drawing.Point(0, 226)
        Me.TextBox3_8.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox3_8.Name = "TextBox3_8"
        Me.TextBox3_8.ReadOnly = True
        Me.TextBox3_8.Size = New System.Drawing.Size(65, 21)
        Me.TextBox3_8.TabIndex = 58
        Me.TextBox3_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3_7
        '
        Me.TextBox3_7.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox3_7.Location = New System.Drawing.Point(0, 205)
        Me.TextBox3_7.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox3_7.Name = "TextBox3_7"
        Me.TextBox3_7.ReadOnly = True
        Me.TextBox3_7.Size = New System.Drawing.Size(65, 21)
        Me.TextBox3_7.TabIndex = 56
        Me.TextBox3_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3_6
        '
        Me.TextBox3_6.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox3_6.Location = New System.Drawing.Point(0, 184)
        Me.TextBox3_6.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox3_6.Name = "TextBox3_6"
        Me.TextBox3_6.ReadOnly = True
        Me.TextBox3_6.Size = New System.Drawing.Size(65, 21)
        Me.TextBox3_6.TabIndex = 54
        Me.TextBox3_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3_5
        '
        Me.TextBox3_5.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox3_5.Location = New System.Drawing.Point(0, 163)
        Me.TextBox3_5.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox3_5.Name = "TextBox3_5"
        Me.TextBox3_5.ReadOnly = True
        Me.TextBox3_5.Size = New System.Drawing.Size(65, 21)
        Me.TextBox3_5.TabIndex = 52
        Me.TextBox3_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3_4
        '
        Me.TextBox3_4.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox3_4.Location = New System.Drawing.Point(0, 124)
        Me.TextBox3_4.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox3_4.Name = "TextBox3_4"
        Me.TextBox3_4.ReadOnly = True
        Me.TextBox3_4.Size = New System.Drawing.Size(65, 21)
        Me.TextBox3_4.TabIndex = 47
        Me.TextBox3_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3_3
        '
        Me.TextBox3_3.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox3_3.Location = New System.Drawing.Point(0, 103)
        Me.TextBox3_3.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox3_3.Name = "TextBox3_3"
        Me.TextBox3_3.ReadOnly = True
        Me.TextBox3_3.Size = New System.Drawing.Size(65, 21)
        Me.TextBox3_3.TabIndex = 45
        Me.TextBox3_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3_2
        '
        Me.TextBox3_2.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox3_2.Location = New System.Drawing.Point(0, 61)
        Me.TextBox3_2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox3_2.Name = "TextBox3_2"
        Me.TextBox3_2.ReadOnly = True
        Me.TextBox3_2.Size = New System.Drawing.Size(65, 21)
        Me.TextBox3_2.TabIndex = 43
        Me.TextBox3_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3_1
        '
        Me.TextBox3_1.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox3_1.Location = New System.Drawing.Point(0, 40)
        Me.TextBox3_1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox3_1.Name = "TextBox3_1"
        Me.TextBox3_1.ReadOnly = True
        Me.TextBox3_1.Size = New System.Drawing.Size(65, 21)
        Me.TextBox3_1.TabIndex = 41
        Me.TextBox3_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3_0
        '
        Me.TextBox3_0.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox3_0.Location = New System.Drawing.Point(0, 19)
        Me.TextBox3_0.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox3_0.Name = "TextBox3_0"
        Me.TextBox3_0.ReadOnly = True
        Me.TextBox3_0.Size = New System.Drawing.Size(65, 21)
        Me.TextBox3_0.TabIndex = 39
        Me.TextBox3_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Panel2)
        Me.GroupBox2.Controls.Add(Me.TextBox2_16)
        Me.GroupBox2.Controls.Add(Me.TextBox2_15)
        Me.GroupBox2.Controls.Add(Me.TextBox2_14)
        Me.GroupBox2.Controls.Add(Me.TextBox2_13)
        Me.GroupBox2.Controls.Add(Me.TextBox2_12)
        Me.GroupBox2.Controls.Add(Me.TextBox2_11)
        Me.GroupBox2.Controls.Add(Me.TextBox2_10)
        Me.GroupBox2.Controls.Add(Me.TextBox2_9)
        Me.GroupBox2.Controls.Add(Me.TextBox2_8)
        Me.GroupBox2.Controls.Add(Me.TextBox2_7)
        Me.GroupBox2.Controls.Add(Me.TextBox2_6)
        Me.GroupBox2.Controls.Add(Me.TextBox2_5)
        Me.GroupBox2.Controls.Add(Me.TextBox2_4)
        Me.GroupBox2.Controls.Add(Me.TextBox2_3)
        Me.GroupBox2.Controls.Add(Me.TextBox2_2)
        Me.GroupBox2.Controls.Add(Me.TextBox2_1)
        Me.GroupBox2.Controls.Add(Me.TextBox2_0)
        Me.GroupBox2.Location = New System.Drawing.Point(252, 12)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(137, 465)
        Me.GroupBox2.TabIndex = 92
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Tag = "29"
        Me.GroupBox2.Text = "Elettrovalvola 2"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.HScrollBar2_16)
        Me.Panel2.Controls.Add(Me.HScrollBar2_0)
        Me.Panel2.Controls.Add(Me.HScrollBar2_1)
        Me.Panel2.Controls.Add(Me.HScrollBar2_15)
        Me.Panel2.Controls.Add(Me.HScrollBar2_2)
        Me.Panel2.Controls.Add(Me.HScrollBar2_3)
        Me.Panel2.Controls.Add(Me.HScrollBar2_14)
        Me.Panel2.Controls.Add(Me.HScrollBar2_4)
        Me.Panel2.Controls.Add(Me.HScrollBar2_5)
        Me.Panel2.Controls.Add(Me.HScrollBar2_13)
        Me.Panel2.Controls.Add(Me.HScrollBar2_6)
        Me.Panel2.Controls.Add(Me.HScrollBar2_7)
        Me.Panel2.Controls.Add(Me.HScrollBar2_12)
        Me.Panel2.Controls.Add(Me.HScrollBar2_8)
        Me.Panel2.Controls.Add(Me.HScrollBar2_9)
        Me.Panel2.Controls.Add(Me.HScrollBar2_11)
        Me.Panel2.Controls.Add(Me.HScrollBar2_10)
        Me.Panel2.Location = New System.Drawing.Point(67, 19)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(70, 443)
        Me.Panel2.TabIndex = 111
        '
        'HScrollBar2_16
        '
        Me.HScrollBar2_16.Location = New System.Drawing.Point(0, 415)
        Me.HScrollBar2_16.Maximum = 255
        Me.HScrollBar2_16.Name = "HScrollBar2_16"
        Me.HScrollBar2_16.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar2_16.TabIndex = 75
        '
        'HScrollBar2_0
        '
        Me.HScrollBar2_0.LargeChange = 1
        Me.HScrollBar2_0.Location = New System.Drawing.Point(0, 1)
        Me.HScrollBar2_0.Maximum = 8
        Me.HScrollBar2_0.Name = "HScrollBar2_0"
        Me.HScrollBar2_0.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar2_0.TabIndex = 40
        '
        'HScrollBar2_1
        '
        Me.HScrollBar2_1.LargeChange = 50
        Me.HScrollBar2_1.Location = New System.Drawing.Point(0, 22)
        Me.HScrollBar2_1.Maximum = 999
        Me.HScrollBar2_1.Name = "HScrollBar2_1"
        Me.HScrollBar2_1.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar2_1.TabIndex = 42
        '
        'HScrollBar2_15
        '
        Me.HScrollBar2_15.Location = New System.Drawing.Point(0, 394)
        Me.HScrollBar2_15.Maximum = 255
        Me.HScrollBar2_15.Name = "HScrollBar2_15"
        Me.HScrollBar2_15.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar2_15.TabIndex = 73
        '
        'HScrollBar2_2
        '
        Me.HScrollBar2_2.Location = New System.Drawing.Point(0, 43)
        Me.HScrollBar2_2.Maximum = 255
        Me.HScrollBar2_2.Name = "HScrollBar2_2"
        Me.HScrollBar2_2.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar2_2.TabIndex = 44
        '
        'HScrollBar2_3
        '
        Me.HScrollBar2_3.Location = New System.Drawing.Point(1, 85)
        Me.HScrollBar2_3.Maximum = 255
        Me.HScrollBar2_3.Name = "HScrollBar2_3"
        Me.HScrollBar2_3.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar2_3.TabIndex = 46
        '
        'HScrollBar2_14
        '
        Me.HScrollBar2_14.Location = New System.Drawing.Point(0, 373)
        Me.HScrollBar2_14.Maximum = 255
        Me.HScrollBar2_14.Name = "HScrollBar2_14"
        Me.HScrollBar2_14.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar2_14.TabIndex = 71
        '
        'HScrollBar2_4
        '
        Me.HScrollBar2_4.Location = New System.Drawing.Point(1, 106)
        Me.HScrollBar2_4.Maximum = 255
        Me.HScrollBar2_4.Name = "HScrollBar2_4"
        Me.HScrollBar2_4.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar2_4.TabIndex = 48
        '
        'HScrollBar2_5
        '
        Me.HScrollBar2_5.Location = New System.Drawing.Point(0, 145)
        Me.HScrollBar2_5.Maximum = 255
        Me.HScrollBar2_5.Name = "HScrollBar2_5"
        Me.HScrollBar2_5.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar2_5.TabIndex = 53
        '
        'HScrollBar2_13
        '
        Me.HScrollBar2_13.Location = New System.Drawing.Point(0, 352)
        Me.HScrollBar2_13.Maximum = 255
        Me.HScrollBar2_13.Name = "HScrollBar2_13"
        Me.HScrollBar2_13.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar2_13.TabIndex = 69
        '
        'HScrollBar2_6
        '
        Me.HScrollBar2_6.Location = New System.Drawing.Point(0, 166)
        Me.HScrollBar2_6.Maximum = 255
        Me.HScrollBar2_6.Name = "HScrollBar2_6"
        Me.HScrollBar2_6.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar2_6.TabIndex = 55
        '
        'HScrollBar2_7
        '
        Me.HScrollBar2_7.Location = New System.Drawing.Point(0, 187)
        Me.HScrollBar2_7.Maximum = 255
        Me.HScrollBar2_7.Name = "HScrollBar2_7"
        Me.HScrollBar2_7.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar2_7.TabIndex = 57
        '
        'HScrollBar2_12
        '
        Me.HScrollBar2_12.Location = New System.Drawing.Point(0, 308)
        Me.HScrollBar2_12.Maximum = 255
        Me.HScrollBar2_12.Name = "HScrollBar2_12"
        Me.HScrollBar2_12.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar2_12.TabIndex = 67
        '
        'HScrollBar2_8
        '
        Me.HScrollBar2_8.Location = New System.Drawing.Point(0, 208)
        Me.HScrollBar2_8.Maximum = 255
        Me.HScrollBar2_8.Name = "HScrollBar2_8"
        Me.HScrollBar2_8.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar2_8.TabIndex = 59
        '
        'HScrollBar2_9
        '
        Me.HScrollBar2_9.Location = New System.Drawing.Point(0, 245)
        Me.HScrollBar2_9.Maximum = 255
        Me.HScrollBar2_9.Name = "HScrollBar2_9"
        Me.HScrollBar2_9.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar2_9.TabIndex = 61
        '
        'HScrollBar2_11
        '
        Me.HScrollBar2_11.Location = New System.Drawing.Point(0, 287)
        Me.HScrollBar2_11.Maximum = 255
        Me.HScrollBar2_11.Name = "HScrollBar2_11"
        Me.HScrollBar2_11.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar2_11.TabIndex = 65
        '
        'HScrollBar2_10
        '
        Me.HScrollBar2_10.Location = New System.Drawing.Point(0, 266)
        Me.HScrollBar2_10.Maximum = 255
        Me.HScrollBar2_10.Name = "HScrollBar2_10"
        Me.HScrollBar2_10.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar2_10.TabIndex = 63
        '
        'TextBox2_16
        '
        Me.TextBox2_16.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox2_16.Location = New System.Drawing.Point(0, 434)
        Me.TextBox2_16.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox2_16.Name = "TextBox2_16"
        Me.TextBox2_16.ReadOnly = True
        Me.TextBox2_16.Size = New System.Drawing.Size(65, 21)
        Me.TextBox2_16.TabIndex = 74
        Me.TextBox2_16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2_15
        '
        Me.TextBox2_15.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox2_15.Location = New System.Drawing.Point(0, 413)
        Me.TextBox2_15.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox2_15.Name = "TextBox2_15"
        Me.TextBox2_15.ReadOnly = True
        Me.TextBox2_15.Size = New System.Drawing.Size(65, 21)
        Me.TextBox2_15.TabIndex = 72
        Me.TextBox2_15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2_14
        '
        Me.TextBox2_14.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox2_14.Location = New System.Drawing.Point(0, 392)
        Me.TextBox2_14.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox2_14.Name = "TextBox2_14"
        Me.TextBox2_14.ReadOnly = True
        Me.TextBox2_14.Size = New System.Drawing.Size(65, 21)
        Me.TextBox2_14.TabIndex = 70
        Me.TextBox2_14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2_13
        '
        Me.TextBox2_13.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox2_13.Location = New System.Drawing.Point(0, 371)
        Me.TextBox2_13.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox2_13.Name = "TextBox2_13"
        Me.TextBox2_13.ReadOnly = True
        Me.TextBox2_13.Size = New System.Drawing.Size(65, 21)
        Me.TextBox2_13.TabIndex = 68
        Me.TextBox2_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2_12
        '
        Me.TextBox2_12.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox2_12.Location = New System.Drawing.Point(0, 327)
        Me.TextBox2_12.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox2_12.Name = "TextBox2_12"
        Me.TextBox2_12.ReadOnly = True
        Me.TextBox2_12.Size = New System.Drawing.Size(65, 21)
        Me.TextBox2_12.TabIndex = 66
        Me.TextBox2_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2_11
        '
        Me.TextBox2_11.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox2_11.Location = New System.Drawing.Point(0, 306)
        Me.TextBox2_11.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox2_11.Name = "TextBox2_11"
        Me.TextBox2_11.ReadOnly = True
        Me.TextBox2_11.Size = New System.Drawing.Size(65, 21)
        Me.TextBox2_11.TabIndex = 64
        Me.TextBox2_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2_10
        '
        Me.TextBox2_10.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox2_10.Location = New System.Drawing.Point(0, 285)
        Me.TextBox2_10.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox2_10.Name = "TextBox2_10"
        Me.TextBox2_10.ReadOnly = True
        Me.TextBox2_10.Size = New System.Drawing.Size(65, 21)
        Me.TextBox2_10.TabIndex = 62
        Me.TextBox2_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2_9
        '
        Me.TextBox2_9.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox2_9.Location = New System.Drawing.Point(0, 264)
        Me.TextBox2_9.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox2_9.Name = "TextBox2_9"
        Me.TextBox2_9.ReadOnly = True
        Me.TextBox2_9.Size = New System.Drawing.Size(65, 21)
        Me.TextBox2_9.TabIndex = 60
        Me.TextBox2_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2_8
        '
        Me.TextBox2_8.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox2_8.Location = New System.Drawing.Point(0, 227)
        Me.TextBox2_8.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox2_8.Name = "TextBox2_8"
        Me.TextBox2_8.ReadOnly = True
        Me.TextBox2_8.Size = New System.Drawing.Size(65, 21)
        Me.TextBox2_8.TabIndex = 58
        Me.TextBox2_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2_7
        '
        Me.TextBox2_7.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox2_7.Location = New System.Drawing.Point(0, 206)
        Me.TextBox2_7.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox2_7.Name = "TextBox2_7"
        Me.TextBox2_7.ReadOnly = True
        Me.TextBox2_7.Size = New System.Drawing.Size(65, 21)
        Me.TextBox2_7.TabIndex = 56
        Me.TextBox2_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2_6
        '
        Me.TextBox2_6.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox2_6.Location = New System.Drawing.Point(0, 185)
        Me.TextBox2_6.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox2_6.Name = "TextBox2_6"
        Me.TextBox2_6.ReadOnly = True
        Me.TextBox2_6.Size = New System.Drawing.Size(65, 21)
        Me.TextBox2_6.TabIndex = 54
        Me.TextBox2_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2_5
        '
        Me.TextBox2_5.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox2_5.Location = New System.Drawing.Point(0, 164)
        Me.TextBox2_5.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox2_5.Name = "TextBox2_5"
        Me.TextBox2_5.ReadOnly = True
        Me.TextBox2_5.Size = New System.Drawing.Size(65, 21)
        Me.TextBox2_5.TabIndex = 52
        Me.TextBox2_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2_4
        '
        Me.TextBox2_4.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox2_4.Location = New System.Drawing.Point(1, 124)
        Me.TextBox2_4.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox2_4.Name = "TextBox2_4"
        Me.TextBox2_4.ReadOnly = True
        Me.TextBox2_4.Size = New System.Drawing.Size(65, 21)
        Me.TextBox2_4.TabIndex = 47
        Me.TextBox2_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2_3
        '
        Me.TextBox2_3.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox2_3.Location = New System.Drawing.Point(1, 103)
        Me.TextBox2_3.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox2_3.Name = "TextBox2_3"
        Me.TextBox2_3.ReadOnly = True
        Me.TextBox2_3.Size = New System.Drawing.Size(65, 21)
        Me.TextBox2_3.TabIndex = 45
        Me.TextBox2_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2_2
        '
        Me.TextBox2_2.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox2_2.Location = New System.Drawing.Point(0, 61)
        Me.TextBox2_2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox2_2.Name = "TextBox2_2"
        Me.TextBox2_2.ReadOnly = True
        Me.TextBox2_2.Size = New System.Drawing.Size(65, 21)
        Me.TextBox2_2.TabIndex = 43
        Me.TextBox2_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2_1
        '
        Me.TextBox2_1.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox2_1.Location = New System.Drawing.Point(0, 40)
        Me.TextBox2_1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox2_1.Name = "TextBox2_1"
        Me.TextBox2_1.ReadOnly = True
        Me.TextBox2_1.Size = New System.Drawing.Size(65, 21)
        Me.TextBox2_1.TabIndex = 41
        Me.TextBox2_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2_0
        '
        Me.TextBox2_0.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox2_0.Location = New System.Drawing.Point(0, 19)
        Me.TextBox2_0.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox2_0.Name = "TextBox2_0"
        Me.TextBox2_0.ReadOnly = True
        Me.TextBox2_0.Size = New System.Drawing.Size(65, 21)
        Me.TextBox2_0.TabIndex = 39
        Me.TextBox2_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Panel1)
        Me.GroupBox4.Controls.Add(Me.TextBox1_16)
        Me.GroupBox4.Controls.Add(Me.TextBox1_15)
        Me.GroupBox4.Controls.Add(Me.TextBox1_14)
        Me.GroupBox4.Controls.Add(Me.TextBox1_13)
        Me.GroupBox4.Controls.Add(Me.TextBox1_12)
        Me.GroupBox4.Controls.Add(Me.TextBox1_11)
        Me.GroupBox4.Controls.Add(Me.TextBox1_10)
        Me.GroupBox4.Controls.Add(Me.TextBox1_9)
        Me.GroupBox4.Controls.Add(Me.TextBox1_8)
        Me.GroupBox4.Controls.Add(Me.TextBox1_7)
        Me.GroupBox4.Controls.Add(Me.TextBox1_6)
        Me.GroupBox4.Controls.Add(Me.TextBox1_5)
        Me.GroupBox4.Controls.Add(Me.TextBox1_4)
        Me.GroupBox4.Controls.Add(Me.TextBox1_3)
        Me.GroupBox4.Controls.Add(Me.TextBox1_2)
        Me.GroupBox4.Controls.Add(Me.TextBox1_1)
        Me.GroupBox4.Controls.Add(Me.TextBox1_0)
        Me.GroupBox4.Location = New System.Drawing.Point(109, 12)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(137, 465)
        Me.GroupBox4.TabIndex = 91
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Tag = "28"
        Me.GroupBox4.Text = "Elettrovalvola 1"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.HScrollBar1_0)
        Me.Panel1.Controls.Add(Me.HScrollBar1_16)
        Me.Panel1.Controls.Add(Me.HScrollBar1_1)
        Me.Panel1.Controls.Add(Me.HScrollBar1_2)
        Me.Panel1.Controls.Add(Me.HScrollBar1_15)
        Me.Panel1.Controls.Add(Me.HScrollBar1_3)
        Me.Panel1.Controls.Add(Me.HScrollBar1_4)
        Me.Panel1.Controls.Add(Me.HScrollBar1_14)
        Me.Panel1.Controls.Add(Me.HScrollBar1_5)
        Me.Panel1.Controls.Add(Me.HScrollBar1_6)
        Me.Panel1.Controls.Add(Me.HScrollBar1_13)
        Me.Panel1.Controls.Add(Me.HScrollBar1_7)
        Me.Panel1.Controls.Add(Me.HScrollBar1_8)
        Me.Panel1.Controls.Add(Me.HScrollBar1_12)
        Me.Panel1.Controls.Add(Me.HScrollBar1_9)
        Me.Panel1.Controls.Add(Me.HScrollBar1_10)
        Me.Panel1.Controls.Add(Me.HScrollBar1_11)
        Me.Panel1.Location = New System.Drawing.Point(68, 16)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(68, 446)
        Me.Panel1.TabIndex = 111
        Me.Panel1.Tag = ""
        '
        'HScrollBar1_0
        '
        Me.HScrollBar1_0.LargeChange = 1
        Me.HScrollBar1_0.Location = New System.Drawing.Point(3, 4)
        Me.HScrollBar1_0.Maximum = 8
        Me.HScrollBar1_0.Name = "HScrollBar1_0"
        Me.HScrollBar1_0.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar1_0.TabIndex = 63
        '
        'HScrollBar1_16
        '
        Me.HScrollBar1_16.Location = New System.Drawing.Point(3, 419)
        Me.HScrollBar1_16.Maximum = 255
        Me.HScrollBar1_16.Name = "HScrollBar1_16"
        Me.HScrollBar1_16.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar1_16.TabIndex = 62
        '
        'HScrollBar1_1
        '
        Me.HScrollBar1_1.LargeChange = 50
        Me.HScrollBar1_1.Location = New System.Drawing.Point(3, 25)
        Me.HScrollBar1_1.Maximum = 999
        Me.HScrollBar1_1.Name = "HScrollBar1_1"
        Me.HScrollBar1_1.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar1_1.TabIndex = 32
        '
        'HScrollBar1_2
        '
        Me.HScrollBar1_2.Location = New System.Drawing.Point(3, 46)
        Me.HScrollBar1_2.Maximum = 255
        Me.HScrollBar1_2.Name = "HScrollBar1_2"
        Me.HScrollBar1_2.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar1_2.TabIndex = 34
        '
        'HScrollBar1_15
        '
        Me.HScrollBar1_15.Location = New System.Drawing.Point(3, 398)
        Me.HScrollBar1_15.Maximum = 255
        Me.HScrollBar1_15.Name = "HScrollBar1_15"
        Me.HScrollBar1_15.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar1_15.TabIndex = 60
        '
        'HScrollBar1_3
        '
        Me.HScrollBar1_3.Location = New System.Drawing.Point(3, 88)
        Me.HScrollBar1_3.Maximum = 255
        Me.HScrollBar1_3.Name = "HScrollBar1_3"
        Me.HScrollBar1_3.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar1_3.TabIndex = 36
        '
        'HScrollBar1_4
        '
        Me.HScrollBar1_4.Location = New System.Drawing.Point(3, 109)
        Me.HScrollBar1_4.Maximum = 255
        Me.HScrollBar1_4.Name = "HScrollBar1_4"
        Me.HScrollBar1_4.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar1_4.TabIndex = 38
        '
        'HScrollBar1_14
        '
        Me.HScrollBar1_14.Location = New System.Drawing.Point(3, 377)
        Me.HScrollBar1_14.Maximum = 255
        Me.HScrollBar1_14.Name = "HScrollBar1_14"
        Me.HScrollBar1_14.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar1_14.TabIndex = 58
        '
        'HScrollBar1_5
        '
        Me.HScrollBar1_5.Location = New System.Drawing.Point(3, 149)
        Me.HScrollBar1_5.Maximum = 255
        Me.HScrollBar1_5.Name = "HScrollBar1_5"
        Me.HScrollBar1_5.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar1_5.TabIndex = 40
        '
        'HScrollBar1_6
        '
        Me.HScrollBar1_6.Location = New System.Drawing.Point(3, 170)
        Me.HScrollBar1_6.Maximum = 255
        Me.HScrollBar1_6.Name = "HScrollBar1_6"
        Me.HScrollBar1_6.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar1_6.TabIndex = 42
        '
        'HScrollBar1_13
        '
        Me.HScrollBar1_13.Location = New System.Drawing.Point(3, 356)
        Me.HScrollBar1_13.Maximum = 255
        Me.HScrollBar1_13.Name = "HScrollBar1_13"
        Me.HScrollBar1_13.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar1_13.TabIndex = 56
        '
        'HScrollBar1_7
        '
        Me.HScrollBar1_7.Location = New System.Drawing.Point(3, 191)
        Me.HScrollBar1_7.Maximum = 255
        Me.HScrollBar1_7.Name = "HScrollBar1_7"
        Me.HScrollBar1_7.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar1_7.TabIndex = 44
        '
        'HScrollBar1_8
        '
        Me.HScrollBar1_8.Location = New System.Drawing.Point(3, 212)
        Me.HScrollBar1_8.Maximum = 255
        Me.HScrollBar1_8.Name = "HScrollBar1_8"
        Me.HScrollBar1_8.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar1_8.TabIndex = 46
        '
        'HScrollBar1_12
        '
        Me.HScrollBar1_12.Location = New System.Drawing.Point(3, 312)
        Me.HScrollBar1_12.Maximum = 255
        Me.HScrollBar1_12.Name = "HScrollBar1_12"
        Me.HScrollBar1_12.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar1_12.TabIndex = 54
        '
        'HScrollBar1_9
        '
        Me.HScrollBar1_9.Location = New System.Drawing.Point(3, 249)
        Me.HScrollBar1_9.Maximum = 255
        Me.HScrollBar1_9.Name = "HScrollBar1_9"
        Me.HScrollBar1_9.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar1_9.TabIndex = 48
        '
        'HScrollBar1_10
        '
        Me.HScrollBar1_10.Location = New System.Drawing.Point(3, 270)
        Me.HScrollBar1_10.Maximum = 255
        Me.HScrollBar1_10.Name = "HScrollBar1_10"
        Me.HScrollBar1_10.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar1_10.TabIndex = 50
        '
        'HScrollBar1_11
        '
        Me.HScrollBar1_11.Location = New System.Drawing.Point(3, 291)
        Me.HScrollBar1_11.Maximum = 255
        Me.HScrollBar1_11.Name = "HScrollBar1_11"
        Me.HScrollBar1_11.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar1_11.TabIndex = 52
        '
        'TextBox1_16
        '
        Me.TextBox1_16.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1_16.Location = New System.Drawing.Point(0, 435)
        Me.TextBox1_16.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox1_16.Name = "TextBox1_16"
        Me.TextBox1_16.ReadOnly = True
        Me.TextBox1_16.Size = New System.Drawing.Size(65, 21)
        Me.TextBox1_16.TabIndex = 61
        Me.TextBox1_16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1_15
        '
        Me.TextBox1_15.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1_15.Location = New System.Drawing.Point(0, 414)
        Me.TextBox1_15.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox1_15.Name = "TextBox1_15"
        Me.TextBox1_15.ReadOnly = True
        Me.TextBox1_15.Size = New System.Drawing.Size(65, 21)
        Me.TextBox1_15.TabIndex = 59
        Me.TextBox1_15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1_14
        '
        Me.TextBox1_14.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1_14.Location = New System.Drawing.Point(0, 393)
        Me.TextBox1_14.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox1_14.Name = "TextBox1_14"
        Me.TextBox1_14.ReadOnly = True
        Me.TextBox1_14.Size = New System.Drawing.Size(65, 21)
        Me.TextBox1_14.TabIndex = 57
        Me.TextBox1_14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1_13
        '
        Me.TextBox1_13.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1_13.Location = New System.Drawing.Point(0, 372)
        Me.TextBox1_13.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox1_13.Name = "TextBox1_13"
        Me.TextBox1_13.ReadOnly = True
        Me.TextBox1_13.Size = New System.Drawing.Size(65, 21)
        Me.TextBox1_13.TabIndex = 55
        Me.TextBox1_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1_12
        '
        Me.TextBox1_12.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1_12.Location = New System.Drawing.Point(0, 328)
        Me.TextBox1_12.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox1_12.Name = "TextBox1_12"
        Me.TextBox1_12.ReadOnly = True
        Me.TextBox1_12.Size = New System.Drawing.Size(65, 21)
        Me.TextBox1_12.TabIndex = 53
        Me.TextBox1_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1_11
        '
        Me.TextBox1_11.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1_11.Location = New System.Drawing.Point(0, 307)
        Me.TextBox1_11.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox1_11.Name = "TextBox1_11"
        Me.TextBox1_11.ReadOnly = True
        Me.TextBox1_11.Size = New System.Drawing.Size(65, 21)
        Me.TextBox1_11.TabIndex = 51
        Me.TextBox1_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1_10
        '
        Me.TextBox1_10.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1_10.Location = New System.Drawing.Point(0, 286)
        Me.TextBox1_10.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox1_10.Name = "TextBox1_10"
        Me.TextBox1_10.ReadOnly = True
        Me.TextBox1_10.Size = New System.Drawing.Size(65, 21)
        Me.TextBox1_10.TabIndex = 49
        Me.TextBox1_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1_9
        '
        Me.TextBox1_9.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1_9.Location = New System.Drawing.Point(0, 265)
        Me.TextBox1_9.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox1_9.Name = "TextBox1_9"
        Me.TextBox1_9.ReadOnly = True
        Me.TextBox1_9.Size = New System.Drawing.Size(65, 21)
        Me.TextBox1_9.TabIndex = 47
        Me.TextBox1_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1_8
        '
        Me.TextBox1_8.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1_8.Location = New System.Drawing.Point(0, 228)
        Me.TextBox1_8.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox1_8.Name = "TextBox1_8"
        Me.TextBox1_8.ReadOnly = True
        Me.TextBox1_8.Size = New System.Drawing.Size(65, 21)
        Me.TextBox1_8.TabIndex = 45
        Me.TextBox1_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1_7
        '
        Me.TextBox1_7.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1_7.Location = New System.Drawing.Point(0, 207)
        Me.TextBox1_7.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox1_7.Name = "TextBox1_7"
        Me.TextBox1_7.ReadOnly = True
        Me.TextBox1_7.Size = New System.Drawing.Size(65, 21)
        Me.TextBox1_7.TabIndex = 43
        Me.TextBox1_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1_6
        '
        Me.TextBox1_6.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1_6.Location = New System.Drawing.Point(0, 186)
        Me.TextBox1_6.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox1_6.Name = "TextBox1_6"
        Me.TextBox1_6.ReadOnly = True
        Me.TextBox1_6.Size = New System.Drawing.Size(65, 21)
        Me.TextBox1_6.TabIndex = 41
        Me.TextBox1_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1_5
        '
        Me.TextBox1_5.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1_5.Location = New System.Drawing.Point(0, 165)
        Me.TextBox1_5.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox1_5.Name = "TextBox1_5"
        Me.TextBox1_5.ReadOnly = True
        Me.TextBox1_5.Size = New System.Drawing.Size(65, 21)
        Me.TextBox1_5.TabIndex = 39
        Me.TextBox1_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1_4
        '
        Me.TextBox1_4.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1_4.Location = New System.Drawing.Point(0, 124)
        Me.TextBox1_4.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox1_4.Name = "TextBox1_4"
        Me.TextBox1_4.ReadOnly = True
        Me.TextBox1_4.Size = New System.Drawing.Size(65, 21)
        Me.TextBox1_4.TabIndex = 37
        Me.TextBox1_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1_3
        '
        Me.TextBox1_3.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1_3.Location = New System.Drawing.Point(0, 103)
        Me.TextBox1_3.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox1_3.Name = "TextBox1_3"
        Me.TextBox1_3.ReadOnly = True
        Me.TextBox1_3.Size = New System.Drawing.Size(65, 21)
        Me.TextBox1_3.TabIndex = 35
        Me.TextBox1_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1_2
        '
        Me.TextBox1_2.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1_2.Location = New System.Drawing.Point(0, 61)
        Me.TextBox1_2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox1_2.Name = "TextBox1_2"
        Me.TextBox1_2.ReadOnly = True
        Me.TextBox1_2.Size = New System.Drawing.Size(65, 21)
        Me.TextBox1_2.TabIndex = 33
        Me.TextBox1_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1_1
        '
        Me.TextBox1_1.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1_1.Location = New System.Drawing.Point(0, 40)
        Me.TextBox1_1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox1_1.Name = "TextBox1_1"
        Me.TextBox1_1.ReadOnly = True
        Me.TextBox1_1.Size = New System.Drawing.Size(65, 21)
        Me.TextBox1_1.TabIndex = 31
        Me.TextBox1_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1_0
        '
        Me.TextBox1_0.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1_0.Location = New System.Drawing.Point(0, 19)
        Me.TextBox1_0.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox1_0.Name = "TextBox1_0"
        Me.TextBox1_0.ReadOnly = True
        Me.TextBox1_0.Size = New System.Drawing.Size(65, 21)
        Me.TextBox1_0.TabIndex = 29
        Me.TextBox1_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label3)
        Me.GroupBox5.Controls.Add(Me.Label1)
        Me.GroupBox5.Controls.Add(Me.ENABL_2)
        Me.GroupBox5.Controls.Add(Me.ENAB_2)
        Me.GroupBox5.Controls.Add(Me.ENABL_3)
        Me.GroupBox5.Controls.Add(Me.ENAB_3)
        Me.GroupBox5.Controls.Add(Me.ENABL_4)
        Me.GroupBox5.Controls.Add(Me.ENAB_4)
        Me.GroupBox5.Controls.Add(Me.ENABL_1)
        Me.GroupBox5.Controls.Add(Me.ENAB_1)
        Me.GroupBox5.Controls.Add(Me.Label1_38)
        Me.GroupBox5.Controls.Add(Me.Label1_35)
        Me.GroupBox5.Controls.Add(Me.Label1_36)
        Me.GroupBox5.Controls.Add(Me.Label1_34)
        Me.GroupBox5.Location = New System.Drawing.Point(189, 15)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(298, 102)
        Me.GroupBox5.TabIndex = 121
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Tag = "3"
        Me.GroupBox5.Text = "Abilitazioni"
        '
        'Label3
        '
        Me.Label3.AutoEllipsis = True
        Me.Label3.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Red
        Me.Label3.Location = New System.Drawing.Point(139, 74)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(151, 15)
        Me.Label3.TabIndex = 271
        Me.Label3.Tag = "35"
        Me.Label3.Text = "Sempre Paletta"
        '
        'Label1
        '
        Me.Label1.AutoEllipsis = True
        Me.Label1.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Red
        Me.Label1.Location = New System.Drawing.Point(139, 49)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(151, 15)
        Me.Label1.TabIndex = 270
        Me.Label1.Tag = "34"
        Me.Label1.Text = "Sempre Bicchiere"
        '
        'ENABL_2
        '
        Me.ENABL_2.BackColor = System.Drawing.Color.White
        Me.ENABL_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ENABL_2.Location = New System.Drawing.Point(84, 46)
        Me.ENABL_2.Name = "ENABL_2"
        Me.ENABL_2.Size = New System.Drawing.Size(36, 20)
        Me.ENABL_2.TabIndex = 269
        Me.ENABL_2.Text = "Off"
        Me.ENABL_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ENAB_2
        '
        Me.ENAB_2.Location = New System.Drawing.Point(84, 46)
        Me.ENAB_2.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ENAB_2.Name = "ENAB_2"
        Me.ENAB_2.Size = New System.Drawing.Size(52, 21)
        Me.ENAB_2.TabIndex = 268
        '
        'ENABL_3
        '
        Me.ENABL_3.BackColor = System.Drawing.Color.White
        Me.ENABL_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ENABL_3.Location = New System.Drawing.Point(84, 71)
        Me.ENABL_3.Name = "ENABL_3"
        Me.ENABL_3.Size = New System.Drawing.Size(36, 20)
        Me.ENABL_3.TabIndex = 267
        Me.ENABL_3.Text = "Off"
        Me.ENABL_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ENAB_3
        '
        Me.ENAB_3.Location = New System.Drawing.Point(84, 71)
        Me.ENAB_3.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ENAB_3.Name = "ENAB_3"
        Me.ENAB_3.Size = New System.Drawing.Size(52, 21)
        Me.ENAB_3.TabIndex = 266
        '
        'ENABL_4
        '
        Me.ENABL_4.BackColor = System.Drawing.Color.White
        Me.ENABL_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ENABL_4.Location = New System.Drawing.Point(238, 21)
        Me.ENABL_4.Name = "ENABL_4"
        Me.ENABL_4.Size = New System.Drawing.Size(36, 20)
        Me.ENABL_4.TabIndex = 265
        Me.ENABL_4.Text = "Off"
        Me.ENABL_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ENAB_4
        '
        Me.ENAB_4.Location = New System.Drawing.Point(238, 21)
        Me.ENAB_4.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ENAB_4.Name = "ENAB_4"
        Me.ENAB_4.Size = New System.Drawing.Size(52, 21)
        Me.ENAB_4.TabIndex = 264
        '
        'ENABL_1
        '
        Me.ENABL_1.BackColor = System.Drawing.Color.White
        Me.ENABL_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ENABL_1.Location = New System.Drawing.Point(84, 21)
        Me.ENABL_1.Name = "ENABL_1"
        Me.ENABL_1.Size = New System.Drawing.Size(36, 20)
        Me.ENABL_1.TabIndex = 263
        Me.ENABL_1.Text = "Off"
        Me.ENABL_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ENAB_1
        '
        Me.ENAB_1.Location = New System.Drawing.Point(84, 21)
        Me.ENAB_1.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ENAB_1.Name = "ENAB_1"
        Me.ENAB_1.Size = New System.Drawing.Size(52, 21)
        Me.ENAB_1.TabIndex = 262
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.Controls.Add(Me.Button1)
        Me.FlowLayoutPanel1.Controls.Add(Me.Button2)
        Me.FlowLayoutPanel1.Controls.Add(Me.Button3)
        Me.FlowLayoutPanel1.Controls.Add(Me.Button4)
        Me.FlowLayoutPanel1.Controls.Add(Me.Button5)
        Me.FlowLayoutPanel1.Controls.Add(Me.Button6)
        Me.FlowLayoutPanel1.Controls.Add(Me.Button7)
        Me.FlowLayoutPanel1.Controls.Add(Me.Button8)
        Me.FlowLayoutPanel1.Controls.Add(Me.Button9)
        Me.FlowLayoutPanel1.Controls.Add(Me.Button10)
        Me.FlowLayoutPanel1.Controls.Add(Me.Button11)
        Me.FlowLayoutPanel1.Controls.Add(Me.Button12)
        Me.FlowLayoutPanel1.Controls.Add(Me.Button13)
        Me.FlowLayoutPanel1.Controls.Add(Me.Button14)
        Me.FlowLayoutPanel1.Controls.Add(Me.Button15)
        Me.FlowLayoutPanel1.Controls.Add(Me.Button16)
        Me.FlowLayoutPanel1.Controls.Add(Me.Button17)
        Me.FlowLayoutPanel1.Controls.Add(Me.Button18)
        Me.FlowLayoutPanel1.Controls.Add(Me.Button19)
        Me.FlowLayoutPanel1.Controls.Add(Me.Button20)
        Me.FlowLayoutPanel1.Controls.Add(Me.Button21)
        Me.FlowLayoutPanel1.Controls.Add(Me.Button22)
        Me.FlowLayoutPanel1.Controls.Add(Me.Button23)
        Me.FlowLayoutPanel1.Controls.Add(Me.Button24)
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(13, 46)
        Me.FlowLayoutPanel1.Margin = New System.Windows.Forms.Padding(4)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(156, 562)
        Me.FlowLayoutPanel1.TabIndex = 122
        '
        'Button1
        '
        Me.Button1.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(3, 3)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(70, 40)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.Button2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(79, 3)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(70, 40)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "Button2"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.Button3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.Button3.Location = New System.Drawing.Point(3, 49)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(70, 40)
        Me.Button3.TabIndex = 2
        Me.Button3.Text = "Button3"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.Button4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.Button4.Location = New System.Drawing.Point(79, 49)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(70, 40)
        Me.Button4.TabIndex = 3
        Me.Button4.Text = "Button4"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.Button5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.Button5.Location = New System.Drawing.Point(3, 95)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(70, 40)
        Me.Button5.TabIndex = 4
        Me.Button5.Text = "Button5"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.Button6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.Button6.Location = New System.Drawing.Point(79, 95)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(70, 40)
        Me.Button6.TabIndex = 5
        Me.Button6.Text = "Button6"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.Button7.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.Button7.Location = New System.Drawing.Point(3, 141)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(70, 40)
        Me.Button7.TabIndex = 6
        Me.Button7.Text = "Button7"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.Button8.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.Button8.Location = New System.Drawing.Point(79, 141)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(70, 40)
        Me.Button8.TabIndex = 7
        Me.Button8.Text = "Button8"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.Button9.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.Button9.Location = New System.Drawing.Point(3, 187)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(70, 40)
        Me.Button9.TabIndex = 8
        Me.Button9.Text = "Button9"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.Button10.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.Button10.Location = New System.Drawing.Point(79, 187)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(70, 40)
        Me.Button10.TabIndex = 9
        Me.Button10.Text = "Button10"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.Button11.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.Button11.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.Button11.Location = New System.Drawing.Point(3, 233)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(70, 40)
        Me.Button11.TabIndex = 10
        Me.Button11.Text = "Button11"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Button12
        '
        Me.Button12.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.Button12.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.Button12.Location = New System.Drawing.Point(79, 233)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(70, 40)
        Me.Button12.TabIndex = 11
        Me.Button12.Text = "Button12"
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Button13
        '
        Me.Button13.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.Button13.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.Button13.Location = New System.Drawing.Point(3, 279)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(70, 40)
        Me.Button13.TabIndex = 12
        Me.Button13.Text = "Button13"
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Button14
        '
        Me.Button14.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.Button14.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.Button14.Location = New System.Drawing.Point(79, 279)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(70, 40)
        Me.Button14.TabIndex = 13
        Me.Button14.Text = "Button14"
        Me.Button14.UseVisualStyleBackColor = True
        '
        'Button15
        '
        Me.Button15.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.Button15.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.Button15.Location = New System.Drawing.Point(3, 325)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(70, 40)
        Me.Button15.TabIndex = 14
        Me.Button15.Text = "Button15"
        Me.Button15.UseVisualStyleBackColor = True
        '
        'Button16
        '
        Me.Button16.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.Button16.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.Button16.Location = New System.Drawing.Point(79, 325)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(70, 40)
        Me.Button16.TabIndex = 15
        Me.Button16.Text = "Button16"
        Me.Button16.UseVisualStyleBackColor = True
        '
        'Button17
        '
        Me.Button17.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.Button17.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.Button17.Location = New System.Drawing.Point(3, 371)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(70, 40)
        Me.Button17.TabIndex = 16
        Me.Button17.Text = "Button17"
        Me.Button17.UseVisualStyleBackColor = True
        '
        'Button18
        '
        Me.Button18.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.Button18.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.Button18.Location = New System.Drawing.Point(79, 371)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(70, 40)
        Me.Button18.TabIndex = 17
        Me.Button18.Text = "Button18"
        Me.Button18.UseVisualStyleBackColor = True
        '
        'Button19
        '
        Me.Button19.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.Button19.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.Button19.Location = New System.Drawing.Point(3, 417)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(70, 40)
        Me.Button19.TabIndex = 18
        Me.Button19.Text = "Button19"
        Me.Button19.UseVisualStyleBackColor = True
        '
        'Button20
        '
        Me.Button20.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.Button20.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.Button20.Location = New System.Drawing.Point(79, 417)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(70, 40)
        Me.Button20.TabIndex = 19
        Me.Button20.Text = "Button20"
        Me.Button20.UseVisualStyleBackColor = True
        '
        'Button21
        '
        Me.Button21.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.Button21.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.Button21.Location = New System.Drawing.Point(3, 463)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(70, 40)
        Me.Button21.TabIndex = 20
        Me.Button21.Text = "Button21"
        Me.Button21.UseVisualStyleBackColor = True
        '
        'Button22
        '
        Me.Button22.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.Button22.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.Button22.Location = New System.Drawing.Point(79, 463)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(70, 40)
        Me.Button22.TabIndex = 21
        Me.Button22.Text = "Button22"
        Me.Button22.UseVisualStyleBackColor = True
        '
        'Button23
        '
        Me.Button23.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.Button23.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.Button23.Location = New System.Drawing.Point(3, 509)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(70, 40)
        Me.Button23.TabIndex = 22
        Me.Button23.Text = "Button23"
        Me.Button23.UseVisualStyleBackColor = True
        '
        'Button24
        '
        Me.Button24.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.Button24.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.Button24.Location = New System.Drawing.Point(79, 509)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(70, 40)
        Me.Button24.TabIndex = 23
        Me.Button24.Text = "Button24"
        Me.Button24.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Button27)
        Me.GroupBox1.Controls.Add(Me.Button26)
        Me.GroupBox1.Controls.Add(Me.Button25)
        Me.GroupBox1.Controls.Add(Me.Label3_16)
        Me.GroupBox1.Controls.Add(Me.Label3_15)
        Me.GroupBox1.Controls.Add(Me.Label3_14)
        Me.GroupBox1.Controls.Add(Me.Label3_13)
        Me.GroupBox1.Controls.Add(Me.Label3_12)
        Me.GroupBox1.Controls.Add(Me.Label3_11)
        Me.GroupBox1.Controls.Add(Me.Label3_10)
        Me.GroupBox1.Controls.Add(Me.Label3_9)
        Me.GroupBox1.Controls.Add(Me.Label3_8)
        Me.GroupBox1.Controls.Add(Me.Label3_7)
        Me.GroupBox1.Controls.Add(Me.Label3_6)
        Me.GroupBox1.Controls.Add(Me.Label3_5)
        Me.GroupBox1.Controls.Add(Me.Label3_4)
        Me.GroupBox1.Controls.Add(Me.Label3_3)
        Me.GroupBox1.Controls.Add(Me.Label3_2)
        Me.GroupBox1.Controls.Add(Me.Label3_1)
        Me.GroupBox1.Controls.Add(Me.Label3_0)
        Me.GroupBox1.Controls.Add(Me.GroupBox3)
        Me.GroupBox1.Controls.Add(Me.GroupBox2)
        Me.GroupBox1.Controls.Add(Me.GroupBox4)
        Me.GroupBox1.Location = New System.Drawing.Point(190, 123)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(624, 485)
        Me.GroupBox1.TabIndex = 123
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "GroupBox1"
        '
        'Button27
        '
        Me.Button27.Location = New System.Drawing.Point(549, 356)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(69, 57)
        Me.Button27.TabIndex = 113
        Me.Button27.Tag = "33"
        Me.Button27.Text = "Prova senza zucchero"
        Me.Button27.UseVisualStyleBackColor = True
        '
        'Button26
        '
        Me.Button26.Location = New System.Drawing.Point(549, 214)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(69, 57)
        Me.Button26.TabIndex = 112
        Me.Button26.Tag = "32"
        Me.Button26.Text = "Prova completa"
        Me.Button26.UseVisualStyleBackColor = True
        '
        'Button25
        '
        Me.Button25.Location = New System.Drawing.Point(549, 72)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(69, 57)
        Me.Button25.TabIndex = 111
        Me.Button25.Tag = "31"
        Me.Button25.Text = "Prova solo acqua"
        Me.Button25.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Label4)
        Me.GroupBox6.Controls.Add(Me.Label2)
        Me.GroupBox6.Controls.Add(Me.HScrollBar0_1)
        Me.GroupBox6.Controls.Add(Me.TextBox0_1)
        Me.GroupBox6.Controls.Add(Me.HScrollBar0_0)
        Me.GroupBox6.Controls.Add(Me.TextBox0_0)
        Me.GroupBox6.Location = New System.Drawing.Point(507, 16)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(307, 101)
        Me.GroupBox6.TabIndex = 124
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Tag = "8"
        Me.GroupBox6.Text = "GroupBox6"
        '
        'Label4
        '
        Me.Label4.AutoEllipsis = True
        Me.Label4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(7, 59)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(137, 15)
        Me.Label4.TabIndex = 96
        Me.Label4.Tag = "10"
        Me.Label4.Text = "Zucchero Espresso"
        '
        'Label2
        '
        Me.Label2.AutoEllipsis = True
        Me.Label2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(7, 36)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(109, 15)
        Me.Label2.TabIndex = 95
        Me.Label2.Tag = "9"
        Me.Label2.Text = "N° bricco"
        '
        'HScrollBar0_1
        '
        Me.HScrollBar0_1.LargeChange = 20
        Me.HScrollBar0_1.Location = New System.Drawing.Point(222, 54)
        Me.HScrollBar0_1.Maximum = 255
        Me.HScrollBar0_1.Name = "HScrollBar0_1"
        Me.HScrollBar0_1.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar0_1.TabIndex = 69
        '
        'TextBox0_1
        '
        Me.TextBox0_1.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox0_1.Location = New System.Drawing.Point(153, 55)
        Me.TextBox0_1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox0_1.Name = "TextBox0_1"
        Me.TextBox0_1.ReadOnly = True
        Me.TextBox0_1.Size = New System.Drawing.Size(65, 21)
        Me.TextBox0_1.TabIndex = 68
        Me.TextBox0_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HScrollBar0_0
        '
        Me.HScrollBar0_0.Location = New System.Drawing.Point(222, 27)
        Me.HScrollBar0_0.Maximum = 99
        Me.HScrollBar0_0.Name = "HScrollBar0_0"
        Me.HScrollBar0_0.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar0_0.TabIndex = 67
        '
        'TextBox0_0
        '
        Me.TextBox0_0.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox0_0.Location = New System.Drawing.Point(153, 28)
        Me.TextBox0_0.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox0_0.Name = "TextBox0_0"
        Me.TextBox0_0.ReadOnly = True
        Me.TextBox0_0.Size = New System.Drawing.Size(65, 21)
        Me.TextBox0_0.TabIndex = 66
        Me.TextBox0_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label_uso_interno
        '
        Me.Label_uso_interno.AutoSize = True
        Me.Label_uso_interno.Location = New System.Drawing.Point(63, 15)
        Me.Label_uso_interno.Name = "Label_uso_interno"
        Me.Label_uso_interno.Size = New System.Drawing.Size(44, 13)
        Me.Label_uso_interno.TabIndex = 125
        Me.Label_uso_interno.Tag = "2"
        Me.Label_uso_interno.Text = "Label5"
        Me.Label_uso_interno.Visible = False
        '
        'FrmDosi
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(826, 613)
        Me.Controls.Add(Me.Label_uso_interno)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.FlowLayoutPanel1)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.Slabel1)
        Me.Controls.Add(Me.Slabel0)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "FrmDosi"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = "1"
        Me.Text = "Dosi"
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        CType(Me.ENAB_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ENAB_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ENAB_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ENAB_1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
