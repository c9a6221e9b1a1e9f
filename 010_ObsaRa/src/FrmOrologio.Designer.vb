<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmOrologio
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmOrologio))
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.DomainUpDown1 = New System.Windows.Forms.DomainUpDown
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.LabelPC = New System.Windows.Forms.Label
        Me.FullCtr5 = New ObsaRa.FullCtr
        Me.Label13 = New System.Windows.Forms.Label
        Me.LabelBoard = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.FullCtr4 = New ObsaRa.FullCtr
        Me.Label4 = New System.Windows.Forms.Label
        Me.FullCtr3 = New ObsaRa.FullCtr
        Me.Label3 = New System.Windows.Forms.Label
        Me.FullCtr2 = New ObsaRa.FullCtr
        Me.Label2 = New System.Windows.Forms.Label
        Me.FullCtr1 = New ObsaRa.FullCtr
        Me.Label31 = New System.Windows.Forms.Label
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.FullCtr13 = New ObsaRa.FullCtr
        Me.FullCtr11 = New ObsaRa.FullCtr
        Me.FullCtr9 = New ObsaRa.FullCtr
        Me.FullCtr14 = New ObsaRa.FullCtr
        Me.FullCtr8 = New ObsaRa.FullCtr
        Me.FullCtr12 = New ObsaRa.FullCtr
        Me.Label15 = New System.Windows.Forms.Label
        Me.FullCtr10 = New ObsaRa.FullCtr
        Me.Label16 = New System.Windows.Forms.Label
        Me.FullCtr7 = New ObsaRa.FullCtr
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.TrackBar1 = New System.Windows.Forms.TrackBar
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.DUD = New System.Windows.Forms.DomainUpDown
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.GroupBox15 = New System.Windows.Forms.GroupBox
        Me.FullCtr15 = New ObsaRa.FullCtr
        Me.FullCtr17 = New ObsaRa.FullCtr
        Me.FullCtr21 = New ObsaRa.FullCtr
        Me.FullCtr19 = New ObsaRa.FullCtr
        Me.FullCtr16 = New ObsaRa.FullCtr
        Me.FullCtr18 = New ObsaRa.FullCtr
        Me.FullCtr22 = New ObsaRa.FullCtr
        Me.Label32 = New System.Windows.Forms.Label
        Me.FullCtr20 = New ObsaRa.FullCtr
        Me.Label33 = New System.Windows.Forms.Label
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.FullCtr23 = New ObsaRa.FullCtr
        Me.FullCtr25 = New ObsaRa.FullCtr
        Me.FullCtr29 = New ObsaRa.FullCtr
        Me.FullCtr24 = New ObsaRa.FullCtr
        Me.FullCtr27 = New ObsaRa.FullCtr
        Me.FullCtr26 = New ObsaRa.FullCtr
        Me.Label19 = New System.Windows.Forms.Label
        Me.FullCtr30 = New ObsaRa.FullCtr
        Me.Label20 = New System.Windows.Forms.Label
        Me.FullCtr28 = New ObsaRa.FullCtr
        Me.Label36 = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.FullCtr5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.FullCtr13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        CType(Me.FullCtr15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr20, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox9.SuspendLayout()
        CType(Me.FullCtr23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr28, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Location = New System.Drawing.Point(12, 12)
        Me.TabControl1.Multiline = True
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(292, 286)
        Me.TabControl1.SizeMode = System.Windows.Forms.TabSizeMode.FillToRight
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(284, 260)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Tag = "1"
        Me.TabPage1.Text = "Orologio"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Button1)
        Me.GroupBox2.Controls.Add(Me.DomainUpDown1)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.LabelPC)
        Me.GroupBox2.Controls.Add(Me.FullCtr5)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.LabelBoard)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.FullCtr4)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.FullCtr3)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.FullCtr2)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.FullCtr1)
        Me.GroupBox2.Controls.Add(Me.Label31)
        Me.GroupBox2.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(272, 247)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Tag = "2"
        Me.GroupBox2.Text = "Data e ora"
        '
        'Button1
        '
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button1.FlatAppearance.BorderSize = 2
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Lime
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Location = New System.Drawing.Point(6, 63)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(260, 23)
        Me.Button1.TabIndex = 18
        Me.Button1.Tag = "5"
        Me.Button1.Text = "COPIA DATA E ORA PC"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'DomainUpDown1
        '
        Me.DomainUpDown1.BackColor = System.Drawing.Color.White
        Me.DomainUpDown1.Items.Add("Domenica")
        Me.DomainUpDown1.Items.Add("Lunedì")
        Me.DomainUpDown1.Items.Add("Martedì")
        Me.DomainUpDown1.Items.Add("Mercoledì")
        Me.DomainUpDown1.Items.Add("Giovedì")
        Me.DomainUpDown1.Items.Add("Venerdì")
        Me.DomainUpDown1.Items.Add("Sabato")
        Me.DomainUpDown1.Location = New System.Drawing.Point(179, 221)
        Me.DomainUpDown1.Name = "DomainUpDown1"
        Me.DomainUpDown1.ReadOnly = True
        Me.DomainUpDown1.Size = New System.Drawing.Size(87, 20)
        Me.DomainUpDown1.TabIndex = 16
        '
        'Label11
        '
        Me.Label11.AutoEllipsis = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(6, 39)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(51, 20)
        Me.Label11.TabIndex = 17
        Me.Label11.Tag = "4"
        Me.Label11.Text = "PC:"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.AutoEllipsis = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(6, 221)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(115, 20)
        Me.Label6.TabIndex = 15
        Me.Label6.Tag = "11"
        Me.Label6.Text = "Giorno settimanale"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelPC
        '
        Me.LabelPC.AutoEllipsis = True
        Me.LabelPC.BackColor = System.Drawing.Color.Black
        Me.LabelPC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPC.ForeColor = System.Drawing.Color.Lime
        Me.LabelPC.Location = New System.Drawing.Point(63, 39)
        Me.LabelPC.Name = "LabelPC"
        Me.LabelPC.Size = New System.Drawing.Size(203, 20)
        Me.LabelPC.TabIndex = 16
        Me.LabelPC.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FullCtr5
        '
        Me.FullCtr5.BackColor = System.Drawing.Color.White
        Me.FullCtr5.Location = New System.Drawing.Point(179, 195)
        Me.FullCtr5.Maximum = New Decimal(New Integer() {2100, 0, 0, 0})
        Me.FullCtr5.Minimum = New Decimal(New Integer() {2010, 0, 0, 0})
        Me.FullCtr5.Name = "FullCtr5"
        Me.FullCtr5.ReadOnly = True
        Me.FullCtr5.ShowTextValue = Nothing
        Me.FullCtr5.Size = New System.Drawing.Size(87, 20)
        Me.FullCtr5.TabIndex = 12
        Me.FullCtr5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.FullCtr5.Value = New Decimal(New Integer() {2010, 0, 0, 0})
        '
        'Label13
        '
        Me.Label13.AutoEllipsis = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(6, 16)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(51, 20)
        Me.Label13.TabIndex = 15
        Me.Label13.Tag = "3"
        Me.Label13.Text = "Scheda: "
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelBoard
        '
        Me.LabelBoard.AutoEllipsis = True
        Me.LabelBoard.BackColor = System.Drawing.Color.Black
        Me.LabelBoard.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelBoard.ForeColor = System.Drawing.Color.Lime
        Me.LabelBoard.Location = New System.Drawing.Point(63, 16)
        Me.LabelBoard.Name = "LabelBoard"
        Me.LabelBoard.Size = New System.Drawing.Size(203, 20)
        Me.LabelBoard.TabIndex = 14
        Me.LabelBoard.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.AutoEllipsis = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(6, 195)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(115, 20)
        Me.Label5.TabIndex = 13
        Me.Label5.Tag = "10"
        Me.Label5.Text = "Anno"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FullCtr4
        '
        Me.FullCtr4.BackColor = System.Drawing.Color.White
        Me.FullCtr4.Location = New System.Drawing.Point(179, 169)
        Me.FullCtr4.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.FullCtr4.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.FullCtr4.Name = "FullCtr4"
        Me.FullCtr4.ReadOnly = True
        Me.FullCtr4.ShowTextValue = Nothing
        Me.FullCtr4.Size = New System.Drawing.Size(87, 20)
        Me.FullCtr4.TabIndex = 10
        Me.FullCtr4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.FullCtr4.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label4
        '
        Me.Label4.AutoEllipsis = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(6, 169)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(115, 20)
        Me.Label4.TabIndex = 11
        Me.Label4.Tag = "9"
        Me.Label4.Text = "Mese"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FullCtr3
        '
        Me.FullCtr3.BackColor = System.Drawing.Color.White
        Me.FullCtr3.Location = New System.Drawing.Point(179, 143)
        Me.FullCtr3.Maximum = New Decimal(New Integer() {31, 0, 0, 0})
        Me.FullCtr3.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.FullCtr3.Name = "FullCtr3"
        Me.FullCtr3.ReadOnly = True
        Me.FullCtr3.ShowTextValue = Nothing
        Me.FullCtr3.Size = New System.Drawing.Size(87, 20)
        Me.FullCtr3.TabIndex = 8
        Me.FullCtr3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.FullCtr3.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label3
        '
        Me.Label3.AutoEllipsis = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(6, 143)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(115, 20)
        Me.Label3.TabIndex = 9
        Me.Label3.Tag = "8"
        Me.Label3.Text = "Giorno"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FullCtr2
        '
        Me.FullCtr2.BackColor = System.Drawing.Color.White
        Me.FullCtr2.Location = New System.Drawing.Point(179, 117)
        Me.FullCtr2.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.FullCtr2.Name = "FullCtr2"
        Me.FullCtr2.ReadOnly = True
        Me.FullCtr2.ShowTextValue = Nothing
        Me.FullCtr2.Size = New System.Drawing.Size(87, 20)
        Me.FullCtr2.TabIndex = 6
        Me.FullCtr2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.AutoEllipsis = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(6, 117)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(115, 20)
        Me.Label2.TabIndex = 7
        Me.Label2.Tag = "7"
        Me.Label2.Text = "Minuti"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FullCtr1
        '
        Me.FullCtr1.BackColor = System.Drawing.Color.White
        Me.FullCtr1.Location = New System.Drawing.Point(179, 91)
        Me.FullCtr1.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.FullCtr1.Name = "FullCtr1"
        Me.FullCtr1.ReadOnly = True
        Me.FullCtr1.ShowTextValue = Nothing
        Me.FullCtr1.Size = New System.Drawing.Size(87, 20)
        Me.FullCtr1.TabIndex = 4
        Me.FullCtr1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label31
        '
        Me.Label31.AutoEllipsis = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(6, 91)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(115, 20)
        Me.Label31.TabIndex = 5
        Me.Label31.Tag = "6"
        Me.Label31.Text = "Ore"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.GroupBox3)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(284, 260)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Tag = "12"
        Me.TabPage2.Text = "Lavaggi"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label10)
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Controls.Add(Me.FullCtr13)
        Me.GroupBox3.Controls.Add(Me.FullCtr11)
        Me.GroupBox3.Controls.Add(Me.FullCtr9)
        Me.GroupBox3.Controls.Add(Me.FullCtr14)
        Me.GroupBox3.Controls.Add(Me.FullCtr8)
        Me.GroupBox3.Controls.Add(Me.FullCtr12)
        Me.GroupBox3.Controls.Add(Me.Label15)
        Me.GroupBox3.Controls.Add(Me.FullCtr10)
        Me.GroupBox3.Controls.Add(Me.Label16)
        Me.GroupBox3.Controls.Add(Me.FullCtr7)
        Me.GroupBox3.Location = New System.Drawing.Point(44, 6)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(196, 147)
        Me.GroupBox3.TabIndex = 1
        Me.GroupBox3.TabStop = False
        '
        'Label10
        '
        Me.Label10.AutoEllipsis = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(6, 115)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(79, 20)
        Me.Label10.TabIndex = 17
        Me.Label10.Tag = "16"
        Me.Label10.Text = "Lavaggio 4"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.AutoEllipsis = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(6, 89)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(79, 20)
        Me.Label9.TabIndex = 16
        Me.Label9.Tag = "15"
        Me.Label9.Text = "Lavaggio 3"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.AutoEllipsis = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(6, 63)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(79, 20)
        Me.Label8.TabIndex = 15
        Me.Label8.Tag = "14"
        Me.Label8.Text = "Lavaggio 2"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.AutoEllipsis = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(6, 37)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(79, 20)
        Me.Label7.TabIndex = 14
        Me.Label7.Tag = "13"
        Me.Label7.Text = "Lavaggio 1"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FullCtr13
        '
        Me.FullCtr13.Location = New System.Drawing.Point(148, 117)
        Me.FullCtr13.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.FullCtr13.Name = "FullCtr13"
        Me.FullCtr13.ShowTextValue = Nothing
        Me.FullCtr13.Size = New System.Drawing.Size(39, 20)
        Me.FullCtr13.TabIndex = 12
        Me.FullCtr13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FullCtr11
        '
        Me.FullCtr11.Location = New System.Drawing.Point(148, 91)
        Me.FullCtr11.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.FullCtr11.Name = "FullCtr11"
        Me.FullCtr11.ShowTextValue = Nothing
        Me.FullCtr11.Size = New System.Drawing.Size(39, 20)
        Me.FullCtr11.TabIndex = 12
        Me.FullCtr11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FullCtr9
        '
        Me.FullCtr9.Location = New System.Drawing.Point(148, 65)
        Me.FullCtr9.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.FullCtr9.Name = "FullCtr9"
        Me.FullCtr9.ShowTextValue = Nothing
        Me.FullCtr9.Size = New System.Drawing.Size(39, 20)
        Me.FullCtr9.TabIndex = 12
        Me.FullCtr9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FullCtr14
        '
        Me.FullCtr14.Location = New System.Drawing.Point(103, 117)
        Me.FullCtr14.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.FullCtr14.Name = "FullCtr14"
        Me.FullCtr14.ShowTextValue = Nothing
        Me.FullCtr14.Size = New System.Drawing.Size(39, 20)
        Me.FullCtr14.TabIndex = 10
        Me.FullCtr14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FullCtr8
        '
        Me.FullCtr8.Location = New System.Drawing.Point(148, 39)
        Me.FullCtr8.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.FullCtr8.Name = "FullCtr8"
        Me.FullCtr8.ShowTextValue = Nothing
        Me.FullCtr8.Size = New System.Drawing.Size(39, 20)
        Me.FullCtr8.TabIndex = 8
        Me.FullCtr8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FullCtr12
        '
        Me.FullCtr12.Location = New System.Drawing.Point(103, 91)
        Me.FullCtr12.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.FullCtr12.Name = "FullCtr12"
        Me.FullCtr12.ShowTextValue = Nothing
        Me.FullCtr12.Size = New System.Drawing.Size(39, 20)
        Me.FullCtr12.TabIndex = 10
        Me.FullCtr12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label15
        '
        Me.Label15.AutoEllipsis = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(146, 16)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(37, 20)
        Me.Label15.TabIndex = 13
        Me.Label15.Tag = "7"
        Me.Label15.Text = "Minuti"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FullCtr10
        '
        Me.FullCtr10.Location = New System.Drawing.Point(103, 65)
        Me.FullCtr10.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.FullCtr10.Name = "FullCtr10"
        Me.FullCtr10.ShowTextValue = Nothing
        Me.FullCtr10.Size = New System.Drawing.Size(39, 20)
        Me.FullCtr10.TabIndex = 10
        Me.FullCtr10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label16
        '
        Me.Label16.AutoEllipsis = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(103, 16)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(37, 20)
        Me.Label16.TabIndex = 12
        Me.Label16.Tag = "6"
        Me.Label16.Text = "Ore"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FullCtr7
        '
        Me.FullCtr7.Location = New System.Drawing.Point(103, 39)
        Me.FullCtr7.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.FullCtr7.Name = "FullCtr7"
        Me.FullCtr7.ShowTextValue = Nothing
        Me.FullCtr7.Size = New System.Drawing.Size(39, 20)
        Me.FullCtr7.TabIndex = 6
        Me.FullCtr7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.Label14)
        Me.TabPage3.Controls.Add(Me.Label12)
        Me.TabPage3.Controls.Add(Me.Label1)
        Me.TabPage3.Controls.Add(Me.TrackBar1)
        Me.TabPage3.Controls.Add(Me.GroupBox1)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(284, 260)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Tag = "17"
        Me.TabPage3.Text = "Accensioni"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.AutoEllipsis = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(12, 24)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(104, 20)
        Me.Label14.TabIndex = 21
        Me.Label14.Tag = "31"
        Me.Label14.Text = "Abilita DA off"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.AutoEllipsis = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(116, 4)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(37, 20)
        Me.Label12.TabIndex = 20
        Me.Label12.Tag = ""
        Me.Label12.Text = "OFF"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.AutoEllipsis = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(155, 4)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(37, 20)
        Me.Label1.TabIndex = 19
        Me.Label1.Tag = ""
        Me.Label1.Text = "ON"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TrackBar1
        '
        Me.TrackBar1.AutoSize = False
        Me.TrackBar1.BackColor = System.Drawing.SystemColors.Window
        Me.TrackBar1.Location = New System.Drawing.Point(119, 14)
        Me.TrackBar1.Maximum = 1
        Me.TrackBar1.Name = "TrackBar1"
        Me.TrackBar1.Size = New System.Drawing.Size(69, 31)
        Me.TrackBar1.TabIndex = 18
        Me.TrackBar1.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.DUD)
        Me.GroupBox1.Controls.Add(Me.Label34)
        Me.GroupBox1.Controls.Add(Me.Label37)
        Me.GroupBox1.Controls.Add(Me.Label35)
        Me.GroupBox1.Controls.Add(Me.GroupBox15)
        Me.GroupBox1.Controls.Add(Me.GroupBox9)
        Me.GroupBox1.Controls.Add(Me.Label36)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 52)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(272, 202)
        Me.GroupBox1.TabIndex = 17
        Me.GroupBox1.TabStop = False
        '
        'DUD
        '
        Me.DUD.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.DUD.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DUD.Items.Add("DOMENICA")
        Me.DUD.Items.Add("LUNEDI")
        Me.DUD.Items.Add("MARTEDI")
        Me.DUD.Items.Add("MERCOLEDI")
        Me.DUD.Items.Add("GIOVEDI")
        Me.DUD.Items.Add("VENERDI")
        Me.DUD.Items.Add("SABATO")
        Me.DUD.Location = New System.Drawing.Point(9, 17)
        Me.DUD.Name = "DUD"
        Me.DUD.ReadOnly = True
        Me.DUD.Size = New System.Drawing.Size(255, 22)
        Me.DUD.TabIndex = 16
        Me.DUD.Text = "DOMENICA"
        Me.DUD.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label34
        '
        Me.Label34.AutoEllipsis = True
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(6, 88)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(54, 20)
        Me.Label34.TabIndex = 12
        Me.Label34.Tag = "20"
        Me.Label34.Text = "Fascia 1"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label37
        '
        Me.Label37.AutoEllipsis = True
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(6, 166)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(54, 20)
        Me.Label37.TabIndex = 15
        Me.Label37.Tag = "23"
        Me.Label37.Text = "Fascia 4"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label35
        '
        Me.Label35.AutoEllipsis = True
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(6, 114)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(54, 20)
        Me.Label35.TabIndex = 13
        Me.Label35.Tag = "21"
        Me.Label35.Text = "Fascia 2"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.FullCtr15)
        Me.GroupBox15.Controls.Add(Me.FullCtr17)
        Me.GroupBox15.Controls.Add(Me.FullCtr21)
        Me.GroupBox15.Controls.Add(Me.FullCtr19)
        Me.GroupBox15.Controls.Add(Me.FullCtr16)
        Me.GroupBox15.Controls.Add(Me.FullCtr18)
        Me.GroupBox15.Controls.Add(Me.FullCtr22)
        Me.GroupBox15.Controls.Add(Me.Label32)
        Me.GroupBox15.Controls.Add(Me.FullCtr20)
        Me.GroupBox15.Controls.Add(Me.Label33)
        Me.GroupBox15.Location = New System.Drawing.Point(65, 49)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(96, 145)
        Me.GroupBox15.TabIndex = 1
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Tag = "18"
        Me.GroupBox15.Text = "Inizio fascia"
        '
        'FullCtr15
        '
        Me.FullCtr15.Location = New System.Drawing.Point(51, 119)
        Me.FullCtr15.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.FullCtr15.Name = "FullCtr15"
        Me.FullCtr15.ShowTextValue = Nothing
        Me.FullCtr15.Size = New System.Drawing.Size(39, 20)
        Me.FullCtr15.TabIndex = 12
        Me.FullCtr15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FullCtr17
        '
        Me.FullCtr17.Location = New System.Drawing.Point(51, 93)
        Me.FullCtr17.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.FullCtr17.Name = "FullCtr17"
        Me.FullCtr17.ShowTextValue = Nothing
        Me.FullCtr17.Size = New System.Drawing.Size(39, 20)
        Me.FullCtr17.TabIndex = 12
        Me.FullCtr17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FullCtr21
        '
        Me.FullCtr21.Location = New System.Drawing.Point(51, 67)
        Me.FullCtr21.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.FullCtr21.Name = "FullCtr21"
        Me.FullCtr21.ShowTextValue = Nothing
        Me.FullCtr21.Size = New System.Drawing.Size(39, 20)
        Me.FullCtr21.TabIndex = 12
        Me.FullCtr21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FullCtr19
        '
        Me.FullCtr19.Location = New System.Drawing.Point(51, 41)
        Me.FullCtr19.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.FullCtr19.Name = "FullCtr19"
        Me.FullCtr19.ShowTextValue = Nothing
        Me.FullCtr19.Size = New System.Drawing.Size(39, 20)
        Me.FullCtr19.TabIndex = 8
        Me.FullCtr19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FullCtr16
        '
        Me.FullCtr16.Location = New System.Drawing.Point(6, 119)
        Me.FullCtr16.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.FullCtr16.Name = "FullCtr16"
        Me.FullCtr16.ShowTextValue = Nothing
        Me.FullCtr16.Size = New System.Drawing.Size(39, 20)
        Me.FullCtr16.TabIndex = 10
        Me.FullCtr16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FullCtr18
        '
        Me.FullCtr18.Location = New System.Drawing.Point(6, 93)
        Me.FullCtr18.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.FullCtr18.Name = "FullCtr18"
        Me.FullCtr18.ShowTextValue = Nothing
        Me.FullCtr18.Size = New System.Drawing.Size(39, 20)
        Me.FullCtr18.TabIndex = 10
        Me.FullCtr18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FullCtr22
        '
        Me.FullCtr22.Location = New System.Drawing.Point(6, 67)
        Me.FullCtr22.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.FullCtr22.Name = "FullCtr22"
        Me.FullCtr22.ShowTextValue = Nothing
        Me.FullCtr22.Size = New System.Drawing.Size(39, 20)
        Me.FullCtr22.TabIndex = 10
        Me.FullCtr22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label32
        '
        Me.Label32.AutoEllipsis = True
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(53, 16)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(37, 20)
        Me.Label32.TabIndex = 11
        Me.Label32.Tag = "7"
        Me.Label32.Text = "Minuti"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FullCtr20
        '
        Me.FullCtr20.Location = New System.Drawing.Point(6, 41)
        Me.FullCtr20.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.FullCtr20.Name = "FullCtr20"
        Me.FullCtr20.ShowTextValue = Nothing
        Me.FullCtr20.Size = New System.Drawing.Size(39, 20)
        Me.FullCtr20.TabIndex = 6
        Me.FullCtr20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label33
        '
        Me.Label33.AutoEllipsis = True
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(6, 16)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(37, 20)
        Me.Label33.TabIndex = 10
        Me.Label33.Tag = "6"
        Me.Label33.Text = "Ore"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.FullCtr23)
        Me.GroupBox9.Controls.Add(Me.FullCtr25)
        Me.GroupBox9.Controls.Add(Me.FullCtr29)
        Me.GroupBox9.Controls.Add(Me.FullCtr24)
        Me.GroupBox9.Controls.Add(Me.FullCtr27)
        Me.GroupBox9.Controls.Add(Me.FullCtr26)
        Me.GroupBox9.Controls.Add(Me.Label19)
        Me.GroupBox9.Controls.Add(Me.FullCtr30)
        Me.GroupBox9.Controls.Add(Me.Label20)
        Me.GroupBox9.Controls.Add(Me.FullCtr28)
        Me.GroupBox9.Location = New System.Drawing.Point(167, 49)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(97, 145)
        Me.GroupBox9.TabIndex = 12
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Tag = "19"
        Me.GroupBox9.Text = "Fine fascia"
        '
        'FullCtr23
        '
        Me.FullCtr23.Location = New System.Drawing.Point(52, 119)
        Me.FullCtr23.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.FullCtr23.Name = "FullCtr23"
        Me.FullCtr23.ShowTextValue = Nothing
        Me.FullCtr23.Size = New System.Drawing.Size(39, 20)
        Me.FullCtr23.TabIndex = 12
        Me.FullCtr23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FullCtr25
        '
        Me.FullCtr25.Location = New System.Drawing.Point(51, 93)
        Me.FullCtr25.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.FullCtr25.Name = "FullCtr25"
        Me.FullCtr25.ShowTextValue = Nothing
        Me.FullCtr25.Size = New System.Drawing.Size(39, 20)
        Me.FullCtr25.TabIndex = 12
        Me.FullCtr25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FullCtr29
        '
        Me.FullCtr29.Location = New System.Drawing.Point(51, 67)
        Me.FullCtr29.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.FullCtr29.Name = "FullCtr29"
        Me.FullCtr29.ShowTextValue = Nothing
        Me.FullCtr29.Size = New System.Drawing.Size(39, 20)
        Me.FullCtr29.TabIndex = 12
        Me.FullCtr29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FullCtr24
        '
        Me.FullCtr24.Location = New System.Drawing.Point(6, 119)
        Me.FullCtr24.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.FullCtr24.Name = "FullCtr24"
        Me.FullCtr24.ShowTextValue = Nothing
        Me.FullCtr24.Size = New System.Drawing.Size(39, 20)
        Me.FullCtr24.TabIndex = 10
        Me.FullCtr24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FullCtr27
        '
        Me.FullCtr27.Location = New System.Drawing.Point(51, 41)
        Me.FullCtr27.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.FullCtr27.Name = "FullCtr27"
        Me.FullCtr27.ShowTextValue = Nothing
        Me.FullCtr27.Size = New System.Drawing.Size(39, 20)
        Me.FullCtr27.TabIndex = 8
        Me.FullCtr27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FullCtr26
        '
        Me.FullCtr26.Location = New System.Drawing.Point(6, 93)
        Me.FullCtr26.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.FullCtr26.Name = "FullCtr26"
        Me.FullCtr26.ShowTextValue = Nothing
        Me.FullCtr26.Size = New System.Drawing.Size(39, 20)
        Me.FullCtr26.TabIndex = 10
        Me.FullCtr26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label19
        '
        Me.Label19.AutoEllipsis = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(49, 16)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(37, 20)
        Me.Label19.TabIndex = 13
        Me.Label19.Tag = "7"
        Me.Label19.Text = "Minuti"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FullCtr30
        '
        Me.FullCtr30.Location = New System.Drawing.Point(6, 67)
        Me.FullCtr30.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.FullCtr30.Name = "FullCtr30"
        Me.FullCtr30.ShowTextValue = Nothing
        Me.FullCtr30.Size = New System.Drawing.Size(39, 20)
        Me.FullCtr30.TabIndex = 10
        Me.FullCtr30.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label20
        '
        Me.Label20.AutoEllipsis = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(3, 16)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(37, 20)
        Me.Label20.TabIndex = 12
        Me.Label20.Tag = "6"
        Me.Label20.Text = "Ore"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FullCtr28
        '
        Me.FullCtr28.Location = New System.Drawing.Point(6, 41)
        Me.FullCtr28.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.FullCtr28.Name = "FullCtr28"
        Me.FullCtr28.ShowTextValue = Nothing
        Me.FullCtr28.Size = New System.Drawing.Size(39, 20)
        Me.FullCtr28.TabIndex = 6
        Me.FullCtr28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label36
        '
        Me.Label36.AutoEllipsis = True
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(6, 140)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(54, 20)
        Me.Label36.TabIndex = 14
        Me.Label36.Tag = "22"
        Me.Label36.Text = "Fascia 3"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Timer1
        '
        Me.Timer1.Interval = 500
        '
        'FrmOrologio
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.ClientSize = New System.Drawing.Size(316, 310)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "FrmOrologio"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = "1"
        Me.Text = "Orologio"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.FullCtr5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.FullCtr13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox15.ResumeLayout(False)
        CType(Me.FullCtr15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr20, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox9.ResumeLayout(False)
        CType(Me.FullCtr23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr28, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents FullCtr1 As ObsaRa.FullCtr
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents FullCtr5 As ObsaRa.FullCtr
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents FullCtr4 As ObsaRa.FullCtr
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents FullCtr3 As ObsaRa.FullCtr
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents FullCtr2 As ObsaRa.FullCtr
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents FullCtr13 As ObsaRa.FullCtr
    Friend WithEvents FullCtr14 As ObsaRa.FullCtr
    Friend WithEvents FullCtr11 As ObsaRa.FullCtr
    Friend WithEvents FullCtr12 As ObsaRa.FullCtr
    Friend WithEvents FullCtr9 As ObsaRa.FullCtr
    Friend WithEvents FullCtr10 As ObsaRa.FullCtr
    Friend WithEvents FullCtr8 As ObsaRa.FullCtr
    Friend WithEvents FullCtr7 As ObsaRa.FullCtr
    Friend WithEvents FullCtr15 As ObsaRa.FullCtr
    Friend WithEvents FullCtr16 As ObsaRa.FullCtr
    Friend WithEvents FullCtr17 As ObsaRa.FullCtr
    Friend WithEvents FullCtr18 As ObsaRa.FullCtr
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents FullCtr19 As ObsaRa.FullCtr
    Friend WithEvents FullCtr20 As ObsaRa.FullCtr
    Friend WithEvents FullCtr21 As ObsaRa.FullCtr
    Friend WithEvents FullCtr22 As ObsaRa.FullCtr
    Friend WithEvents FullCtr23 As ObsaRa.FullCtr
    Friend WithEvents FullCtr24 As ObsaRa.FullCtr
    Friend WithEvents FullCtr25 As ObsaRa.FullCtr
    Friend WithEvents FullCtr26 As ObsaRa.FullCtr
    Friend WithEvents FullCtr27 As ObsaRa.FullCtr
    Friend WithEvents FullCtr28 As ObsaRa.FullCtr
    Friend WithEvents FullCtr29 As ObsaRa.FullCtr
    Friend WithEvents FullCtr30 As ObsaRa.FullCtr
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents GroupBox15 As System.Windows.Forms.GroupBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents DomainUpDown1 As System.Windows.Forms.DomainUpDown
    Friend WithEvents LabelBoard As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents LabelPC As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents DUD As System.Windows.Forms.DomainUpDown
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TrackBar1 As System.Windows.Forms.TrackBar
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
