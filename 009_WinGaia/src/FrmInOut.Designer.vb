Imports System.ComponentModel

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmInOut
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmInOut))
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.CheckBox62 = New System.Windows.Forms.CheckBox
        Me.CheckBox61 = New System.Windows.Forms.CheckBox
        Me.CheckBox60 = New System.Windows.Forms.CheckBox
        Me.CheckBox22 = New System.Windows.Forms.CheckBox
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.LabelC2 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.LabelC1 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Slabel0 = New System.Windows.Forms.Label
        Me.Slabel1 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.OG_0 = New System.Windows.Forms.CheckBox
        Me.OM_9 = New System.Windows.Forms.CheckBox
        Me.OM_10 = New System.Windows.Forms.CheckBox
        Me.OM_11 = New System.Windows.Forms.CheckBox
        Me.OM_12 = New System.Windows.Forms.CheckBox
        Me.OM_13 = New System.Windows.Forms.CheckBox
        Me.OM_14 = New System.Windows.Forms.CheckBox
        Me.OM_15 = New System.Windows.Forms.CheckBox
        Me.OM_0 = New System.Windows.Forms.CheckBox
        Me.OM_5 = New System.Windows.Forms.CheckBox
        Me.OM_6 = New System.Windows.Forms.CheckBox
        Me.OM_7 = New System.Windows.Forms.CheckBox
        Me.OM_8 = New System.Windows.Forms.CheckBox
        Me.OM_3 = New System.Windows.Forms.CheckBox
        Me.OM_4 = New System.Windows.Forms.CheckBox
        Me.OM_2 = New System.Windows.Forms.CheckBox
        Me.OM_1 = New System.Windows.Forms.CheckBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.OE_25 = New System.Windows.Forms.CheckBox
        Me.OE_26 = New System.Windows.Forms.CheckBox
        Me.OE_27 = New System.Windows.Forms.CheckBox
        Me.OE_28 = New System.Windows.Forms.CheckBox
        Me.OE_29 = New System.Windows.Forms.CheckBox
        Me.OE_30 = New System.Windows.Forms.CheckBox
        Me.OE_31 = New System.Windows.Forms.CheckBox
        Me.OE_16 = New System.Windows.Forms.CheckBox
        Me.OE_21 = New System.Windows.Forms.CheckBox
        Me.OE_22 = New System.Windows.Forms.CheckBox
        Me.OE_24 = New System.Windows.Forms.CheckBox
        Me.OE_19 = New System.Windows.Forms.CheckBox
        Me.OE_20 = New System.Windows.Forms.CheckBox
        Me.OE_18 = New System.Windows.Forms.CheckBox
        Me.OE_17 = New System.Windows.Forms.CheckBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.IG_22 = New System.Windows.Forms.CheckBox
        Me.IM_8 = New System.Windows.Forms.CheckBox
        Me.IM_9 = New System.Windows.Forms.CheckBox
        Me.IM_10 = New System.Windows.Forms.CheckBox
        Me.IM_11 = New System.Windows.Forms.CheckBox
        Me.IM_12 = New System.Windows.Forms.CheckBox
        Me.IM_7 = New System.Windows.Forms.CheckBox
        Me.IM_6 = New System.Windows.Forms.CheckBox
        Me.IM_5 = New System.Windows.Forms.CheckBox
        Me.IM_4 = New System.Windows.Forms.CheckBox
        Me.IM_3 = New System.Windows.Forms.CheckBox
        Me.IM_2 = New System.Windows.Forms.CheckBox
        Me.IM_1 = New System.Windows.Forms.CheckBox
        Me.IM_0 = New System.Windows.Forms.CheckBox
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.IE_31 = New System.Windows.Forms.CheckBox
        Me.IE_30 = New System.Windows.Forms.CheckBox
        Me.IE_29 = New System.Windows.Forms.CheckBox
        Me.IE_28 = New System.Windows.Forms.CheckBox
        Me.IE_27 = New System.Windows.Forms.CheckBox
        Me.IE_26 = New System.Windows.Forms.CheckBox
        Me.IE_25 = New System.Windows.Forms.CheckBox
        Me.IE_24 = New System.Windows.Forms.CheckBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.SuspendLayout()
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.FromArgb(CType(CType(185, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.ImageList1.Images.SetKeyName(0, "led-green-Off.gif")
        Me.ImageList1.Images.SetKeyName(1, "led-green.gif")
        '
        'Timer1
        '
        Me.Timer1.Interval = 1500
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox4.Controls.Add(Me.CheckBox62)
        Me.GroupBox4.Controls.Add(Me.CheckBox61)
        Me.GroupBox4.Controls.Add(Me.CheckBox60)
        Me.GroupBox4.Controls.Add(Me.CheckBox22)
        Me.GroupBox4.Location = New System.Drawing.Point(11, 404)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(390, 79)
        Me.GroupBox4.TabIndex = 11
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Tag = "7"
        Me.GroupBox4.Text = "Legenda"
        '
        'CheckBox62
        '
        Me.CheckBox62.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox62.AutoEllipsis = True
        Me.CheckBox62.BackColor = System.Drawing.SystemColors.Window
        Me.CheckBox62.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        Me.CheckBox62.ForeColor = System.Drawing.Color.Black
        Me.CheckBox62.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.CheckBox62.ImageIndex = 1
        Me.CheckBox62.ImageList = Me.ImageList1
        Me.CheckBox62.Location = New System.Drawing.Point(255, 42)
        Me.CheckBox62.Name = "CheckBox62"
        Me.CheckBox62.Size = New System.Drawing.Size(121, 24)
        Me.CheckBox62.TabIndex = 31
        Me.CheckBox62.Tag = "11"
        Me.CheckBox62.Text = "Uscita attiva"
        Me.CheckBox62.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.CheckBox62.UseVisualStyleBackColor = False
        '
        'CheckBox61
        '
        Me.CheckBox61.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox61.AutoEllipsis = True
        Me.CheckBox61.BackColor = System.Drawing.SystemColors.Window
        Me.CheckBox61.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        Me.CheckBox61.ForeColor = System.Drawing.Color.Black
        Me.CheckBox61.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.CheckBox61.ImageIndex = 0
        Me.CheckBox61.ImageList = Me.ImageList1
        Me.CheckBox61.Location = New System.Drawing.Point(255, 16)
        Me.CheckBox61.Name = "CheckBox61"
        Me.CheckBox61.Size = New System.Drawing.Size(121, 24)
        Me.CheckBox61.TabIndex = 30
        Me.CheckBox61.Tag = "10"
        Me.CheckBox61.Text = "Uscita non attiva"
        Me.CheckBox61.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.CheckBox61.UseVisualStyleBackColor = False
        '
        'CheckBox60
        '
        Me.CheckBox60.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox60.AutoCheck = False
        Me.CheckBox60.AutoEllipsis = True
        Me.CheckBox60.FlatAppearance.BorderSize = 0
        Me.CheckBox60.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox60.ForeColor = System.Drawing.Color.Black
        Me.CheckBox60.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.CheckBox60.ImageIndex = 1
        Me.CheckBox60.ImageList = Me.ImageList1
        Me.CheckBox60.Location = New System.Drawing.Point(9, 43)
        Me.CheckBox60.Name = "CheckBox60"
        Me.CheckBox60.Size = New System.Drawing.Size(115, 22)
        Me.CheckBox60.TabIndex = 20
        Me.CheckBox60.Tag = "9"
        Me.CheckBox60.Text = "Ingresso aperto"
        Me.CheckBox60.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.CheckBox60.UseVisualStyleBackColor = True
        '
        'CheckBox22
        '
        Me.CheckBox22.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox22.AutoCheck = False
        Me.CheckBox22.AutoEllipsis = True
        Me.CheckBox22.FlatAppearance.BorderSize = 0
        Me.CheckBox22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox22.ForeColor = System.Drawing.Color.Black
        Me.CheckBox22.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.CheckBox22.ImageIndex = 0
        Me.CheckBox22.ImageList = Me.ImageList1
        Me.CheckBox22.Location = New System.Drawing.Point(9, 17)
        Me.CheckBox22.Name = "CheckBox22"
        Me.CheckBox22.Size = New System.Drawing.Size(115, 22)
        Me.CheckBox22.TabIndex = 19
        Me.CheckBox22.Tag = "8"
        Me.CheckBox22.Text = "Ingresso chiuso"
        Me.CheckBox22.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.CheckBox22.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.LabelC2)
        Me.GroupBox5.Controls.Add(Me.Label6)
        Me.GroupBox5.Controls.Add(Me.LabelC1)
        Me.GroupBox5.Controls.Add(Me.Label3)
        Me.GroupBox5.Location = New System.Drawing.Point(227, 290)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(174, 110)
        Me.GroupBox5.TabIndex = 10
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Tag = "6"
        Me.GroupBox5.Text = "Sonde"
        '
        'LabelC2
        '
        Me.LabelC2.AutoEllipsis = True
        Me.LabelC2.BackColor = System.Drawing.Color.Black
        Me.LabelC2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelC2.ForeColor = System.Drawing.Color.Lime
        Me.LabelC2.Location = New System.Drawing.Point(112, 56)
        Me.LabelC2.Name = "LabelC2"
        Me.LabelC2.Size = New System.Drawing.Size(48, 17)
        Me.LabelC2.TabIndex = 3
        Me.LabelC2.Text = "--"
        Me.LabelC2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.AutoEllipsis = True
        Me.Label6.Location = New System.Drawing.Point(6, 58)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(99, 17)
        Me.Label6.TabIndex = 2
        Me.Label6.Tag = "13"
        Me.Label6.Text = "Caldaia 2 (°C)"
        '
        'LabelC1
        '
        Me.LabelC1.AutoEllipsis = True
        Me.LabelC1.BackColor = System.Drawing.Color.Black
        Me.LabelC1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelC1.ForeColor = System.Drawing.Color.Lime
        Me.LabelC1.Location = New System.Drawing.Point(112, 30)
        Me.LabelC1.Name = "LabelC1"
        Me.LabelC1.Size = New System.Drawing.Size(48, 17)
        Me.LabelC1.TabIndex = 1
        Me.LabelC1.Text = "--"
        Me.LabelC1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.AutoEllipsis = True
        Me.Label3.Location = New System.Drawing.Point(6, 32)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(99, 17)
        Me.Label3.TabIndex = 0
        Me.Label3.Tag = "12"
        Me.Label3.Text = "Caldaia 1 (°C)"
        '
        'Slabel0
        '
        Me.Slabel0.BackColor = System.Drawing.Color.Red
        Me.Slabel0.Location = New System.Drawing.Point(-49, 38)
        Me.Slabel0.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Slabel0.Name = "Slabel0"
        Me.Slabel0.Size = New System.Drawing.Size(59, 10)
        Me.Slabel0.TabIndex = 830
        Me.Slabel0.Visible = False
        '
        'Slabel1
        '
        Me.Slabel1.BackColor = System.Drawing.Color.Red
        Me.Slabel1.Location = New System.Drawing.Point(-44, 21)
        Me.Slabel1.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Slabel1.Name = "Slabel1"
        Me.Slabel1.Size = New System.Drawing.Size(54, 10)
        Me.Slabel1.TabIndex = 831
        Me.Slabel1.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.OG_0)
        Me.GroupBox1.Controls.Add(Me.OM_9)
        Me.GroupBox1.Controls.Add(Me.OM_10)
        Me.GroupBox1.Controls.Add(Me.OM_11)
        Me.GroupBox1.Controls.Add(Me.OM_12)
        Me.GroupBox1.Controls.Add(Me.OM_13)
        Me.GroupBox1.Controls.Add(Me.OM_14)
        Me.GroupBox1.Controls.Add(Me.OM_15)
        Me.GroupBox1.Controls.Add(Me.OM_0)
        Me.GroupBox1.Controls.Add(Me.OM_5)
        Me.GroupBox1.Controls.Add(Me.OM_6)
        Me.GroupBox1.Controls.Add(Me.OM_7)
        Me.GroupBox1.Controls.Add(Me.OM_8)
        Me.GroupBox1.Controls.Add(Me.OM_3)
        Me.GroupBox1.Controls.Add(Me.OM_4)
        Me.GroupBox1.Controls.Add(Me.OM_2)
        Me.GroupBox1.Controls.Add(Me.OM_1)
        Me.GroupBox1.Location = New System.Drawing.Point(407, 7)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(166, 476)
        Me.GroupBox1.TabIndex = 832
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Tag = "4"
        Me.GroupBox1.Text = "USCITE MASTER"
        '
        'OG_0
        '
        Me.OG_0.Appearance = System.Windows.Forms.Appearance.Button
        Me.OG_0.AutoEllipsis = True
        Me.OG_0.BackColor = System.Drawing.SystemColors.Window
        Me.OG_0.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        Me.OG_0.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.OG_0.ImageIndex = 0
        Me.OG_0.ImageList = Me.ImageList1
        Me.OG_0.Location = New System.Drawing.Point(14, 439)
        Me.OG_0.Name = "OG_0"
        Me.OG_0.Size = New System.Drawing.Size(138, 24)
        Me.OG_0.TabIndex = 19
        Me.OG_0.Tag = "52"
        Me.OG_0.Text = "Abilitazione G13"
        Me.OG_0.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.OG_0.UseVisualStyleBackColor = False
        '
        'OM_9
        '
        Me.OM_9.Appearance = System.Windows.Forms.Appearance.Button
        Me.OM_9.AutoEllipsis = True
        Me.OM_9.BackColor = System.Drawing.SystemColors.Window
        Me.OM_9.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        Me.OM_9.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.OM_9.ImageIndex = 0
        Me.OM_9.ImageList = Me.ImageList1
        Me.OM_9.Location = New System.Drawing.Point(14, 257)
        Me.OM_9.Name = "OM_9"
        Me.OM_9.Size = New System.Drawing.Size(138, 24)
        Me.OM_9.TabIndex = 18
        Me.OM_9.Tag = "45"
        Me.OM_9.Text = "OUT 3 : 3"
        Me.OM_9.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.OM_9.UseVisualStyleBackColor = False
        '
        'OM_10
        '
        Me.OM_10.Appearance = System.Windows.Forms.Appearance.Button
        Me.OM_10.AutoEllipsis = True
        Me.OM_10.BackColor = System.Drawing.SystemColors.Window
        Me.OM_10.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        Me.OM_10.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.OM_10.ImageIndex = 0
        Me.OM_10.ImageList = Me.ImageList1
        Me.OM_10.Location = New System.Drawing.Point(14, 283)
        Me.OM_10.Name = "OM_10"
        Me.OM_10.Size = New System.Drawing.Size(138, 24)
        Me.OM_10.TabIndex = 17
        Me.OM_10.Tag = "46"
        Me.OM_10.Text = "OUT 3 : 4"
        Me.OM_10.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.OM_10.UseVisualStyleBackColor = False
        '
        'OM_11
        '
        Me.OM_11.Appearance = System.Windows.Forms.Appearance.Button
        Me.OM_11.AutoEllipsis = True
        Me.OM_11.BackColor = System.Drawing.SystemColors.Window
        Me.OM_11.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        Me.OM_11.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.OM_11.ImageIndex = 0
        Me.OM_11.ImageList = Me.ImageList1
        Me.OM_11.Location = New System.Drawing.Point(14, 309)
        Me.OM_11.Name = "OM_11"
        Me.OM_11.Size = New System.Drawing.Size(138, 24)
        Me.OM_11.TabIndex = 16
        Me.OM_11.Tag = "47"
        Me.OM_11.Text = "OUT 3 : 5"
        Me.OM_11.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.OM_11.UseVisualStyleBackColor = False
        '
        'OM_12
        '
        Me.OM_12.Appearance = System.Windows.Forms.Appearance.Button
        Me.OM_12.AutoEllipsis = True
        Me.OM_12.BackColor = System.Drawing.SystemColors.Window
        Me.OM_12.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        Me.OM_12.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.OM_12.ImageIndex = 0
        Me.OM_12.ImageList = Me.ImageList1
        Me.OM_12.Location = New System.Drawing.Point(14, 335)
        Me.OM_12.Name = "OM_12"
        Me.OM_12.Size = New System.Drawing.Size(138, 24)
        Me.OM_12.TabIndex = 15
        Me.OM_12.Tag = "48"
        Me.OM_12.Text = "OUT 3 : 6"
        Me.OM_12.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.OM_12.UseVisualStyleBackColor = False
        '
        'OM_13
        '
        Me.OM_13.Appearance = System.Windows.Forms.Appearance.Button
        Me.OM_13.AutoEllipsis = True
        Me.OM_13.BackColor = System.Drawing.SystemColors.Window
        Me.OM_13.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        Me.OM_13.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.OM_13.ImageIndex = 0
        Me.OM_13.ImageList = Me.ImageList1
        Me.OM_13.Location = New System.Drawing.Point(14, 361)
        Me.OM_13.Name = "OM_13"
        Me.OM_13.Size = New System.Drawing.Size(138, 24)
        Me.OM_13.TabIndex = 14
        Me.OM_13.Tag = "49"
        Me.OM_13.Text = "OUT 3 : 7"
        Me.OM_13.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.OM_13.UseVisualStyleBackColor = False
        '
        'OM_14
        '
        Me.OM_14.Appearance = System.Windows.Forms.Appearance.Button
        Me.OM_14.AutoEllipsis = True
        Me.OM_14.BackColor = System.Drawing.SystemColors.Window
        Me.OM_14.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        Me.OM_14.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.OM_14.ImageIndex = 0
        Me.OM_14.ImageList = Me.ImageList1
        Me.OM_14.Location = New System.Drawing.Point(14, 387)
        Me.OM_14.Name = "OM_14"
        Me.OM_14.Size = New System.Drawing.Size(138, 24)
        Me.OM_14.TabIndex = 13
        Me.OM_14.Tag = "50"
        Me.OM_14.Text = "OUT 4"
        Me.OM_14.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.OM_14.UseVisualStyleBackColor = False
        '
        'OM_15
        '
        Me.OM_15.Appearance = System.Windows.Forms.Appearance.Button
        Me.OM_15.AutoEllipsis = True
        Me.OM_15.BackColor = System.Drawing.SystemColors.Window
        Me.OM_15.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        Me.OM_15.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.OM_15.ImageIndex = 0
        Me.OM_15.ImageList = Me.ImageList1
        Me.OM_15.Location = New System.Drawing.Point(14, 413)
        Me.OM_15.Name = "OM_15"
        Me.OM_15.Size = New System.Drawing.Size(138, 24)
        Me.OM_15.TabIndex = 12
        Me.OM_15.Tag = "51"
        Me.OM_15.Text = "OUT 1"
        Me.OM_15.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.OM_15.UseVisualStyleBackColor = False
        '
        'OM_0
        '
        Me.OM_0.Appearance = System.Windows.Forms.Appearance.Button
        Me.OM_0.AutoEllipsis = True
        Me.OM_0.BackColor = System.Drawing.SystemColors.Window
        Me.OM_0.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        Me.OM_0.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.OM_0.ImageIndex = 0
        Me.OM_0.ImageList = Me.ImageList1
        Me.OM_0.Location = New System.Drawing.Point(14, 23)
        Me.OM_0.Name = "OM_0"
        Me.OM_0.Size = New System.Drawing.Size(138, 24)
        Me.OM_0.TabIndex = 11
        Me.OM_0.Tag = "36"
        Me.OM_0.Text = "OUT 2 : 2"
        Me.OM_0.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.OM_0.UseVisualStyleBackColor = False
        '
        'OM_5
        '
        Me.OM_5.Appearance = System.Windows.Forms.Appearance.Button
        Me.OM_5.AutoEllipsis = True
        Me.OM_5.BackColor = System.Drawing.SystemColors.Window
        Me.OM_5.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        Me.OM_5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.OM_5.ImageIndex = 0
        Me.OM_5.ImageList = Me.ImageList1
        Me.OM_5.Location = New System.Drawing.Point(14, 179)
        Me.OM_5.Name = "OM_5"
        Me.OM_5.Size = New System.Drawing.Size(138, 24)
        Me.OM_5.TabIndex = 10
        Me.OM_5.Tag = "41"
        Me.OM_5.Text = "OUT 2 : 9"
        Me.OM_5.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.OM_5.UseVisualStyleBackColor = False
        '
        'OM_6
        '
        Me.OM_6.Appearance = System.Windows.Forms.Appearance.Button
        Me.OM_6.AutoCheck = False
        Me.OM_6.AutoEllipsis = True
        Me.OM_6.BackColor = System.Drawing.SystemColors.Window
        Me.OM_6.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        Me.OM_6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.OM_6.ImageIndex = 0
        Me.OM_6.ImageList = Me.ImageList1
        Me.OM_6.Location = New System.Drawing.Point(14, 49)
        Me.OM_6.Name = "OM_6"
        Me.OM_6.Size = New System.Drawing.Size(138, 24)
        Me.OM_6.TabIndex = 9
        Me.OM_6.Tag = "42"
        Me.OM_6.Text = "OUT 2 : 2 freno"
        Me.OM_6.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.OM_6.UseVisualStyleBackColor = False
        '
        'OM_7
        '
        Me.OM_7.Appearance = System.Windows.Forms.Appearance.Button
        Me.OM_7.AutoEllipsis = True
        Me.OM_7.BackColor = System.Drawing.SystemColors.Window
        Me.OM_7.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        Me.OM_7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.OM_7.ImageIndex = 0
        Me.OM_7.ImageList = Me.ImageList1
        Me.OM_7.Location = New System.Drawing.Point(14, 205)
        Me.OM_7.Name = "OM_7"
        Me.OM_7.Size = New System.Drawing.Size(138, 24)
        Me.OM_7.TabIndex = 8
        Me.OM_7.Tag = "43"
        Me.OM_7.Text = "OUT 5"
        Me.OM_7.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.OM_7.UseVisualStyleBackColor = False
        '
        'OM_8
        '
        Me.OM_8.Appearance = System.Windows.Forms.Appearance.Button
        Me.OM_8.AutoEllipsis = True
        Me.OM_8.BackColor = System.Drawing.SystemColors.Window
        Me.OM_8.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        Me.OM_8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.OM_8.ImageIndex = 0
        Me.OM_8.ImageList = Me.ImageList1
        Me.OM_8.Location = New System.Drawing.Point(14, 231)
        Me.OM_8.Name = "OM_8"
        Me.OM_8.Size = New System.Drawing.Size(138, 24)
        Me.OM_8.TabIndex = 7
        Me.OM_8.Tag = "44"
        Me.OM_8.Text = "OUT 3 : 2"
        Me.OM_8.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.OM_8.UseVisualStyleBackColor = False
        '
        'OM_3
        '
        Me.OM_3.Appearance = System.Windows.Forms.Appearance.Button
        Me.OM_3.AutoEllipsis = True
        Me.OM_3.BackColor = System.Drawing.SystemColors.Window
        Me.OM_3.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        Me.OM_3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.OM_3.ImageIndex = 0
        Me.OM_3.ImageList = Me.ImageList1
        Me.OM_3.Location = New System.Drawing.Point(14, 127)
        Me.OM_3.Name = "OM_3"
        Me.OM_3.Size = New System.Drawing.Size(138, 24)
        Me.OM_3.TabIndex = 6
        Me.OM_3.Tag = "39"
        Me.OM_3.Text = "OUT 2 : 7"
        Me.OM_3.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.OM_3.UseVisualStyleBackColor = False
        '
        'OM_4
        '
        Me.OM_4.Appearance = System.Windows.Forms.Appearance.Button
        Me.OM_4.AutoEllipsis = True
        Me.OM_4.BackColor = System.Drawing.SystemColors.Window
        Me.OM_4.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        Me.OM_4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.OM_4.ImageIndex = 0
        Me.OM_4.ImageList = Me.ImageList1
        Me.OM_4.Location = New System.Drawing.Point(14, 153)
        Me.OM_4.Name = "OM_4"
        Me.OM_4.Size = New System.Drawing.Size(138, 24)
        Me.OM_4.TabIndex = 5
        Me.OM_4.Tag = "40"
        Me.OM_4.Text = "OUT 2 : 8"
        Me.OM_4.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.OM_4.UseVisualStyleBackColor = False
        '
        'OM_2
        '
        Me.OM_2.Appearance = System.Windows.Forms.Appearance.Button
        Me.OM_2.AutoEllipsis = True
        Me.OM_2.BackColor = System.Drawing.SystemColors.Window
        Me.OM_2.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        Me.OM_2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.OM_2.ImageIndex = 0
        Me.OM_2.ImageList = Me.ImageList1
        Me.OM_2.Location = New System.Drawing.Point(14, 101)
        Me.OM_2.Name = "OM_2"
        Me.OM_2.Size = New System.Drawing.Size(138, 24)
        Me.OM_2.TabIndex = 4
        Me.OM_2.Tag = "38"
        Me.OM_2.Text = "OUT 2 : 4"
        Me.OM_2.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.OM_2.UseVisualStyleBackColor = False
        '
        'OM_1
        '
        Me.OM_1.Appearance = System.Windows.Forms.Appearance.Button
        Me.OM_1.AutoEllipsis = True
        Me.OM_1.BackColor = System.Drawing.SystemColors.Window
        Me.OM_1.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        Me.OM_1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.OM_1.ImageIndex = 0
        Me.OM_1.ImageList = Me.ImageList1
        Me.OM_1.Location = New System.Drawing.Point(14, 75)
        Me.OM_1.Name = "OM_1"
        Me.OM_1.Size = New System.Drawing.Size(138, 24)
        Me.OM_1.TabIndex = 3
        Me.OM_1.Tag = "37"
        Me.OM_1.Text = "OUT 2 : 3"
        Me.OM_1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.OM_1.UseVisualStyleBackColor = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.OE_25)
        Me.GroupBox2.Controls.Add(Me.OE_26)
        Me.GroupBox2.Controls.Add(Me.OE_27)
        Me.GroupBox2.Controls.Add(Me.OE_28)
        Me.GroupBox2.Controls.Add(Me.OE_29)
        Me.GroupBox2.Controls.Add(Me.OE_30)
        Me.GroupBox2.Controls.Add(Me.OE_31)
        Me.GroupBox2.Controls.Add(Me.OE_16)
        Me.GroupBox2.Controls.Add(Me.OE_21)
        Me.GroupBox2.Controls.Add(Me.OE_22)
        Me.GroupBox2.Controls.Add(Me.OE_24)
        Me.GroupBox2.Controls.Add(Me.OE_19)
        Me.GroupBox2.Controls.Add(Me.OE_20)
        Me.GroupBox2.Controls.Add(Me.OE_18)
        Me.GroupBox2.Controls.Add(Me.OE_17)
        Me.GroupBox2.Location = New System.Drawing.Point(579, 7)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(166, 422)
        Me.GroupBox2.TabIndex = 833
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Tag = "5"
        Me.GroupBox2.Text = "USCITE ESPANSIONE"
        '
        'OE_25
        '
        Me.OE_25.Appearance = System.Windows.Forms.Appearance.Button
        Me.OE_25.AutoEllipsis = True
        Me.OE_25.BackColor = System.Drawing.SystemColors.Window
        Me.OE_25.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        Me.OE_25.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.OE_25.ImageIndex = 0
        Me.OE_25.ImageList = Me.ImageList1
        Me.OE_25.Location = New System.Drawing.Point(14, 231)
        Me.OE_25.Name = "OE_25"
        Me.OE_25.Size = New System.Drawing.Size(138, 24)
        Me.OE_25.TabIndex = 18
        Me.OE_25.Tag = "61"
        Me.OE_25.Text = "OUT 6 : 5"
        Me.OE_25.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.OE_25.UseVisualStyleBackColor = False
        '
        'OE_26
        '
        Me.OE_26.Appearance = System.Windows.Forms.Appearance.Button
        Me.OE_26.AutoEllipsis = True
        Me.OE_26.BackColor = System.Drawing.SystemColors.Window
        Me.OE_26.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        Me.OE_26.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.OE_26.ImageIndex = 0
        Me.OE_26.ImageList = Me.ImageList1
        Me.OE_26.Location = New System.Drawing.Point(14, 257)
        Me.OE_26.Name = "OE_26"
        Me.OE_26.Size = New System.Drawing.Size(138, 24)
        Me.OE_26.TabIndex = 17
        Me.OE_26.Tag = "62"
        Me.OE_26.Text = "OUT 7 : 6"
        Me.OE_26.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.OE_26.UseVisualStyleBackColor = False
        '
        'OE_27
        '
        Me.OE_27.Appearance = System.Windows.Forms.Appearance.Button
        Me.OE_27.AutoEllipsis = True
        Me.OE_27.BackColor = System.Drawing.SystemColors.Window
        Me.OE_27.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        Me.OE_27.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.OE_27.ImageIndex = 0
        Me.OE_27.ImageList = Me.ImageList1
        Me.OE_27.Location = New System.Drawing.Point(14, 283)
        Me.OE_27.Name = "OE_27"
        Me.OE_27.Size = New System.Drawing.Size(138, 24)
        Me.OE_27.TabIndex = 16
        Me.OE_27.Tag = "63"
        Me.OE_27.Text = "OUT 7 : 5"
        Me.OE_27.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.OE_27.UseVisualStyleBackColor = False
        '
        'OE_28
        '
        Me.OE_28.Appearance = System.Windows.Forms.Appearance.Button
        Me.OE_28.AutoEllipsis = True
        Me.OE_28.BackColor = System.Drawing.SystemColors.Window
        Me.OE_28.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        Me.OE_28.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.OE_28.ImageIndex = 0
        Me.OE_28.ImageList = Me.ImageList1
        Me.OE_28.Location = New System.Drawing.Point(14, 309)
        Me.OE_28.Name = "OE_28"
        Me.OE_28.Size = New System.Drawing.Size(138, 24)
        Me.OE_28.TabIndex = 15
        Me.OE_28.Tag = "64"
        Me.OE_28.Text = "OUT 7 : 3"
        Me.OE_28.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.OE_28.UseVisualStyleBackColor = False
        '
        'OE_29
        '
        Me.OE_29.Appearance = System.Windows.Forms.Appearance.Button
        Me.OE_29.AutoEllipsis = True
        Me.OE_29.BackColor = System.Drawing.SystemColors.Window
        Me.OE_29.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        Me.OE_29.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.OE_29.ImageIndex = 0
        Me.OE_29.ImageList = Me.ImageList1
        Me.OE_29.Location = New System.Drawing.Point(14, 335)
        Me.OE_29.Name = "OE_29"
        Me.OE_29.Size = New System.Drawing.Size(138, 24)
        Me.OE_29.TabIndex = 14
        Me.OE_29.Tag = "65"
        Me.OE_29.Text = "OUT 7 : 4"
        Me.OE_29.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.OE_29.UseVisualStyleBackColor = False
        '
        'OE_30
        '
        Me.OE_30.Appearance = System.Windows.Forms.Appearance.Button
        Me.OE_30.AutoEllipsis = True
        Me.OE_30.BackColor = System.Drawing.SystemColors.Window
        Me.OE_30.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        Me.OE_30.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.OE_30.ImageIndex = 0
        Me.OE_30.ImageList = Me.ImageList1
        Me.OE_30.Location = New System.Drawing.Point(14, 361)
        Me.OE_30.Name = "OE_30"
        Me.OE_30.Size = New System.Drawing.Size(138, 24)
        Me.OE_30.TabIndex = 13
        Me.OE_30.Tag = "66"
        Me.OE_30.Text = "OUT 7 : 2"
        Me.OE_30.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.OE_30.UseVisualStyleBackColor = False
        '
        'OE_31
        '
        Me.OE_31.Appearance = System.Windows.Forms.Appearance.Button
        Me.OE_31.AutoEllipsis = True
        Me.OE_31.BackColor = System.Drawing.SystemColors.Window
        Me.OE_31.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        Me.OE_31.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.OE_31.ImageIndex = 0
        Me.OE_31.ImageList = Me.ImageList1
        Me.OE_31.Location = New System.Drawing.Point(14, 387)
        Me.OE_31.Name = "OE_31"
        Me.OE_31.Size = New System.Drawing.Size(138, 24)
        Me.OE_31.TabIndex = 12
        Me.OE_31.Tag = "67"
        Me.OE_31.Text = "OUT 7 : 7"
        Me.OE_31.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.OE_31.UseVisualStyleBackColor = False
        '
        'OE_16
        '
        Me.OE_16.Appearance = System.Windows.Forms.Appearance.Button
        Me.OE_16.AutoEllipsis = True
        Me.OE_16.BackColor = System.Drawing.SystemColors.Window
        Me.OE_16.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        Me.OE_16.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.OE_16.ImageIndex = 0
        Me.OE_16.ImageList = Me.ImageList1
        Me.OE_16.Location = New System.Drawing.Point(14, 23)
        Me.OE_16.Name = "OE_16"
        Me.OE_16.Size = New System.Drawing.Size(138, 24)
        Me.OE_16.TabIndex = 11
        Me.OE_16.Tag = "53"
        Me.OE_16.Text = "OUT 6 : 2"
        Me.OE_16.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.OE_16.UseVisualStyleBackColor = False
        '
        'OE_21
        '
        Me.OE_21.Appearance = System.Windows.Forms.Appearance.Button
        Me.OE_21.AutoEllipsis = True
        Me.OE_21.BackColor = System.Drawing.SystemColors.Window
        Me.OE_21.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        Me.OE_21.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.OE_21.ImageIndex = 0
        Me.OE_21.ImageList = Me.ImageList1
        Me.OE_21.Location = New System.Drawing.Point(14, 153)
        Me.OE_21.Name = "OE_21"
        Me.OE_21.Size = New System.Drawing.Size(138, 24)
        Me.OE_21.TabIndex = 10
        Me.OE_21.Tag = "58"
        Me.OE_21.Text = "OUT 6 : 9"
        Me.OE_21.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.OE_21.UseVisualStyleBackColor = False
        '
        'OE_22
        '
        Me.OE_22.Appearance = System.Windows.Forms.Appearance.Button
        Me.OE_22.AutoEllipsis = True
        Me.OE_22.BackColor = System.Drawing.SystemColors.Window
        Me.OE_22.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        Me.OE_22.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.OE_22.ImageIndex = 0
        Me.OE_22.ImageList = Me.ImageList1
        Me.OE_22.Location = New System.Drawing.Point(14, 179)
        Me.OE_22.Name = "OE_22"
        Me.OE_22.Size = New System.Drawing.Size(138, 24)
        Me.OE_22.TabIndex = 9
        Me.OE_22.Tag = "59"
        Me.OE_22.Text = "HEAT"
        Me.OE_22.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.OE_22.UseVisualStyleBackColor = False
        '
        'OE_24
        '
        Me.OE_24.Appearance = System.Windows.Forms.Appearance.Button
        Me.OE_24.AutoEllipsis = True
        Me.OE_24.BackColor = System.Drawing.SystemColors.Window
        Me.OE_24.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        Me.OE_24.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.OE_24.ImageIndex = 0
        Me.OE_24.ImageList = Me.ImageList1
        Me.OE_24.Location = New System.Drawing.Point(14, 205)
        Me.OE_24.Name = "OE_24"
        Me.OE_24.Size = New System.Drawing.Size(138, 24)
        Me.OE_24.TabIndex = 7
        Me.OE_24.Tag = "60"
        Me.OE_24.Text = "OUT 6 : 4"
        Me.OE_24.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.OE_24.UseVisualStyleBackColor = False
        '
        'OE_19
        '
        Me.OE_19.Appearance = System.Windows.Forms.Appearance.Button
        Me.OE_19.AutoEllipsis = True
        Me.OE_19.BackColor = System.Drawing.SystemColors.Window
        Me.OE_19.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        Me.OE_19.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.OE_19.ImageIndex = 0
        Me.OE_19.ImageList = Me.ImageList1
        Me.OE_19.Location = New System.Drawing.Point(14, 101)
        Me.OE_19.Name = "OE_19"
        Me.OE_19.Size = New System.Drawing.Size(138, 24)
        Me.OE_19.TabIndex = 6
        Me.OE_19.Tag = "56"
        Me.OE_19.Text = "OUT 6 : 7"
        Me.OE_19.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.OE_19.UseVisualStyleBackColor = False
        '
        'OE_20
        '
        Me.OE_20.Appearance = System.Windows.Forms.Appearance.Button
        Me.OE_20.AutoEllipsis = True
        Me.OE_20.BackColor = System.Drawing.SystemColors.Window
        Me.OE_20.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        Me.OE_20.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.OE_20.ImageIndex = 0
        Me.OE_20.ImageList = Me.ImageList1
        Me.OE_20.Location = New System.Drawing.Point(14, 127)
        Me.OE_20.Name = "OE_20"
        Me.OE_20.Size = New System.Drawing.Size(138, 24)
        Me.OE_20.TabIndex = 5
        Me.OE_20.Tag = "57"
        Me.OE_20.Text = "OUT 6 : 8"
        Me.OE_20.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.OE_20.UseVisualStyleBackColor = False
        '
        'OE_18
        '
        Me.OE_18.Appearance = System.Windows.Forms.Appearance.Button
        Me.OE_18.AutoEllipsis = True
        Me.OE_18.BackColor = System.Drawing.SystemColors.Window
        Me.OE_18.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        Me.OE_18.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.OE_18.ImageIndex = 0
        Me.OE_18.ImageList = Me.ImageList1
        Me.OE_18.Location = New System.Drawing.Point(14, 75)
        Me.OE_18.Name = "OE_18"
        Me.OE_18.Size = New System.Drawing.Size(138, 24)
        Me.OE_18.TabIndex = 4
        Me.OE_18.Tag = "55"
        Me.OE_18.Text = "OUT 6 : 6"
        Me.OE_18.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.OE_18.UseVisualStyleBackColor = False
        '
        'OE_17
        '
        Me.OE_17.Appearance = System.Windows.Forms.Appearance.Button
        Me.OE_17.AutoEllipsis = True
        Me.OE_17.BackColor = System.Drawing.SystemColors.Window
        Me.OE_17.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        Me.OE_17.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.OE_17.ImageIndex = 0
        Me.OE_17.ImageList = Me.ImageList1
        Me.OE_17.Location = New System.Drawing.Point(14, 49)
        Me.OE_17.Name = "OE_17"
        Me.OE_17.Size = New System.Drawing.Size(138, 24)
        Me.OE_17.TabIndex = 3
        Me.OE_17.Tag = "54"
        Me.OE_17.Text = "OUT 6 : 3"
        Me.OE_17.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.OE_17.UseVisualStyleBackColor = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.IG_22)
        Me.GroupBox3.Controls.Add(Me.IM_8)
        Me.GroupBox3.Controls.Add(Me.IM_9)
        Me.GroupBox3.Controls.Add(Me.IM_10)
        Me.GroupBox3.Controls.Add(Me.IM_11)
        Me.GroupBox3.Controls.Add(Me.IM_12)
        Me.GroupBox3.Controls.Add(Me.IM_7)
        Me.GroupBox3.Controls.Add(Me.IM_6)
        Me.GroupBox3.Controls.Add(Me.IM_5)
        Me.GroupBox3.Controls.Add(Me.IM_4)
        Me.GroupBox3.Controls.Add(Me.IM_3)
        Me.GroupBox3.Controls.Add(Me.IM_2)
        Me.GroupBox3.Controls.Add(Me.IM_1)
        Me.GroupBox3.Controls.Add(Me.IM_0)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(11, 7)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(210, 393)
        Me.GroupBox3.TabIndex = 834
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Tag = "2"
        Me.GroupBox3.Text = "INGRESSI MASTER"
        '
        'IG_22
        '
        Me.IG_22.Appearance = System.Windows.Forms.Appearance.Button
        Me.IG_22.AutoCheck = False
        Me.IG_22.AutoEllipsis = True
        Me.IG_22.FlatAppearance.BorderSize = 0
        Me.IG_22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.IG_22.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.IG_22.ImageIndex = 0
        Me.IG_22.ImageList = Me.ImageList1
        Me.IG_22.Location = New System.Drawing.Point(9, 362)
        Me.IG_22.Name = "IG_22"
        Me.IG_22.Size = New System.Drawing.Size(194, 22)
        Me.IG_22.TabIndex = 29
        Me.IG_22.Tag = "27"
        Me.IG_22.Text = " IN COIN/CUP :2"
        Me.IG_22.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.IG_22.UseVisualStyleBackColor = True
        '
        'IM_8
        '
        Me.IM_8.Appearance = System.Windows.Forms.Appearance.Button
        Me.IM_8.AutoCheck = False
        Me.IM_8.AutoEllipsis = True
        Me.IM_8.FlatAppearance.BorderSize = 0
        Me.IM_8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.IM_8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.IM_8.ImageIndex = 0
        Me.IM_8.ImageList = Me.ImageList1
        Me.IM_8.Location = New System.Drawing.Point(9, 232)
        Me.IM_8.Name = "IM_8"
        Me.IM_8.Size = New System.Drawing.Size(194, 22)
        Me.IM_8.TabIndex = 28
        Me.IM_8.Tag = "22"
        Me.IM_8.Text = " Seriale collegata"
        Me.IM_8.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.IM_8.UseVisualStyleBackColor = True
        '
        'IM_9
        '
        Me.IM_9.Appearance = System.Windows.Forms.Appearance.Button
        Me.IM_9.AutoCheck = False
        Me.IM_9.AutoEllipsis = True
        Me.IM_9.FlatAppearance.BorderSize = 0
        Me.IM_9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.IM_9.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.IM_9.ImageIndex = 0
        Me.IM_9.ImageList = Me.ImageList1
        Me.IM_9.Location = New System.Drawing.Point(9, 258)
        Me.IM_9.Name = "IM_9"
        Me.IM_9.Size = New System.Drawing.Size(194, 22)
        Me.IM_9.TabIndex = 27
        Me.IM_9.Tag = "23"
        Me.IM_9.Text = " IrDA"
        Me.IM_9.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.IM_9.UseVisualStyleBackColor = True
        '
        'IM_10
        '
        Me.IM_10.Appearance = System.Windows.Forms.Appearance.Button
        Me.IM_10.AutoCheck = False
        Me.IM_10.AutoEllipsis = True
        Me.IM_10.FlatAppearance.BorderSize = 0
        Me.IM_10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.IM_10.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.IM_10.ImageIndex = 0
        Me.IM_10.ImageList = Me.ImageList1
        Me.IM_10.Location = New System.Drawing.Point(9, 284)
        Me.IM_10.Name = "IM_10"
        Me.IM_10.Size = New System.Drawing.Size(194, 22)
        Me.IM_10.TabIndex = 26
        Me.IM_10.Tag = "24"
        Me.IM_10.Text = " GSM 1 =0 ring"
        Me.IM_10.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.IM_10.UseVisualStyleBackColor = True
        '
        'IM_11
        '
        Me.IM_11.Appearance = System.Windows.Forms.Appearance.Button
        Me.IM_11.AutoCheck = False
        Me.IM_11.AutoEllipsis = True
        Me.IM_11.FlatAppearance.BorderSize = 0
        Me.IM_11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.IM_11.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.IM_11.ImageIndex = 0
        Me.IM_11.ImageList = Me.ImageList1
        Me.IM_11.Location = New System.Drawing.Point(9, 310)
        Me.IM_11.Name = "IM_11"
        Me.IM_11.Size = New System.Drawing.Size(194, 22)
        Me.IM_11.TabIndex = 25
        Me.IM_11.Tag = "25"
        Me.IM_11.Text = " GSM 2 =0 connesso "
        Me.IM_11.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.IM_11.UseVisualStyleBackColor = True
        '
        'IM_12
        '
        Me.IM_12.Appearance = System.Windows.Forms.Appearance.Button
        Me.IM_12.AutoCheck = False
        Me.IM_12.AutoEllipsis = True
        Me.IM_12.FlatAppearance.BorderSize = 0
        Me.IM_12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.IM_12.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.IM_12.ImageIndex = 0
        Me.IM_12.ImageList = Me.ImageList1
        Me.IM_12.Location = New System.Drawing.Point(9, 336)
        Me.IM_12.Name = "IM_12"
        Me.IM_12.Size = New System.Drawing.Size(194, 22)
        Me.IM_12.TabIndex = 24
        Me.IM_12.Tag = "26"
        Me.IM_12.Text = " GSM 3 CTS (0=ok, 1=busy)"
        Me.IM_12.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.IM_12.UseVisualStyleBackColor = True
        '
        'IM_7
        '
        Me.IM_7.Appearance = System.Windows.Forms.Appearance.Button
        Me.IM_7.AutoCheck = False
        Me.IM_7.AutoEllipsis = True
        Me.IM_7.FlatAppearance.BorderSize = 0
        Me.IM_7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.IM_7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.IM_7.ImageIndex = 0
        Me.IM_7.ImageList = Me.ImageList1
        Me.IM_7.Location = New System.Drawing.Point(9, 206)
        Me.IM_7.Name = "IM_7"
        Me.IM_7.Size = New System.Drawing.Size(194, 22)
        Me.IM_7.TabIndex = 23
        Me.IM_7.Tag = "21"
        Me.IM_7.Text = " POT"
        Me.IM_7.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.IM_7.UseVisualStyleBackColor = True
        '
        'IM_6
        '
        Me.IM_6.Appearance = System.Windows.Forms.Appearance.Button
        Me.IM_6.AutoCheck = False
        Me.IM_6.AutoEllipsis = True
        Me.IM_6.FlatAppearance.BorderSize = 0
        Me.IM_6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.IM_6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.IM_6.ImageIndex = 0
        Me.IM_6.ImageList = Me.ImageList1
        Me.IM_6.Location = New System.Drawing.Point(9, 180)
        Me.IM_6.Name = "IM_6"
        Me.IM_6.Size = New System.Drawing.Size(194, 22)
        Me.IM_6.TabIndex = 22
        Me.IM_6.Tag = "20"
        Me.IM_6.Text = " FREE"
        Me.IM_6.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.IM_6.UseVisualStyleBackColor = True
        '
        'IM_5
        '
        Me.IM_5.Appearance = System.Windows.Forms.Appearance.Button
        Me.IM_5.AutoCheck = False
        Me.IM_5.AutoEllipsis = True
        Me.IM_5.FlatAppearance.BorderSize = 0
        Me.IM_5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.IM_5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.IM_5.ImageIndex = 0
        Me.IM_5.ImageList = Me.ImageList1
        Me.IM_5.Location = New System.Drawing.Point(9, 154)
        Me.IM_5.Name = "IM_5"
        Me.IM_5.Size = New System.Drawing.Size(194, 22)
        Me.IM_5.TabIndex = 21
        Me.IM_5.Tag = "19"
        Me.IM_5.Text = " IN 2 : 9"
        Me.IM_5.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.IM_5.UseVisualStyleBackColor = True
        '
        'IM_4
        '
        Me.IM_4.Appearance = System.Windows.Forms.Appearance.Button
        Me.IM_4.AutoCheck = False
        Me.IM_4.AutoEllipsis = True
        Me.IM_4.FlatAppearance.BorderSize = 0
        Me.IM_4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.IM_4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.IM_4.ImageIndex = 0
        Me.IM_4.ImageList = Me.ImageList1
        Me.IM_4.Location = New System.Drawing.Point(9, 128)
        Me.IM_4.Name = "IM_4"
        Me.IM_4.Size = New System.Drawing.Size(194, 22)
        Me.IM_4.TabIndex = 20
        Me.IM_4.Tag = "18"
        Me.IM_4.Text = " IN 2 : 8"
        Me.IM_4.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.IM_4.UseVisualStyleBackColor = True
        '
        'IM_3
        '
        Me.IM_3.Appearance = System.Windows.Forms.Appearance.Button
        Me.IM_3.AutoCheck = False
        Me.IM_3.AutoEllipsis = True
        Me.IM_3.FlatAppearance.BorderSize = 0
        Me.IM_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.IM_3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.IM_3.ImageIndex = 0
        Me.IM_3.ImageList = Me.ImageList1
        Me.IM_3.Location = New System.Drawing.Point(9, 102)
        Me.IM_3.Name = "IM_3"
        Me.IM_3.Size = New System.Drawing.Size(194, 22)
        Me.IM_3.TabIndex = 19
        Me.IM_3.Tag = "17"
        Me.IM_3.Text = " IN 2 : 7"
        Me.IM_3.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.IM_3.UseVisualStyleBackColor = True
        '
        'IM_2
        '
        Me.IM_2.Appearance = System.Windows.Forms.Appearance.Button
        Me.IM_2.AutoCheck = False
        Me.IM_2.AutoEllipsis = True
        Me.IM_2.FlatAppearance.BorderSize = 0
        Me.IM_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.IM_2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.IM_2.ImageIndex = 0
        Me.IM_2.ImageList = Me.ImageList1
        Me.IM_2.Location = New System.Drawing.Point(9, 76)
        Me.IM_2.Name = "IM_2"
        Me.IM_2.Size = New System.Drawing.Size(194, 22)
        Me.IM_2.TabIndex = 18
        Me.IM_2.Tag = "16"
        Me.IM_2.Text = " IN 2 : 6"
        Me.IM_2.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.IM_2.UseVisualStyleBackColor = True
        '
        'IM_1
        '
        Me.IM_1.Appearance = System.Windows.Forms.Appearance.Button
        Me.IM_1.AutoCheck = False
        Me.IM_1.AutoEllipsis = True
        Me.IM_1.FlatAppearance.BorderSize = 0
        Me.IM_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.IM_1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.IM_1.ImageIndex = 0
        Me.IM_1.ImageList = Me.ImageList1
        Me.IM_1.Location = New System.Drawing.Point(9, 50)
        Me.IM_1.Name = "IM_1"
        Me.IM_1.Size = New System.Drawing.Size(194, 22)
        Me.IM_1.TabIndex = 17
        Me.IM_1.Tag = "15"
        Me.IM_1.Text = " IN 2 : 5"
        Me.IM_1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.IM_1.UseVisualStyleBackColor = True
        '
        'IM_0
        '
        Me.IM_0.Appearance = System.Windows.Forms.Appearance.Button
        Me.IM_0.AutoCheck = False
        Me.IM_0.AutoEllipsis = True
        Me.IM_0.FlatAppearance.BorderSize = 0
        Me.IM_0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.IM_0.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.IM_0.ImageIndex = 0
        Me.IM_0.ImageList = Me.ImageList1
        Me.IM_0.Location = New System.Drawing.Point(9, 24)
        Me.IM_0.Name = "IM_0"
        Me.IM_0.Size = New System.Drawing.Size(194, 22)
        Me.IM_0.TabIndex = 16
        Me.IM_0.Tag = "14"
        Me.IM_0.Text = " IN 2 : 4"
        Me.IM_0.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.IM_0.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.IE_31)
        Me.GroupBox6.Controls.Add(Me.IE_30)
        Me.GroupBox6.Controls.Add(Me.IE_29)
        Me.GroupBox6.Controls.Add(Me.IE_28)
        Me.GroupBox6.Controls.Add(Me.IE_27)
        Me.GroupBox6.Controls.Add(Me.IE_26)
        Me.GroupBox6.Controls.Add(Me.IE_25)
        Me.GroupBox6.Controls.Add(Me.IE_24)
        Me.GroupBox6.Location = New System.Drawing.Point(227, 7)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(174, 277)
        Me.GroupBox6.TabIndex = 835
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Tag = "3"
        Me.GroupBox6.Text = "INGRESSI ESPANSIONE"
        '
        'IE_31
        '
        Me.IE_31.Appearance = System.Windows.Forms.Appearance.Button
        Me.IE_31.AutoCheck = False
        Me.IE_31.AutoEllipsis = True
        Me.IE_31.FlatAppearance.BorderSize = 0
        Me.IE_31.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.IE_31.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.IE_31.ImageIndex = 0
        Me.IE_31.ImageList = Me.ImageList1
        Me.IE_31.Location = New System.Drawing.Point(9, 206)
        Me.IE_31.Name = "IE_31"
        Me.IE_31.Size = New System.Drawing.Size(159, 22)
        Me.IE_31.TabIndex = 23
        Me.IE_31.Tag = "35"
        Me.IE_31.Text = " IN 5 : 3"
        Me.IE_31.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.IE_31.UseVisualStyleBackColor = True
        '
        'IE_30
        '
        Me.IE_30.Appearance = System.Windows.Forms.Appearance.Button
        Me.IE_30.AutoCheck = False
        Me.IE_30.AutoEllipsis = True
        Me.IE_30.FlatAppearance.BorderSize = 0
        Me.IE_30.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.IE_30.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.IE_30.ImageIndex = 0
        Me.IE_30.ImageList = Me.ImageList1
        Me.IE_30.Location = New System.Drawing.Point(9, 180)
        Me.IE_30.Name = "IE_30"
        Me.IE_30.Size = New System.Drawing.Size(159, 22)
        Me.IE_30.TabIndex = 22
        Me.IE_30.Tag = "34"
        Me.IE_30.Text = " IN 5 : 1"
        Me.IE_30.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.IE_30.UseVisualStyleBackColor = True
        '
        'IE_29
        '
        Me.IE_29.Appearance = System.Windows.Forms.Appearance.Button
        Me.IE_29.AutoCheck = False
        Me.IE_29.AutoEllipsis = True
        Me.IE_29.FlatAppearance.BorderSize = 0
        Me.IE_29.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.IE_29.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.IE_29.ImageIndex = 0
        Me.IE_29.ImageList = Me.ImageList1
        Me.IE_29.Location = New System.Drawing.Point(9, 154)
        Me.IE_29.Name = "IE_29"
        Me.IE_29.Size = New System.Drawing.Size(159, 22)
        Me.IE_29.TabIndex = 21
        Me.IE_29.Tag = "33"
        Me.IE_29.Text = " IN 6 : 7"
        Me.IE_29.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.IE_29.UseVisualStyleBackColor = True
        '
        'IE_28
        '
        Me.IE_28.Appearance = System.Windows.Forms.Appearance.Button
        Me.IE_28.AutoCheck = False
        Me.IE_28.AutoEllipsis = True
        Me.IE_28.FlatAppearance.BorderSize = 0
        Me.IE_28.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.IE_28.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.IE_28.ImageIndex = 0
        Me.IE_28.ImageList = Me.ImageList1
        Me.IE_28.Location = New System.Drawing.Point(9, 128)
        Me.IE_28.Name = "IE_28"
        Me.IE_28.Size = New System.Drawing.Size(159, 22)
        Me.IE_28.TabIndex = 20
        Me.IE_28.Tag = "32"
        Me.IE_28.Text = " IN 6 : 6"
        Me.IE_28.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.IE_28.UseVisualStyleBackColor = True
        '
        'IE_27
        '
        Me.IE_27.Appearance = System.Windows.Forms.Appearance.Button
        Me.IE_27.AutoCheck = False
        Me.IE_27.AutoEllipsis = True
        Me.IE_27.FlatAppearance.BorderSize = 0
        Me.IE_27.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.IE_27.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.IE_27.ImageIndex = 0
        Me.IE_27.ImageList = Me.ImageList1
        Me.IE_27.Location = New System.Drawing.Point(9, 102)
        Me.IE_27.Name = "IE_27"
        Me.IE_27.Size = New System.Drawing.Size(159, 22)
        Me.IE_27.TabIndex = 19
        Me.IE_27.Tag = "31"
        Me.IE_27.Text = " IN 6 : 5"
        Me.IE_27.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.IE_27.UseVisualStyleBackColor = True
        '
        'IE_26
        '
        Me.IE_26.Appearance = System.Windows.Forms.Appearance.Button
        Me.IE_26.AutoCheck = False
        Me.IE_26.AutoEllipsis = True
        Me.IE_26.FlatAppearance.BorderSize = 0
        Me.IE_26.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.IE_26.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.IE_26.ImageIndex = 0
        Me.IE_26.ImageList = Me.ImageList1
        Me.IE_26.Location = New System.Drawing.Point(9, 76)
        Me.IE_26.Name = "IE_26"
        Me.IE_26.Size = New System.Drawing.Size(159, 22)
        Me.IE_26.TabIndex = 18
        Me.IE_26.Tag = "30"
        Me.IE_26.Text = " IN 6 : 4"
        Me.IE_26.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.IE_26.UseVisualStyleBackColor = True
        '
        'IE_25
        '
        Me.IE_25.Appearance = System.Windows.Forms.Appearance.Button
        Me.IE_25.AutoCheck = False
        Me.IE_25.AutoEllipsis = True
        Me.IE_25.FlatAppearance.BorderSize = 0
        Me.IE_25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.IE_25.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.IE_25.ImageIndex = 0
        Me.IE_25.ImageList = Me.ImageList1
        Me.IE_25.Location = New System.Drawing.Point(9, 50)
        Me.IE_25.Name = "IE_25"
        Me.IE_25.Size = New System.Drawing.Size(159, 22)
        Me.IE_25.TabIndex = 17
        Me.IE_25.Tag = "29"
        Me.IE_25.Text = " IN 6 : 3"
        Me.IE_25.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.IE_25.UseVisualStyleBackColor = True
        '
        'IE_24
        '
        Me.IE_24.Appearance = System.Windows.Forms.Appearance.Button
        Me.IE_24.AutoCheck = False
        Me.IE_24.AutoEllipsis = True
        Me.IE_24.FlatAppearance.BorderSize = 0
        Me.IE_24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.IE_24.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.IE_24.ImageIndex = 0
        Me.IE_24.ImageList = Me.ImageList1
        Me.IE_24.Location = New System.Drawing.Point(9, 24)
        Me.IE_24.Name = "IE_24"
        Me.IE_24.Size = New System.Drawing.Size(159, 22)
        Me.IE_24.TabIndex = 16
        Me.IE_24.Tag = "28"
        Me.IE_24.Text = " IN 6 : 2"
        Me.IE_24.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.IE_24.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.Button1.FlatAppearance.BorderSize = 3
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Image = My.Resources.Resources.Flash
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.Location = New System.Drawing.Point(579, 434)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(166, 49)
        Me.Button1.TabIndex = 8
        Me.Button1.Text = "START TEST"
        Me.Button1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button1.UseVisualStyleBackColor = True
        '
        'FrmInOut
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.ClientSize = New System.Drawing.Size(753, 491)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Slabel0)
        Me.Controls.Add(Me.Slabel1)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.GroupBox5)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "FrmInOut"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = "1"
        Me.Text = "FrmInOut"
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox62 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox61 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox60 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox22 As System.Windows.Forms.CheckBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents LabelC2 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents LabelC1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Slabel0 As System.Windows.Forms.Label
    Public WithEvents Slabel1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents OG_0 As System.Windows.Forms.CheckBox
    Friend WithEvents OM_9 As System.Windows.Forms.CheckBox
    Friend WithEvents OM_10 As System.Windows.Forms.CheckBox
    Friend WithEvents OM_11 As System.Windows.Forms.CheckBox
    Friend WithEvents OM_12 As System.Windows.Forms.CheckBox
    Friend WithEvents OM_13 As System.Windows.Forms.CheckBox
    Friend WithEvents OM_14 As System.Windows.Forms.CheckBox
    Friend WithEvents OM_15 As System.Windows.Forms.CheckBox
    Friend WithEvents OM_0 As System.Windows.Forms.CheckBox
    Friend WithEvents OM_5 As System.Windows.Forms.CheckBox
    Friend WithEvents OM_6 As System.Windows.Forms.CheckBox
    Friend WithEvents OM_7 As System.Windows.Forms.CheckBox
    Friend WithEvents OM_8 As System.Windows.Forms.CheckBox
    Friend WithEvents OM_3 As System.Windows.Forms.CheckBox
    Friend WithEvents OM_4 As System.Windows.Forms.CheckBox
    Friend WithEvents OM_2 As System.Windows.Forms.CheckBox
    Friend WithEvents OM_1 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents OE_25 As System.Windows.Forms.CheckBox
    Friend WithEvents OE_26 As System.Windows.Forms.CheckBox
    Friend WithEvents OE_27 As System.Windows.Forms.CheckBox
    Friend WithEvents OE_28 As System.Windows.Forms.CheckBox
    Friend WithEvents OE_29 As System.Windows.Forms.CheckBox
    Friend WithEvents OE_30 As System.Windows.Forms.CheckBox
    Friend WithEvents OE_31 As System.Windows.Forms.CheckBox
    Friend WithEvents OE_16 As System.Windows.Forms.CheckBox
    Friend WithEvents OE_21 As System.Windows.Forms.CheckBox
    Friend WithEvents OE_22 As System.Windows.Forms.CheckBox
    Friend WithEvents OE_24 As System.Windows.Forms.CheckBox
    Friend WithEvents OE_19 As System.Windows.Forms.CheckBox
    Friend WithEvents OE_20 As System.Windows.Forms.CheckBox
    Friend WithEvents OE_18 As System.Windows.Forms.CheckBox
    Friend WithEvents OE_17 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents IG_22 As System.Windows.Forms.CheckBox
    Friend WithEvents IM_8 As System.Windows.Forms.CheckBox
    Friend WithEvents IM_9 As System.Windows.Forms.CheckBox
    Friend WithEvents IM_10 As System.Windows.Forms.CheckBox
    Friend WithEvents IM_11 As System.Windows.Forms.CheckBox
    Friend WithEvents IM_12 As System.Windows.Forms.CheckBox
    Friend WithEvents IM_7 As System.Windows.Forms.CheckBox
    Friend WithEvents IM_6 As System.Windows.Forms.CheckBox
    Friend WithEvents IM_5 As System.Windows.Forms.CheckBox
    Friend WithEvents IM_4 As System.Windows.Forms.CheckBox
    Friend WithEvents IM_3 As System.Windows.Forms.CheckBox
    Friend WithEvents IM_2 As System.Windows.Forms.CheckBox
    Friend WithEvents IM_1 As System.Windows.Forms.CheckBox
    Friend WithEvents IM_0 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents IE_31 As System.Windows.Forms.CheckBox
    Friend WithEvents IE_30 As System.Windows.Forms.CheckBox
    Friend WithEvents IE_29 As System.Windows.Forms.CheckBox
    Friend WithEvents IE_28 As System.Windows.Forms.CheckBox
    Friend WithEvents IE_27 As System.Windows.Forms.CheckBox
    Friend WithEvents IE_26 As System.Windows.Forms.CheckBox
    Friend WithEvents IE_25 As System.Windows.Forms.CheckBox
    Friend WithEvents IE_24 As System.Windows.Forms.CheckBox
End Class
