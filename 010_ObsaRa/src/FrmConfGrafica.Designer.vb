Partial Class FrmConfGrafica
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmConfGrafica))
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.TB1 = New System.Windows.Forms.TextBox()
        Me.TB2 = New System.Windows.Forms.TextBox()
        Me.TB3 = New System.Windows.Forms.TextBox()
        Me.TB4 = New System.Windows.Forms.TextBox()
        Me.TB5 = New System.Windows.Forms.TextBox()
        Me.TB6 = New System.Windows.Forms.TextBox()
        Me.TB7 = New System.Windows.Forms.TextBox()
        Me.TB8 = New System.Windows.Forms.TextBox()
        Me.TB9 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.L1 = New System.Windows.Forms.Label()
        Me.L2 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.LabelSave = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.TrackBar3 = New System.Windows.Forms.TrackBar()
        Me.TrackBar2 = New System.Windows.Forms.TrackBar()
        Me.TrackBar1 = New System.Windows.Forms.TrackBar()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.L6 = New System.Windows.Forms.Label()
        Me.L3 = New System.Windows.Forms.Label()
        Me.L4 = New System.Windows.Forms.Label()
        Me.L5 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.PB_EP_Z = New System.Windows.Forms.PictureBox()
        Me.PB_EP_63 = New System.Windows.Forms.PictureBox()
        Me.PB_EP_53 = New System.Windows.Forms.PictureBox()
        Me.PB_EP_43 = New System.Windows.Forms.PictureBox()
        Me.PB_EP_33 = New System.Windows.Forms.PictureBox()
        Me.PB_EP_23 = New System.Windows.Forms.PictureBox()
        Me.PB_EP_13 = New System.Windows.Forms.PictureBox()
        Me.PB_EP_62 = New System.Windows.Forms.PictureBox()
        Me.PB_EP_52 = New System.Windows.Forms.PictureBox()
        Me.PB_EP_42 = New System.Windows.Forms.PictureBox()
        Me.PB_EP_32 = New System.Windows.Forms.PictureBox()
        Me.PB_EP_22 = New System.Windows.Forms.PictureBox()
        Me.PB_EP_12 = New System.Windows.Forms.PictureBox()
        Me.PB_SC_1 = New System.Windows.Forms.PictureBox()
        Me.PB_SC_2 = New System.Windows.Forms.PictureBox()
        Me.PB_SC_3 = New System.Windows.Forms.PictureBox()
        Me.PB_SC_4 = New System.Windows.Forms.PictureBox()
        Me.PB_SC_5 = New System.Windows.Forms.PictureBox()
        Me.PB_SC_6 = New System.Windows.Forms.PictureBox()
        Me.PB_SC_7 = New System.Windows.Forms.PictureBox()
        Me.PB_SC_8 = New System.Windows.Forms.PictureBox()
        Me.PB_SC_9 = New System.Windows.Forms.PictureBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.PB_EV_6 = New System.Windows.Forms.PictureBox()
        Me.PB_EV_5 = New System.Windows.Forms.PictureBox()
        Me.PB_EV_4 = New System.Windows.Forms.PictureBox()
        Me.PB_EV_3 = New System.Windows.Forms.PictureBox()
        Me.PB_EV_2 = New System.Windows.Forms.PictureBox()
        Me.PB_EV_1 = New System.Windows.Forms.PictureBox()
        Me.PB_MI_2 = New System.Windows.Forms.PictureBox()
        Me.PB_MI_1 = New System.Windows.Forms.PictureBox()
        Me.PB_MI_3 = New System.Windows.Forms.PictureBox()
        Me.PB_MI_4 = New System.Windows.Forms.PictureBox()
        Me.PB_MI_5 = New System.Windows.Forms.PictureBox()
        Me.PB_MI_6 = New System.Windows.Forms.PictureBox()
        Me.PB_ER_6 = New System.Windows.Forms.PictureBox()
        Me.PB_ER_5 = New System.Windows.Forms.PictureBox()
        Me.PB_ER_4 = New System.Windows.Forms.PictureBox()
        Me.PB_ER_3 = New System.Windows.Forms.PictureBox()
        Me.PB_ER_2 = New System.Windows.Forms.PictureBox()
        Me.PB_ER_1 = New System.Windows.Forms.PictureBox()
        Me.PB_EP_61 = New System.Windows.Forms.PictureBox()
        Me.PB_EP_51 = New System.Windows.Forms.PictureBox()
        Me.PB_EP_41 = New System.Windows.Forms.PictureBox()
        Me.PB_EP_31 = New System.Windows.Forms.PictureBox()
        Me.PB_EP_21 = New System.Windows.Forms.PictureBox()
        Me.PB_EP_11 = New System.Windows.Forms.PictureBox()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RectangleShape3 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.GroupBox1.SuspendLayout()
        CType(Me.TrackBar3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_EP_Z, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_EP_63, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_EP_53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_EP_43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_EP_33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_EP_23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_EP_13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_EP_62, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_EP_52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_EP_42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_EP_32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_EP_22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_EP_12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_SC_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_SC_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_SC_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_SC_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_SC_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_SC_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_SC_7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_SC_8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_SC_9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_EV_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_EV_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_EV_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_EV_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_EV_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_EV_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_MI_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_MI_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_MI_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_MI_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_MI_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_MI_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_ER_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_ER_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_ER_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_ER_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_ER_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_ER_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_EP_61, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_EP_51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_EP_41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_EP_31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_EP_21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_EP_11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TB1
        '
        Me.TB1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB1.Location = New System.Drawing.Point(595, 542)
        Me.TB1.MaxLength = 16
        Me.TB1.Name = "TB1"
        Me.TB1.Size = New System.Drawing.Size(137, 22)
        Me.TB1.TabIndex = 79
        '
        'TB2
        '
        Me.TB2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB2.Location = New System.Drawing.Point(595, 484)
        Me.TB2.MaxLength = 16
        Me.TB2.Name = "TB2"
        Me.TB2.Size = New System.Drawing.Size(137, 22)
        Me.TB2.TabIndex = 78
        '
        'TB3
        '
        Me.TB3.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB3.Location = New System.Drawing.Point(595, 426)
        Me.TB3.MaxLength = 16
        Me.TB3.Name = "TB3"
        Me.TB3.Size = New System.Drawing.Size(137, 22)
        Me.TB3.TabIndex = 77
        '
        'TB4
        '
        Me.TB4.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB4.Location = New System.Drawing.Point(595, 368)
        Me.TB4.MaxLength = 16
        Me.TB4.Name = "TB4"
        Me.TB4.Size = New System.Drawing.Size(137, 22)
        Me.TB4.TabIndex = 76
        '
        'TB5
        '
        Me.TB5.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB5.Location = New System.Drawing.Point(595, 310)
        Me.TB5.MaxLength = 16
        Me.TB5.Name = "TB5"
        Me.TB5.Size = New System.Drawing.Size(137, 22)
        Me.TB5.TabIndex = 75
        '
        'TB6
        '
        Me.TB6.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB6.Location = New System.Drawing.Point(595, 252)
        Me.TB6.MaxLength = 16
        Me.TB6.Name = "TB6"
        Me.TB6.Size = New System.Drawing.Size(137, 22)
        Me.TB6.TabIndex = 74
        '
        'TB7
        '
        Me.TB7.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB7.Location = New System.Drawing.Point(595, 194)
        Me.TB7.MaxLength = 16
        Me.TB7.Name = "TB7"
        Me.TB7.Size = New System.Drawing.Size(137, 22)
        Me.TB7.TabIndex = 73
        '
        'TB8
        '
        Me.TB8.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB8.Location = New System.Drawing.Point(595, 136)
        Me.TB8.MaxLength = 16
        Me.TB8.Name = "TB8"
        Me.TB8.Size = New System.Drawing.Size(137, 22)
        Me.TB8.TabIndex = 72
        '
        'TB9
        '
        Me.TB9.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB9.Location = New System.Drawing.Point(595, 78)
        Me.TB9.MaxLength = 16
        Me.TB9.Name = "TB9"
        Me.TB9.Size = New System.Drawing.Size(137, 22)
        Me.TB9.TabIndex = 71
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Yellow
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(569, 78)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(24, 22)
        Me.Label1.TabIndex = 80
        Me.Label1.Text = "9"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Silver
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(569, 136)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(24, 22)
        Me.Label2.TabIndex = 81
        Me.Label2.Text = "8"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(569, 252)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(24, 22)
        Me.Label3.TabIndex = 83
        Me.Label3.Text = "6"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Lime
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(569, 194)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(24, 22)
        Me.Label4.TabIndex = 82
        Me.Label4.Text = "7"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(569, 484)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(24, 22)
        Me.Label5.TabIndex = 87
        Me.Label5.Text = "2"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(569, 426)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(24, 22)
        Me.Label6.TabIndex = 86
        Me.Label6.Text = "3"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Red
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(569, 368)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(24, 22)
        Me.Label7.TabIndex = 85
        Me.Label7.Text = "4"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(569, 310)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(24, 22)
        Me.Label8.TabIndex = 84
        Me.Label8.Text = "5"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Sienna
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(569, 542)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(24, 22)
        Me.Label9.TabIndex = 88
        Me.Label9.Text = "1"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L1
        '
        Me.L1.AutoSize = True
        Me.L1.Font = New System.Drawing.Font("Verdana", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L1.Location = New System.Drawing.Point(22, 451)
        Me.L1.Name = "L1"
        Me.L1.Size = New System.Drawing.Size(28, 29)
        Me.L1.TabIndex = 94
        Me.L1.Text = "1"
        '
        'L2
        '
        Me.L2.AutoSize = True
        Me.L2.Font = New System.Drawing.Font("Verdana", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L2.Location = New System.Drawing.Point(22, 376)
        Me.L2.Name = "L2"
        Me.L2.Size = New System.Drawing.Size(28, 29)
        Me.L2.TabIndex = 93
        Me.L2.Text = "2"
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.Label32)
        Me.GroupBox1.Controls.Add(Me.Label35)
        Me.GroupBox1.Controls.Add(Me.Label34)
        Me.GroupBox1.Controls.Add(Me.Label33)
        Me.GroupBox1.Controls.Add(Me.LabelSave)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.TrackBar3)
        Me.GroupBox1.Controls.Add(Me.TrackBar2)
        Me.GroupBox1.Controls.Add(Me.TrackBar1)
        Me.GroupBox1.Controls.Add(Me.Label31)
        Me.GroupBox1.Controls.Add(Me.Label30)
        Me.GroupBox1.Controls.Add(Me.Label29)
        Me.GroupBox1.Controls.Add(Me.Label28)
        Me.GroupBox1.Controls.Add(Me.Label27)
        Me.GroupBox1.Controls.Add(Me.Label26)
        Me.GroupBox1.Controls.Add(Me.Label25)
        Me.GroupBox1.Controls.Add(Me.Label24)
        Me.GroupBox1.Controls.Add(Me.Label23)
        Me.GroupBox1.Controls.Add(Me.Label22)
        Me.GroupBox1.Controls.Add(Me.Label21)
        Me.GroupBox1.Controls.Add(Me.Label20)
        Me.GroupBox1.Controls.Add(Me.Label19)
        Me.GroupBox1.Controls.Add(Me.Label18)
        Me.GroupBox1.Controls.Add(Me.L6)
        Me.GroupBox1.Controls.Add(Me.L3)
        Me.GroupBox1.Controls.Add(Me.L4)
        Me.GroupBox1.Controls.Add(Me.L5)
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Controls.Add(Me.PB_EP_Z)
        Me.GroupBox1.Controls.Add(Me.PB_EP_63)
        Me.GroupBox1.Controls.Add(Me.PB_EP_53)
        Me.GroupBox1.Controls.Add(Me.PB_EP_43)
        Me.GroupBox1.Controls.Add(Me.PB_EP_33)
        Me.GroupBox1.Controls.Add(Me.PB_EP_23)
        Me.GroupBox1.Controls.Add(Me.PB_EP_13)
        Me.GroupBox1.Controls.Add(Me.PB_EP_62)
        Me.GroupBox1.Controls.Add(Me.PB_EP_52)
        Me.GroupBox1.Controls.Add(Me.PB_EP_42)
        Me.GroupBox1.Controls.Add(Me.PB_EP_32)
        Me.GroupBox1.Controls.Add(Me.PB_EP_22)
        Me.GroupBox1.Controls.Add(Me.PB_EP_12)
        Me.GroupBox1.Controls.Add(Me.PB_SC_1)
        Me.GroupBox1.Controls.Add(Me.PB_SC_2)
        Me.GroupBox1.Controls.Add(Me.PB_SC_3)
        Me.GroupBox1.Controls.Add(Me.PB_SC_4)
        Me.GroupBox1.Controls.Add(Me.PB_SC_5)
        Me.GroupBox1.Controls.Add(Me.PB_SC_6)
        Me.GroupBox1.Controls.Add(Me.PB_SC_7)
        Me.GroupBox1.Controls.Add(Me.PB_SC_8)
        Me.GroupBox1.Controls.Add(Me.PB_SC_9)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.PB_EV_6)
        Me.GroupBox1.Controls.Add(Me.PB_EV_5)
        Me.GroupBox1.Controls.Add(Me.L1)
        Me.GroupBox1.Controls.Add(Me.PB_EV_4)
        Me.GroupBox1.Controls.Add(Me.L2)
        Me.GroupBox1.Controls.Add(Me.PB_EV_3)
        Me.GroupBox1.Controls.Add(Me.PB_EV_2)
        Me.GroupBox1.Controls.Add(Me.PB_EV_1)
        Me.GroupBox1.Controls.Add(Me.PB_MI_2)
        Me.GroupBox1.Controls.Add(Me.PB_MI_1)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.PB_MI_3)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.PB_MI_4)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.PB_MI_5)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.PB_MI_6)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.PB_ER_6)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.PB_ER_5)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.PB_ER_4)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.PB_ER_3)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.PB_ER_2)
        Me.GroupBox1.Controls.Add(Me.TB1)
        Me.GroupBox1.Controls.Add(Me.PB_ER_1)
        Me.GroupBox1.Controls.Add(Me.TB2)
        Me.GroupBox1.Controls.Add(Me.PB_EP_61)
        Me.GroupBox1.Controls.Add(Me.TB3)
        Me.GroupBox1.Controls.Add(Me.PB_EP_51)
        Me.GroupBox1.Controls.Add(Me.TB4)
        Me.GroupBox1.Controls.Add(Me.PB_EP_41)
        Me.GroupBox1.Controls.Add(Me.TB5)
        Me.GroupBox1.Controls.Add(Me.PB_EP_31)
        Me.GroupBox1.Controls.Add(Me.TB6)
        Me.GroupBox1.Controls.Add(Me.PB_EP_21)
        Me.GroupBox1.Controls.Add(Me.TB7)
        Me.GroupBox1.Controls.Add(Me.PB_EP_11)
        Me.GroupBox1.Controls.Add(Me.TB8)
        Me.GroupBox1.Controls.Add(Me.TB9)
        Me.GroupBox1.Controls.Add(Me.ShapeContainer1)
        Me.GroupBox1.Enabled = False
        Me.GroupBox1.Location = New System.Drawing.Point(9, 1)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(1062, 626)
        Me.GroupBox1.TabIndex = 96
        Me.GroupBox1.TabStop = False
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.Color.Lavender
        Me.Label32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label32.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(206, 14)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(240, 17)
        Me.Label32.TabIndex = 156
        Me.Label32.Tag = "11"
        Me.Label32.Text = "ASSOCIAZIONI EV-POLVERI"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.Color.Lavender
        Me.Label35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label35.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(753, 14)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(175, 17)
        Me.Label35.TabIndex = 154
        Me.Label35.Tag = "12"
        Me.Label35.Text = "ASSOCIAZIONI EV-MIXER"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label34
        '
        Me.Label34.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(469, 602)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(58, 13)
        Me.Label34.TabIndex = 153
        Me.Label34.Tag = "10"
        Me.Label34.Text = "nessuna"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Verdana", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(1015, 518)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(28, 29)
        Me.Label33.TabIndex = 152
        Me.Label33.Text = "0"
        '
        'LabelSave
        '
        Me.LabelSave.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LabelSave.Font = New System.Drawing.Font("Verdana", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSave.Image = CType(resources.GetObject("LabelSave.Image"), System.Drawing.Image)
        Me.LabelSave.Location = New System.Drawing.Point(1005, 571)
        Me.LabelSave.Name = "LabelSave"
        Me.LabelSave.Size = New System.Drawing.Size(48, 48)
        Me.LabelSave.TabIndex = 151
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Verdana", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(1015, 74)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(28, 29)
        Me.Label10.TabIndex = 150
        Me.Label10.Text = "6"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Verdana", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(1015, 296)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(28, 29)
        Me.Label11.TabIndex = 149
        Me.Label11.Text = "3"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Verdana", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(1015, 222)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(28, 29)
        Me.Label12.TabIndex = 148
        Me.Label12.Text = "4"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Verdana", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(1015, 148)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(28, 29)
        Me.Label13.TabIndex = 147
        Me.Label13.Text = "5"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Verdana", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(1015, 444)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(28, 29)
        Me.Label14.TabIndex = 146
        Me.Label14.Text = "1"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Verdana", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(1015, 370)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(28, 29)
        Me.Label15.TabIndex = 145
        Me.Label15.Text = "2"
        '
        'TrackBar3
        '
        Me.TrackBar3.AutoSize = False
        Me.TrackBar3.LargeChange = 1
        Me.TrackBar3.Location = New System.Drawing.Point(984, 76)
        Me.TrackBar3.Maximum = 6
        Me.TrackBar3.Name = "TrackBar3"
        Me.TrackBar3.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.TrackBar3.Size = New System.Drawing.Size(28, 474)
        Me.TrackBar3.TabIndex = 144
        Me.TrackBar3.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'TrackBar2
        '
        Me.TrackBar2.AutoSize = False
        Me.TrackBar2.LargeChange = 1
        Me.TrackBar2.Location = New System.Drawing.Point(530, 76)
        Me.TrackBar2.Maximum = 9
        Me.TrackBar2.Name = "TrackBar2"
        Me.TrackBar2.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.TrackBar2.Size = New System.Drawing.Size(37, 547)
        Me.TrackBar2.TabIndex = 143
        Me.TrackBar2.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'TrackBar1
        '
        Me.TrackBar1.AutoSize = False
        Me.TrackBar1.LargeChange = 1
        Me.TrackBar1.Location = New System.Drawing.Point(49, 78)
        Me.TrackBar1.Maximum = 5
        Me.TrackBar1.Name = "TrackBar1"
        Me.TrackBar1.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.TrackBar1.Size = New System.Drawing.Size(28, 403)
        Me.TrackBar1.TabIndex = 142
        '
        'Label31
        '
        Me.Label31.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(965, 21)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(80, 29)
        Me.Label31.TabIndex = 141
        Me.Label31.Tag = "7"
        Me.Label31.Text = "N° MAX MIXER"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label30
        '
        Me.Label30.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(589, 470)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(140, 13)
        Me.Label30.TabIndex = 137
        Me.Label30.Tag = "8"
        Me.Label30.Text = "nome solubile"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label29
        '
        Me.Label29.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(589, 412)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(140, 13)
        Me.Label29.TabIndex = 136
        Me.Label29.Tag = "8"
        Me.Label29.Text = "nome solubile"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(589, 354)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(140, 13)
        Me.Label28.TabIndex = 135
        Me.Label28.Tag = "8"
        Me.Label28.Text = "nome solubile"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(589, 296)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(140, 13)
        Me.Label27.TabIndex = 134
        Me.Label27.Tag = "8"
        Me.Label27.Text = "nome solubile"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(589, 238)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(140, 13)
        Me.Label26.TabIndex = 133
        Me.Label26.Tag = "8"
        Me.Label26.Text = "nome solubile"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(589, 180)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(140, 13)
        Me.Label25.TabIndex = 132
        Me.Label25.Tag = "8"
        Me.Label25.Text = "nome solubile"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(589, 122)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(140, 13)
        Me.Label24.TabIndex = 131
        Me.Label24.Tag = "8"
        Me.Label24.Text = "nome solubile"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.White
        Me.Label23.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(589, 528)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(140, 13)
        Me.Label23.TabIndex = 130
        Me.Label23.Tag = "8"
        Me.Label23.Text = "nome solubile"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(589, 64)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(140, 13)
        Me.Label22.TabIndex = 129
        Me.Label22.Tag = "8"
        Me.Label22.Text = "nome solubile"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(508, 20)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(83, 30)
        Me.Label21.TabIndex = 128
        Me.Label21.Tag = "6"
        Me.Label21.Text = "N° MAX SCATOLE"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(362, 34)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(80, 13)
        Me.Label20.TabIndex = 127
        Me.Label20.Tag = "5"
        Me.Label20.Text = "3° POLV."
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(283, 34)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(83, 13)
        Me.Label19.TabIndex = 126
        Me.Label19.Tag = "4"
        Me.Label19.Text = "2° POLV."
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(210, 34)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(77, 13)
        Me.Label18.TabIndex = 125
        Me.Label18.Tag = "3"
        Me.Label18.Text = "1° POLV."
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L6
        '
        Me.L6.AutoSize = True
        Me.L6.Font = New System.Drawing.Font("Verdana", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L6.Location = New System.Drawing.Point(22, 76)
        Me.L6.Name = "L6"
        Me.L6.Size = New System.Drawing.Size(28, 29)
        Me.L6.TabIndex = 124
        Me.L6.Text = "6"
        '
        'L3
        '
        Me.L3.AutoSize = True
        Me.L3.Font = New System.Drawing.Font("Verdana", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L3.Location = New System.Drawing.Point(22, 301)
        Me.L3.Name = "L3"
        Me.L3.Size = New System.Drawing.Size(28, 29)
        Me.L3.TabIndex = 123
        Me.L3.Text = "3"
        '
        'L4
        '
        Me.L4.AutoSize = True
        Me.L4.Font = New System.Drawing.Font("Verdana", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L4.Location = New System.Drawing.Point(22, 226)
        Me.L4.Name = "L4"
        Me.L4.Size = New System.Drawing.Size(28, 29)
        Me.L4.TabIndex = 122
        Me.L4.Text = "4"
        '
        'L5
        '
        Me.L5.AutoSize = True
        Me.L5.Font = New System.Drawing.Font("Verdana", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L5.Location = New System.Drawing.Point(22, 151)
        Me.L5.Name = "L5"
        Me.L5.Size = New System.Drawing.Size(28, 29)
        Me.L5.TabIndex = 121
        Me.L5.Text = "5"
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Lavender
        Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label17.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(207, 512)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(238, 17)
        Me.Label17.TabIndex = 120
        Me.Label17.Tag = "9"
        Me.Label17.Text = "SCATOLA ZUCCHERO"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PB_EP_Z
        '
        Me.PB_EP_Z.AccessibleName = "7"
        Me.PB_EP_Z.BackColor = System.Drawing.Color.Lavender
        Me.PB_EP_Z.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PB_EP_Z.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB_EP_Z.Location = New System.Drawing.Point(285, 534)
        Me.PB_EP_Z.Name = "PB_EP_Z"
        Me.PB_EP_Z.Size = New System.Drawing.Size(80, 76)
        Me.PB_EP_Z.TabIndex = 119
        Me.PB_EP_Z.TabStop = False
        '
        'PB_EP_63
        '
        Me.PB_EP_63.AccessibleName = "31"
        Me.PB_EP_63.BackColor = System.Drawing.Color.Lavender
        Me.PB_EP_63.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PB_EP_63.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB_EP_63.Location = New System.Drawing.Point(365, 51)
        Me.PB_EP_63.Name = "PB_EP_63"
        Me.PB_EP_63.Size = New System.Drawing.Size(80, 76)
        Me.PB_EP_63.TabIndex = 113
        Me.PB_EP_63.TabStop = False
        Me.PB_EP_63.Visible = False
        '
        'PB_EP_53
        '
        Me.PB_EP_53.AccessibleName = "30"
        Me.PB_EP_53.BackColor = System.Drawing.Color.Lavender
        Me.PB_EP_53.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PB_EP_53.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB_EP_53.Location = New System.Drawing.Point(365, 126)
        Me.PB_EP_53.Name = "PB_EP_53"
        Me.PB_EP_53.Size = New System.Drawing.Size(80, 76)
        Me.PB_EP_53.TabIndex = 114
        Me.PB_EP_53.TabStop = False
        Me.PB_EP_53.Visible = False
        '
        'PB_EP_43
        '
        Me.PB_EP_43.AccessibleName = "29"
        Me.PB_EP_43.BackColor = System.Drawing.Color.Lavender
        Me.PB_EP_43.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PB_EP_43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB_EP_43.Location = New System.Drawing.Point(365, 201)
        Me.PB_EP_43.Name = "PB_EP_43"
        Me.PB_EP_43.Size = New System.Drawing.Size(80, 76)
        Me.PB_EP_43.TabIndex = 115
        Me.PB_EP_43.TabStop = False
        Me.PB_EP_43.Visible = False
        '
        'PB_EP_33
        '
        Me.PB_EP_33.AccessibleName = "28"
        Me.PB_EP_33.BackColor = System.Drawing.Color.Lavender
        Me.PB_EP_33.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PB_EP_33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB_EP_33.Location = New System.Drawing.Point(365, 276)
        Me.PB_EP_33.Name = "PB_EP_33"
        Me.PB_EP_33.Size = New System.Drawing.Size(80, 76)
        Me.PB_EP_33.TabIndex = 116
        Me.PB_EP_33.TabStop = False
        Me.PB_EP_33.Visible = False
        '
        'PB_EP_23
        '
        Me.PB_EP_23.AccessibleName = "27"
        Me.PB_EP_23.BackColor = System.Drawing.Color.Lavender
        Me.PB_EP_23.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PB_EP_23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB_EP_23.Location = New System.Drawing.Point(365, 351)
        Me.PB_EP_23.Name = "PB_EP_23"
        Me.PB_EP_23.Size = New System.Drawing.Size(80, 76)
        Me.PB_EP_23.TabIndex = 117
        Me.PB_EP_23.TabStop = False
        Me.PB_EP_23.Visible = False
        '
        'PB_EP_13
        '
        Me.PB_EP_13.AccessibleName = "26"
        Me.PB_EP_13.BackColor = System.Drawing.Color.Lavender
        Me.PB_EP_13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PB_EP_13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB_EP_13.Location = New System.Drawing.Point(365, 426)
        Me.PB_EP_13.Name = "PB_EP_13"
        Me.PB_EP_13.Size = New System.Drawing.Size(80, 76)
        Me.PB_EP_13.TabIndex = 118
        Me.PB_EP_13.TabStop = False
        '
        'PB_EP_62
        '
        Me.PB_EP_62.AccessibleName = "25"
        Me.PB_EP_62.BackColor = System.Drawing.Color.Lavender
        Me.PB_EP_62.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PB_EP_62.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB_EP_62.Location = New System.Drawing.Point(286, 51)
        Me.PB_EP_62.Name = "PB_EP_62"
        Me.PB_EP_62.Size = New System.Drawing.Size(80, 76)
        Me.PB_EP_62.TabIndex = 107
        Me.PB_EP_62.TabStop = False
        Me.PB_EP_62.Visible = False
        '
        'PB_EP_52
        '
        Me.PB_EP_52.AccessibleName = "24"
        Me.PB_EP_52.BackColor = System.Drawing.Color.Lavender
        Me.PB_EP_52.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PB_EP_52.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB_EP_52.Location = New System.Drawing.Point(286, 126)
        Me.PB_EP_52.Name = "PB_EP_52"
        Me.PB_EP_52.Size = New System.Drawing.Size(80, 76)
        Me.PB_EP_52.TabIndex = 108
        Me.PB_EP_52.TabStop = False
        Me.PB_EP_52.Visible = False
        '
        'PB_EP_42
        '
        Me.PB_EP_42.AccessibleName = "23"
        Me.PB_EP_42.BackColor = System.Drawing.Color.Lavender
        Me.PB_EP_42.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PB_EP_42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB_EP_42.Location = New System.Drawing.Point(286, 201)
        Me.PB_EP_42.Name = "PB_EP_42"
        Me.PB_EP_42.Size = New System.Drawing.Size(80, 76)
        Me.PB_EP_42.TabIndex = 109
        Me.PB_EP_42.TabStop = False
        Me.PB_EP_42.Visible = False
        '
        'PB_EP_32
        '
        Me.PB_EP_32.AccessibleName = "22"
        Me.PB_EP_32.BackColor = System.Drawing.Color.Lavender
        Me.PB_EP_32.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PB_EP_32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB_EP_32.Location = New System.Drawing.Point(286, 276)
        Me.PB_EP_32.Name = "PB_EP_32"
        Me.PB_EP_32.Size = New System.Drawing.Size(80, 76)
        Me.PB_EP_32.TabIndex = 110
        Me.PB_EP_32.TabStop = False
        Me.PB_EP_32.Visible = False
        '
        'PB_EP_22
        '
        Me.PB_EP_22.AccessibleName = "21"
        Me.PB_EP_22.BackColor = System.Drawing.Color.Lavender
        Me.PB_EP_22.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PB_EP_22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB_EP_22.Location = New System.Drawing.Point(286, 351)
        Me.PB_EP_22.Name = "PB_EP_22"
        Me.PB_EP_22.Size = New System.Drawing.Size(80, 76)
        Me.PB_EP_22.TabIndex = 111
        Me.PB_EP_22.TabStop = False
        Me.PB_EP_22.Visible = False
        '
        'PB_EP_12
        '
        Me.PB_EP_12.AccessibleName = "20"
        Me.PB_EP_12.BackColor = System.Drawing.Color.Lavender
        Me.PB_EP_12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PB_EP_12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB_EP_12.Location = New System.Drawing.Point(286, 426)
        Me.PB_EP_12.Name = "PB_EP_12"
        Me.PB_EP_12.Size = New System.Drawing.Size(80, 76)
        Me.PB_EP_12.TabIndex = 112
        Me.PB_EP_12.TabStop = False
        '
        'PB_SC_1
        '
        Me.PB_SC_1.BackColor = System.Drawing.Color.White
        Me.PB_SC_1.BackgroundImage = CType(resources.GetObject("PB_SC_1.BackgroundImage"), System.Drawing.Image)
        Me.PB_SC_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PB_SC_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB_SC_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.PB_SC_1.Location = New System.Drawing.Point(472, 526)
        Me.PB_SC_1.Name = "PB_SC_1"
        Me.PB_SC_1.Size = New System.Drawing.Size(55, 54)
        Me.PB_SC_1.TabIndex = 106
        Me.PB_SC_1.TabStop = False
        Me.PB_SC_1.Visible = False
        '
        'PB_SC_2
        '
        Me.PB_SC_2.BackColor = System.Drawing.Color.White
        Me.PB_SC_2.BackgroundImage = CType(resources.GetObject("PB_SC_2.BackgroundImage"), System.Drawing.Image)
        Me.PB_SC_2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PB_SC_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB_SC_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.PB_SC_2.Location = New System.Drawing.Point(472, 468)
        Me.PB_SC_2.Name = "PB_SC_2"
        Me.PB_SC_2.Size = New System.Drawing.Size(55, 54)
        Me.PB_SC_2.TabIndex = 105
        Me.PB_SC_2.TabStop = False
        Me.PB_SC_2.Visible = False
        '
        'PB_SC_3
        '
        Me.PB_SC_3.BackColor = System.Drawing.Color.White
        Me.PB_SC_3.BackgroundImage = CType(resources.GetObject("PB_SC_3.BackgroundImage"), System.Drawing.Image)
        Me.PB_SC_3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PB_SC_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB_SC_3.Cursor = System.Windows.Forms.Cursors.Default
        Me.PB_SC_3.Location = New System.Drawing.Point(472, 410)
        Me.PB_SC_3.Name = "PB_SC_3"
        Me.PB_SC_3.Size = New System.Drawing.Size(55, 54)
        Me.PB_SC_3.TabIndex = 104
        Me.PB_SC_3.TabStop = False
        Me.PB_SC_3.Visible = False
        '
        'PB_SC_4
        '
        Me.PB_SC_4.BackColor = System.Drawing.Color.White
        Me.PB_SC_4.BackgroundImage = CType(resources.GetObject("PB_SC_4.BackgroundImage"), System.Drawing.Image)
        Me.PB_SC_4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PB_SC_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB_SC_4.Cursor = System.Windows.Forms.Cursors.Default
        Me.PB_SC_4.Location = New System.Drawing.Point(472, 352)
        Me.PB_SC_4.Name = "PB_SC_4"
        Me.PB_SC_4.Size = New System.Drawing.Size(55, 54)
        Me.PB_SC_4.TabIndex = 103
        Me.PB_SC_4.TabStop = False
        Me.PB_SC_4.Visible = False
        '
        'PB_SC_5
        '
        Me.PB_SC_5.BackColor = System.Drawing.Color.White
        Me.PB_SC_5.BackgroundImage = CType(resources.GetObject("PB_SC_5.BackgroundImage"), System.Drawing.Image)
        Me.PB_SC_5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PB_SC_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB_SC_5.Cursor = System.Windows.Forms.Cursors.Default
        Me.PB_SC_5.Location = New System.Drawing.Point(472, 294)
        Me.PB_SC_5.Name = "PB_SC_5"
        Me.PB_SC_5.Size = New System.Drawing.Size(55, 54)
        Me.PB_SC_5.TabIndex = 102
        Me.PB_SC_5.TabStop = False
        Me.PB_SC_5.Visible = False
        '
        'PB_SC_6
        '
        Me.PB_SC_6.BackColor = System.Drawing.Color.White
        Me.PB_SC_6.BackgroundImage = CType(resources.GetObject("PB_SC_6.BackgroundImage"), System.Drawing.Image)
        Me.PB_SC_6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PB_SC_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB_SC_6.Cursor = System.Windows.Forms.Cursors.Default
        Me.PB_SC_6.Location = New System.Drawing.Point(472, 236)
        Me.PB_SC_6.Name = "PB_SC_6"
        Me.PB_SC_6.Size = New System.Drawing.Size(55, 54)
        Me.PB_SC_6.TabIndex = 101
        Me.PB_SC_6.TabStop = False
        Me.PB_SC_6.Visible = False
        '
        'PB_SC_7
        '
        Me.PB_SC_7.BackColor = System.Drawing.Color.White
        Me.PB_SC_7.BackgroundImage = CType(resources.GetObject("PB_SC_7.BackgroundImage"), System.Drawing.Image)
        Me.PB_SC_7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PB_SC_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB_SC_7.Cursor = System.Windows.Forms.Cursors.Default
        Me.PB_SC_7.Location = New System.Drawing.Point(472, 178)
        Me.PB_SC_7.Name = "PB_SC_7"
        Me.PB_SC_7.Size = New System.Drawing.Size(55, 54)
        Me.PB_SC_7.TabIndex = 100
        Me.PB_SC_7.TabStop = False
        Me.PB_SC_7.Visible = False
        '
        'PB_SC_8
        '
        Me.PB_SC_8.BackColor = System.Drawing.Color.White
        Me.PB_SC_8.BackgroundImage = CType(resources.GetObject("PB_SC_8.BackgroundImage"), System.Drawing.Image)
        Me.PB_SC_8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PB_SC_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB_SC_8.Cursor = System.Windows.Forms.Cursors.Default
        Me.PB_SC_8.Location = New System.Drawing.Point(472, 120)
        Me.PB_SC_8.Name = "PB_SC_8"
        Me.PB_SC_8.Size = New System.Drawing.Size(55, 54)
        Me.PB_SC_8.TabIndex = 99
        Me.PB_SC_8.TabStop = False
        Me.PB_SC_8.Visible = False
        '
        'PB_SC_9
        '
        Me.PB_SC_9.BackColor = System.Drawing.Color.White
        Me.PB_SC_9.BackgroundImage = CType(resources.GetObject("PB_SC_9.BackgroundImage"), System.Drawing.Image)
        Me.PB_SC_9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PB_SC_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB_SC_9.Cursor = System.Windows.Forms.Cursors.Default
        Me.PB_SC_9.Location = New System.Drawing.Point(472, 62)
        Me.PB_SC_9.Name = "PB_SC_9"
        Me.PB_SC_9.Size = New System.Drawing.Size(55, 54)
        Me.PB_SC_9.TabIndex = 98
        Me.PB_SC_9.TabStop = False
        Me.PB_SC_9.Visible = False
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(1, 20)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(118, 30)
        Me.Label16.TabIndex = 96
        Me.Label16.Tag = "2"
        Me.Label16.Text = "N° MAX ELETTROVALVOLE"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PB_EV_6
        '
        Me.PB_EV_6.BackgroundImage = CType(resources.GetObject("PB_EV_6.BackgroundImage"), System.Drawing.Image)
        Me.PB_EV_6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PB_EV_6.Location = New System.Drawing.Point(69, 51)
        Me.PB_EV_6.Name = "PB_EV_6"
        Me.PB_EV_6.Size = New System.Drawing.Size(92, 76)
        Me.PB_EV_6.TabIndex = 20
        Me.PB_EV_6.TabStop = False
        Me.PB_EV_6.Visible = False
        '
        'PB_EV_5
        '
        Me.PB_EV_5.BackgroundImage = CType(resources.GetObject("PB_EV_5.BackgroundImage"), System.Drawing.Image)
        Me.PB_EV_5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PB_EV_5.Location = New System.Drawing.Point(69, 126)
        Me.PB_EV_5.Name = "PB_EV_5"
        Me.PB_EV_5.Size = New System.Drawing.Size(92, 76)
        Me.PB_EV_5.TabIndex = 21
        Me.PB_EV_5.TabStop = False
        Me.PB_EV_5.Visible = False
        '
        'PB_EV_4
        '
        Me.PB_EV_4.BackgroundImage = CType(resources.GetObject("PB_EV_4.BackgroundImage"), System.Drawing.Image)
        Me.PB_EV_4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PB_EV_4.Location = New System.Drawing.Point(69, 201)
        Me.PB_EV_4.Name = "PB_EV_4"
        Me.PB_EV_4.Size = New System.Drawing.Size(92, 76)
        Me.PB_EV_4.TabIndex = 22
        Me.PB_EV_4.TabStop = False
        Me.PB_EV_4.Visible = False
        '
        'PB_EV_3
        '
        Me.PB_EV_3.BackgroundImage = CType(resources.GetObject("PB_EV_3.BackgroundImage"), System.Drawing.Image)
        Me.PB_EV_3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PB_EV_3.Location = New System.Drawing.Point(69, 276)
        Me.PB_EV_3.Name = "PB_EV_3"
        Me.PB_EV_3.Size = New System.Drawing.Size(92, 76)
        Me.PB_EV_3.TabIndex = 23
        Me.PB_EV_3.TabStop = False
        Me.PB_EV_3.Visible = False
        '
        'PB_EV_2
        '
        Me.PB_EV_2.BackgroundImage = CType(resources.GetObject("PB_EV_2.BackgroundImage"), System.Drawing.Image)
        Me.PB_EV_2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PB_EV_2.Location = New System.Drawing.Point(69, 351)
        Me.PB_EV_2.Name = "PB_EV_2"
        Me.PB_EV_2.Size = New System.Drawing.Size(92, 76)
        Me.PB_EV_2.TabIndex = 24
        Me.PB_EV_2.TabStop = False
        Me.PB_EV_2.Visible = False
        '
        'PB_EV_1
        '
        Me.PB_EV_1.BackgroundImage = CType(resources.GetObject("PB_EV_1.BackgroundImage"), System.Drawing.Image)
        Me.PB_EV_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PB_EV_1.Location = New System.Drawing.Point(69, 426)
        Me.PB_EV_1.Name = "PB_EV_1"
        Me.PB_EV_1.Size = New System.Drawing.Size(92, 76)
        Me.PB_EV_1.TabIndex = 25
        Me.PB_EV_1.TabStop = False
        '
        'PB_MI_2
        '
        Me.PB_MI_2.BackColor = System.Drawing.Color.White
        Me.PB_MI_2.BackgroundImage = CType(resources.GetObject("PB_MI_2.BackgroundImage"), System.Drawing.Image)
        Me.PB_MI_2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PB_MI_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB_MI_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.PB_MI_2.Location = New System.Drawing.Point(897, 351)
        Me.PB_MI_2.Name = "PB_MI_2"
        Me.PB_MI_2.Size = New System.Drawing.Size(80, 76)
        Me.PB_MI_2.TabIndex = 34
        Me.PB_MI_2.TabStop = False
        Me.PB_MI_2.Visible = False
        '
        'PB_MI_1
        '
        Me.PB_MI_1.BackColor = System.Drawing.Color.White
        Me.PB_MI_1.BackgroundImage = CType(resources.GetObject("PB_MI_1.BackgroundImage"), System.Drawing.Image)
        Me.PB_MI_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PB_MI_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB_MI_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.PB_MI_1.Location = New System.Drawing.Point(897, 426)
        Me.PB_MI_1.Name = "PB_MI_1"
        Me.PB_MI_1.Size = New System.Drawing.Size(80, 76)
        Me.PB_MI_1.TabIndex = 35
        Me.PB_MI_1.TabStop = False
        Me.PB_MI_1.Visible = False
        '
        'PB_MI_3
        '
        Me.PB_MI_3.BackColor = System.Drawing.Color.White
        Me.PB_MI_3.BackgroundImage = CType(resources.GetObject("PB_MI_3.BackgroundImage"), System.Drawing.Image)
        Me.PB_MI_3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PB_MI_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB_MI_3.Cursor = System.Windows.Forms.Cursors.Default
        Me.PB_MI_3.Location = New System.Drawing.Point(897, 276)
        Me.PB_MI_3.Name = "PB_MI_3"
        Me.PB_MI_3.Size = New System.Drawing.Size(80, 76)
        Me.PB_MI_3.TabIndex = 36
        Me.PB_MI_3.TabStop = False
        Me.PB_MI_3.Visible = False
        '
        'PB_MI_4
        '
        Me.PB_MI_4.BackColor = System.Drawing.Color.White
        Me.PB_MI_4.BackgroundImage = CType(resources.GetObject("PB_MI_4.BackgroundImage"), System.Drawing.Image)
        Me.PB_MI_4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PB_MI_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB_MI_4.Cursor = System.Windows.Forms.Cursors.Default
        Me.PB_MI_4.Location = New System.Drawing.Point(897, 201)
        Me.PB_MI_4.Name = "PB_MI_4"
        Me.PB_MI_4.Size = New System.Drawing.Size(80, 76)
        Me.PB_MI_4.TabIndex = 37
        Me.PB_MI_4.TabStop = False
        Me.PB_MI_4.Visible = False
        '
        'PB_MI_5
        '
        Me.PB_MI_5.BackColor = System.Drawing.Color.White
        Me.PB_MI_5.BackgroundImage = CType(resources.GetObject("PB_MI_5.BackgroundImage"), System.Drawing.Image)
        Me.PB_MI_5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PB_MI_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB_MI_5.Cursor = System.Windows.Forms.Cursors.Default
        Me.PB_MI_5.Location = New System.Drawing.Point(897, 126)
        Me.PB_MI_5.Name = "PB_MI_5"
        Me.PB_MI_5.Size = New System.Drawing.Size(80, 76)
        Me.PB_MI_5.TabIndex = 38
        Me.PB_MI_5.TabStop = False
        Me.PB_MI_5.Visible = False
        '
        'PB_MI_6
        '
        Me.PB_MI_6.BackColor = System.Drawing.Color.White
        Me.PB_MI_6.BackgroundImage = CType(resources.GetObject("PB_MI_6.BackgroundImage"), System.Drawing.Image)
        Me.PB_MI_6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PB_MI_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB_MI_6.Cursor = System.Windows.Forms.Cursors.Default
        Me.PB_MI_6.Location = New System.Drawing.Point(897, 51)
        Me.PB_MI_6.Name = "PB_MI_6"
        Me.PB_MI_6.Size = New System.Drawing.Size(80, 76)
        Me.PB_MI_6.TabIndex = 39
        Me.PB_MI_6.TabStop = False
        Me.PB_MI_6.Visible = False
        '
        'PB_ER_6
        '
        Me.PB_ER_6.AccessibleName = "13"
        Me.PB_ER_6.BackColor = System.Drawing.Color.Lavender
        Me.PB_ER_6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PB_ER_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB_ER_6.Location = New System.Drawing.Point(800, 51)
        Me.PB_ER_6.Name = "PB_ER_6"
        Me.PB_ER_6.Size = New System.Drawing.Size(80, 76)
        Me.PB_ER_6.TabIndex = 59
        Me.PB_ER_6.TabStop = False
        Me.PB_ER_6.Visible = False
        '
        'PB_ER_5
        '
        Me.PB_ER_5.AccessibleName = "12"
        Me.PB_ER_5.BackColor = System.Drawing.Color.Lavender
        Me.PB_ER_5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PB_ER_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB_ER_5.Location = New System.Drawing.Point(800, 126)
        Me.PB_ER_5.Name = "PB_ER_5"
        Me.PB_ER_5.Size = New System.Drawing.Size(80, 76)
        Me.PB_ER_5.TabIndex = 60
        Me.PB_ER_5.TabStop = False
        Me.PB_ER_5.Visible = False
        '
        'PB_ER_4
        '
        Me.PB_ER_4.AccessibleName = "11"
        Me.PB_ER_4.BackColor = System.Drawing.Color.Lavender
        Me.PB_ER_4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PB_ER_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB_ER_4.Location = New System.Drawing.Point(800, 201)
        Me.PB_ER_4.Name = "PB_ER_4"
        Me.PB_ER_4.Size = New System.Drawing.Size(80, 76)
        Me.PB_ER_4.TabIndex = 61
        Me.PB_ER_4.TabStop = False
        Me.PB_ER_4.Visible = False
        '
        'PB_ER_3
        '
        Me.PB_ER_3.AccessibleName = "10"
        Me.PB_ER_3.BackColor = System.Drawing.Color.Lavender
        Me.PB_ER_3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PB_ER_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB_ER_3.Location = New System.Drawing.Point(800, 276)
        Me.PB_ER_3.Name = "PB_ER_3"
        Me.PB_ER_3.Size = New System.Drawing.Size(80, 76)
        Me.PB_ER_3.TabIndex = 62
        Me.PB_ER_3.TabStop = False
        Me.PB_ER_3.Visible = False
        '
        'PB_ER_2
        '
        Me.PB_ER_2.AccessibleName = "9"
        Me.PB_ER_2.BackColor = System.Drawing.Color.Lavender
        Me.PB_ER_2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PB_ER_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB_ER_2.Location = New System.Drawing.Point(800, 351)
        Me.PB_ER_2.Name = "PB_ER_2"
        Me.PB_ER_2.Size = New System.Drawing.Size(80, 76)
        Me.PB_ER_2.TabIndex = 63
        Me.PB_ER_2.TabStop = False
        Me.PB_ER_2.Visible = False
        '
        'PB_ER_1
        '
        Me.PB_ER_1.AccessibleName = "8"
        Me.PB_ER_1.BackColor = System.Drawing.Color.Lavender
        Me.PB_ER_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PB_ER_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB_ER_1.Location = New System.Drawing.Point(800, 426)
        Me.PB_ER_1.Name = "PB_ER_1"
        Me.PB_ER_1.Size = New System.Drawing.Size(80, 76)
        Me.PB_ER_1.TabIndex = 64
        Me.PB_ER_1.TabStop = False
        '
        'PB_EP_61
        '
        Me.PB_EP_61.AccessibleName = "19"
        Me.PB_EP_61.BackColor = System.Drawing.Color.Lavender
        Me.PB_EP_61.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PB_EP_61.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB_EP_61.Location = New System.Drawing.Point(207, 51)
        Me.PB_EP_61.Name = "PB_EP_61"
        Me.PB_EP_61.Size = New System.Drawing.Size(80, 76)
        Me.PB_EP_61.TabIndex = 65
        Me.PB_EP_61.TabStop = False
        Me.PB_EP_61.Visible = False
        '
        'PB_EP_51
        '
        Me.PB_EP_51.AccessibleName = "18"
        Me.PB_EP_51.BackColor = System.Drawing.Color.Lavender
        Me.PB_EP_51.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PB_EP_51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB_EP_51.Location = New System.Drawing.Point(207, 126)
        Me.PB_EP_51.Name = "PB_EP_51"
        Me.PB_EP_51.Size = New System.Drawing.Size(80, 76)
        Me.PB_EP_51.TabIndex = 66
        Me.PB_EP_51.TabStop = False
        Me.PB_EP_51.Visible = False
        '
        'PB_EP_41
        '
        Me.PB_EP_41.AccessibleName = "17"
        Me.PB_EP_41.BackColor = System.Drawing.Color.Lavender
        Me.PB_EP_41.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PB_EP_41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB_EP_41.Location = New System.Drawing.Point(207, 201)
        Me.PB_EP_41.Name = "PB_EP_41"
        Me.PB_EP_41.Size = New System.Drawing.Size(80, 76)
        Me.PB_EP_41.TabIndex = 67
        Me.PB_EP_41.TabStop = False
        Me.PB_EP_41.Visible = False
        '
        'PB_EP_31
        '
        Me.PB_EP_31.AccessibleName = "16"
        Me.PB_EP_31.BackColor = System.Drawing.Color.Lavender
        Me.PB_EP_31.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PB_EP_31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB_EP_31.Location = New System.Drawing.Point(207, 276)
        Me.PB_EP_31.Name = "PB_EP_31"
        Me.PB_EP_31.Size = New System.Drawing.Size(80, 76)
        Me.PB_EP_31.TabIndex = 68
        Me.PB_EP_31.TabStop = False
        Me.PB_EP_31.Visible = False
        '
        'PB_EP_21
        '
        Me.PB_EP_21.AccessibleName = "15"
        Me.PB_EP_21.BackColor = System.Drawing.Color.Lavender
        Me.PB_EP_21.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PB_EP_21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB_EP_21.Location = New System.Drawing.Point(207, 351)
        Me.PB_EP_21.Name = "PB_EP_21"
        Me.PB_EP_21.Size = New System.Drawing.Size(80, 76)
        Me.PB_EP_21.TabIndex = 69
        Me.PB_EP_21.TabStop = False
        Me.PB_EP_21.Visible = False
        '
        'PB_EP_11
        '
        Me.PB_EP_11.AccessibleName = "14"
        Me.PB_EP_11.BackColor = System.Drawing.Color.Lavender
        Me.PB_EP_11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PB_EP_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB_EP_11.Location = New System.Drawing.Point(207, 426)
        Me.PB_EP_11.Name = "PB_EP_11"
        Me.PB_EP_11.Size = New System.Drawing.Size(80, 76)
        Me.PB_EP_11.TabIndex = 70
        Me.PB_EP_11.TabStop = False
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape3, Me.RectangleShape2, Me.RectangleShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(1056, 607)
        Me.ShapeContainer1.TabIndex = 155
        Me.ShapeContainer1.TabStop = False
        '
        'RectangleShape3
        '
        Me.RectangleShape3.BackColor = System.Drawing.Color.Black
        Me.RectangleShape3.BorderColor = System.Drawing.Color.Black
        Me.RectangleShape3.BorderWidth = 3
        Me.RectangleShape3.Location = New System.Drawing.Point(281, 517)
        Me.RectangleShape3.Name = "RectangleShape3"
        Me.RectangleShape3.Size = New System.Drawing.Size(81, 77)
        '
        'RectangleShape2
        '
        Me.RectangleShape2.BackColor = System.Drawing.Color.Black
        Me.RectangleShape2.BorderColor = System.Drawing.Color.Black
        Me.RectangleShape2.BorderWidth = 3
        Me.RectangleShape2.Location = New System.Drawing.Point(796, 34)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(81, 452)
        '
        'RectangleShape1
        '
        Me.RectangleShape1.BackColor = System.Drawing.Color.Black
        Me.RectangleShape1.BorderColor = System.Drawing.Color.Black
        Me.RectangleShape1.BorderWidth = 3
        Me.RectangleShape1.Location = New System.Drawing.Point(203, 34)
        Me.RectangleShape1.Name = "RectangleShape1"
        Me.RectangleShape1.Size = New System.Drawing.Size(239, 452)
        '
        'FrmConfGrafica
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.ClientSize = New System.Drawing.Size(1080, 635)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "FrmConfGrafica"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = "1"
        Me.Text = "Configurazione Grafica"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.TrackBar3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_EP_Z, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_EP_63, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_EP_53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_EP_43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_EP_33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_EP_23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_EP_13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_EP_62, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_EP_52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_EP_42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_EP_32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_EP_22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_EP_12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_SC_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_SC_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_SC_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_SC_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_SC_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_SC_6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_SC_7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_SC_8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_SC_9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_EV_6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_EV_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_EV_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_EV_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_EV_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_EV_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_MI_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_MI_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_MI_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_MI_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_MI_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_MI_6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_ER_6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_ER_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_ER_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_ER_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_ER_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_ER_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_EP_61, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_EP_51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_EP_41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_EP_31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_EP_21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_EP_11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
