<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmSconti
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
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmSconti))
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label52 = New System.Windows.Forms.Label
        Me.FullCtr52 = New ObsaRa.FullCtr
        Me.Label51 = New System.Windows.Forms.Label
        Me.FullCtr51 = New ObsaRa.FullCtr
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label50 = New System.Windows.Forms.Label
        Me.FullCtr50 = New ObsaRa.FullCtr
        Me.Label49 = New System.Windows.Forms.Label
        Me.FullCtr49 = New ObsaRa.FullCtr
        Me.Label48 = New System.Windows.Forms.Label
        Me.FullCtr48 = New ObsaRa.FullCtr
        Me.Label47 = New System.Windows.Forms.Label
        Me.FullCtr47 = New ObsaRa.FullCtr
        Me.Label46 = New System.Windows.Forms.Label
        Me.FullCtr46 = New ObsaRa.FullCtr
        Me.Label45 = New System.Windows.Forms.Label
        Me.FullCtr45 = New ObsaRa.FullCtr
        Me.Label44 = New System.Windows.Forms.Label
        Me.FullCtr44 = New ObsaRa.FullCtr
        Me.Label43 = New System.Windows.Forms.Label
        Me.FullCtr43 = New ObsaRa.FullCtr
        Me.Label42 = New System.Windows.Forms.Label
        Me.FullCtr42 = New ObsaRa.FullCtr
        Me.Label41 = New System.Windows.Forms.Label
        Me.FullCtr41 = New ObsaRa.FullCtr
        Me.Label40 = New System.Windows.Forms.Label
        Me.FullCtr40 = New ObsaRa.FullCtr
        Me.Label39 = New System.Windows.Forms.Label
        Me.FullCtr39 = New ObsaRa.FullCtr
        Me.Label38 = New System.Windows.Forms.Label
        Me.FullCtr38 = New ObsaRa.FullCtr
        Me.Label37 = New System.Windows.Forms.Label
        Me.FullCtr37 = New ObsaRa.FullCtr
        Me.Label36 = New System.Windows.Forms.Label
        Me.FullCtr36 = New ObsaRa.FullCtr
        Me.Label35 = New System.Windows.Forms.Label
        Me.FullCtr35 = New ObsaRa.FullCtr
        Me.Label34 = New System.Windows.Forms.Label
        Me.FullCtr34 = New ObsaRa.FullCtr
        Me.Label33 = New System.Windows.Forms.Label
        Me.FullCtr33 = New ObsaRa.FullCtr
        Me.Label32 = New System.Windows.Forms.Label
        Me.FullCtr32 = New ObsaRa.FullCtr
        Me.Label31 = New System.Windows.Forms.Label
        Me.FullCtr31 = New ObsaRa.FullCtr
        Me.Label30 = New System.Windows.Forms.Label
        Me.FullCtr30 = New ObsaRa.FullCtr
        Me.Label29 = New System.Windows.Forms.Label
        Me.FullCtr29 = New ObsaRa.FullCtr
        Me.Label28 = New System.Windows.Forms.Label
        Me.FullCtr28 = New ObsaRa.FullCtr
        Me.Label27 = New System.Windows.Forms.Label
        Me.FullCtr27 = New ObsaRa.FullCtr
        Me.Label26 = New System.Windows.Forms.Label
        Me.FullCtr26 = New ObsaRa.FullCtr
        Me.Label25 = New System.Windows.Forms.Label
        Me.FullCtr25 = New ObsaRa.FullCtr
        Me.Label24 = New System.Windows.Forms.Label
        Me.FullCtr24 = New ObsaRa.FullCtr
        Me.Label23 = New System.Windows.Forms.Label
        Me.FullCtr23 = New ObsaRa.FullCtr
        Me.Label22 = New System.Windows.Forms.Label
        Me.FullCtr22 = New ObsaRa.FullCtr
        Me.Label21 = New System.Windows.Forms.Label
        Me.FullCtr21 = New ObsaRa.FullCtr
        Me.Label20 = New System.Windows.Forms.Label
        Me.FullCtr20 = New ObsaRa.FullCtr
        Me.Label19 = New System.Windows.Forms.Label
        Me.FullCtr19 = New ObsaRa.FullCtr
        Me.Label18 = New System.Windows.Forms.Label
        Me.FullCtr18 = New ObsaRa.FullCtr
        Me.Label17 = New System.Windows.Forms.Label
        Me.FullCtr17 = New ObsaRa.FullCtr
        Me.Label16 = New System.Windows.Forms.Label
        Me.FullCtr16 = New ObsaRa.FullCtr
        Me.Label15 = New System.Windows.Forms.Label
        Me.FullCtr15 = New ObsaRa.FullCtr
        Me.Label14 = New System.Windows.Forms.Label
        Me.FullCtr14 = New ObsaRa.FullCtr
        Me.Label13 = New System.Windows.Forms.Label
        Me.FullCtr13 = New ObsaRa.FullCtr
        Me.Label12 = New System.Windows.Forms.Label
        Me.FullCtr12 = New ObsaRa.FullCtr
        Me.Label11 = New System.Windows.Forms.Label
        Me.FullCtr11 = New ObsaRa.FullCtr
        Me.Label10 = New System.Windows.Forms.Label
        Me.FullCtr10 = New ObsaRa.FullCtr
        Me.Label9 = New System.Windows.Forms.Label
        Me.FullCtr9 = New ObsaRa.FullCtr
        Me.Label8 = New System.Windows.Forms.Label
        Me.FullCtr8 = New ObsaRa.FullCtr
        Me.Label7 = New System.Windows.Forms.Label
        Me.FullCtr7 = New ObsaRa.FullCtr
        Me.Label6 = New System.Windows.Forms.Label
        Me.FullCtr6 = New ObsaRa.FullCtr
        Me.Label5 = New System.Windows.Forms.Label
        Me.FullCtr5 = New ObsaRa.FullCtr
        Me.Label4 = New System.Windows.Forms.Label
        Me.FullCtr4 = New ObsaRa.FullCtr
        Me.Label3 = New System.Windows.Forms.Label
        Me.FullCtr3 = New ObsaRa.FullCtr
        Me.Label2 = New System.Windows.Forms.Label
        Me.FullCtr2 = New ObsaRa.FullCtr
        Me.Label1 = New System.Windows.Forms.Label
        Me.FullCtr1 = New ObsaRa.FullCtr
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox2.SuspendLayout()
        CType(Me.FullCtr52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr51, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.FullCtr50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label52)
        Me.GroupBox2.Controls.Add(Me.FullCtr52)
        Me.GroupBox2.Controls.Add(Me.Label51)
        Me.GroupBox2.Controls.Add(Me.FullCtr51)
        Me.GroupBox2.Location = New System.Drawing.Point(13, 484)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(536, 59)
        Me.GroupBox2.TabIndex = 11
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Tag = "3"
        Me.GroupBox2.Text = "Sconti extra"
        '
        'Label52
        '
        Me.Label52.AutoEllipsis = True
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(285, 23)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(172, 20)
        Me.Label52.TabIndex = 108
        Me.Label52.Tag = "5"
        Me.Label52.Text = "Sconto No bicchiere"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FullCtr52
        '
        Me.FullCtr52.Location = New System.Drawing.Point(463, 25)
        Me.FullCtr52.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.FullCtr52.Name = "FullCtr52"
        Me.FullCtr52.ShowTextValue = Nothing
        Me.FullCtr52.Size = New System.Drawing.Size(61, 20)
        Me.FullCtr52.TabIndex = 109
        Me.FullCtr52.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label51
        '
        Me.Label51.AutoEllipsis = True
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(5, 23)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(102, 20)
        Me.Label51.TabIndex = 106
        Me.Label51.Tag = "4"
        Me.Label51.Text = "Sconto fedeltà"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FullCtr51
        '
        Me.FullCtr51.Location = New System.Drawing.Point(113, 25)
        Me.FullCtr51.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.FullCtr51.Name = "FullCtr51"
        Me.FullCtr51.ShowTextValue = Nothing
        Me.FullCtr51.Size = New System.Drawing.Size(61, 20)
        Me.FullCtr51.TabIndex = 107
        Me.FullCtr51.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label50)
        Me.GroupBox1.Controls.Add(Me.FullCtr50)
        Me.GroupBox1.Controls.Add(Me.Label49)
        Me.GroupBox1.Controls.Add(Me.FullCtr49)
        Me.GroupBox1.Controls.Add(Me.Label48)
        Me.GroupBox1.Controls.Add(Me.FullCtr48)
        Me.GroupBox1.Controls.Add(Me.Label47)
        Me.GroupBox1.Controls.Add(Me.FullCtr47)
        Me.GroupBox1.Controls.Add(Me.Label46)
        Me.GroupBox1.Controls.Add(Me.FullCtr46)
        Me.GroupBox1.Controls.Add(Me.Label45)
        Me.GroupBox1.Controls.Add(Me.FullCtr45)
        Me.GroupBox1.Controls.Add(Me.Label44)
        Me.GroupBox1.Controls.Add(Me.FullCtr44)
        Me.GroupBox1.Controls.Add(Me.Label43)
        Me.GroupBox1.Controls.Add(Me.FullCtr43)
        Me.GroupBox1.Controls.Add(Me.Label42)
        Me.GroupBox1.Controls.Add(Me.FullCtr42)
        Me.GroupBox1.Controls.Add(Me.Label41)
        Me.GroupBox1.Controls.Add(Me.FullCtr41)
        Me.GroupBox1.Controls.Add(Me.Label40)
        Me.GroupBox1.Controls.Add(Me.FullCtr40)
        Me.GroupBox1.Controls.Add(Me.Label39)
        Me.GroupBox1.Controls.Add(Me.FullCtr39)
        Me.GroupBox1.Controls.Add(Me.Label38)
        Me.GroupBox1.Controls.Add(Me.FullCtr38)
        Me.GroupBox1.Controls.Add(Me.Label37)
        Me.GroupBox1.Controls.Add(Me.FullCtr37)
        Me.GroupBox1.Controls.Add(Me.Label36)
        Me.GroupBox1.Controls.Add(Me.FullCtr36)
        Me.GroupBox1.Controls.Add(Me.Label35)
        Me.GroupBox1.Controls.Add(Me.FullCtr35)
        Me.GroupBox1.Controls.Add(Me.Label34)
        Me.GroupBox1.Controls.Add(Me.FullCtr34)
        Me.GroupBox1.Controls.Add(Me.Label33)
        Me.GroupBox1.Controls.Add(Me.FullCtr33)
        Me.GroupBox1.Controls.Add(Me.Label32)
        Me.GroupBox1.Controls.Add(Me.FullCtr32)
        Me.GroupBox1.Controls.Add(Me.Label31)
        Me.GroupBox1.Controls.Add(Me.FullCtr31)
        Me.GroupBox1.Controls.Add(Me.Label30)
        Me.GroupBox1.Controls.Add(Me.FullCtr30)
        Me.GroupBox1.Controls.Add(Me.Label29)
        Me.GroupBox1.Controls.Add(Me.FullCtr29)
        Me.GroupBox1.Controls.Add(Me.Label28)
        Me.GroupBox1.Controls.Add(Me.FullCtr28)
        Me.GroupBox1.Controls.Add(Me.Label27)
        Me.GroupBox1.Controls.Add(Me.FullCtr27)
        Me.GroupBox1.Controls.Add(Me.Label26)
        Me.GroupBox1.Controls.Add(Me.FullCtr26)
        Me.GroupBox1.Controls.Add(Me.Label25)
        Me.GroupBox1.Controls.Add(Me.FullCtr25)
        Me.GroupBox1.Controls.Add(Me.Label24)
        Me.GroupBox1.Controls.Add(Me.FullCtr24)
        Me.GroupBox1.Controls.Add(Me.Label23)
        Me.GroupBox1.Controls.Add(Me.FullCtr23)
        Me.GroupBox1.Controls.Add(Me.Label22)
        Me.GroupBox1.Controls.Add(Me.FullCtr22)
        Me.GroupBox1.Controls.Add(Me.Label21)
        Me.GroupBox1.Controls.Add(Me.FullCtr21)
        Me.GroupBox1.Controls.Add(Me.Label20)
        Me.GroupBox1.Controls.Add(Me.FullCtr20)
        Me.GroupBox1.Controls.Add(Me.Label19)
        Me.GroupBox1.Controls.Add(Me.FullCtr19)
        Me.GroupBox1.Controls.Add(Me.Label18)
        Me.GroupBox1.Controls.Add(Me.FullCtr18)
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Controls.Add(Me.FullCtr17)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.FullCtr16)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.FullCtr15)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.FullCtr14)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.FullCtr13)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.FullCtr12)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.FullCtr11)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.FullCtr10)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.FullCtr9)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.FullCtr8)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.FullCtr7)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.FullCtr6)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.FullCtr5)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.FullCtr4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.FullCtr3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.FullCtr2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.FullCtr1)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(536, 465)
        Me.GroupBox1.TabIndex = 10
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Tag = "1"
        Me.GroupBox1.Text = "Sconti"
        '
        'Label50
        '
        Me.Label50.AutoEllipsis = True
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(356, 409)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(102, 20)
        Me.Label50.TabIndex = 104
        Me.Label50.Tag = "2"
        Me.Label50.Text = "Sconto XX"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FullCtr50
        '
        Me.FullCtr50.Location = New System.Drawing.Point(464, 411)
        Me.FullCtr50.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.FullCtr50.Name = "FullCtr50"
        Me.FullCtr50.ShowTextValue = Nothing
        Me.FullCtr50.Size = New System.Drawing.Size(61, 20)
        Me.FullCtr50.TabIndex = 105
        Me.FullCtr50.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label49
        '
        Me.Label49.AutoEllipsis = True
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(356, 383)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(102, 20)
        Me.Label49.TabIndex = 102
        Me.Label49.Tag = "2"
        Me.Label49.Text = "Sconto XX"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FullCtr49
        '
        Me.FullCtr49.Location = New System.Drawing.Point(464, 385)
        Me.FullCtr49.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.FullCtr49.Name = "FullCtr49"
        Me.FullCtr49.ShowTextValue = Nothing
        Me.FullCtr49.Size = New System.Drawing.Size(61, 20)
        Me.FullCtr49.TabIndex = 103
        Me.FullCtr49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label48
        '
        Me.Label48.AutoEllipsis = True
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(356, 357)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(102, 20)
        Me.Label48.TabIndex = 100
        Me.Label48.Tag = "2"
        Me.Label48.Text = "Sconto XX"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FullCtr48
        '
        Me.FullCtr48.Location = New System.Drawing.Point(464, 359)
        Me.FullCtr48.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.FullCtr48.Name = "FullCtr48"
        Me.FullCtr48.ShowTextValue = Nothing
        Me.FullCtr48.Size = New System.Drawing.Size(61, 20)
        Me.FullCtr48.TabIndex = 101
        Me.FullCtr48.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label47
        '
        Me.Label47.AutoEllipsis = True
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(356, 331)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(102, 20)
        Me.Label47.TabIndex = 98
        Me.Label47.Tag = "2"
        Me.Label47.Text = "Sconto XX"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FullCtr47
        '
        Me.FullCtr47.Location = New System.Drawing.Point(464, 333)
        Me.FullCtr47.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.FullCtr47.Name = "FullCtr47"
        Me.FullCtr47.ShowTextValue = Nothing
        Me.FullCtr47.Size = New System.Drawing.Size(61, 20)
        Me.FullCtr47.TabIndex = 99
        Me.FullCtr47.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label46
        '
        Me.Label46.AutoEllipsis = True
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(356, 305)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(102, 20)
        Me.Label46.TabIndex = 96
        Me.Label46.Tag = "2"
        Me.Label46.Text = "Sconto XX"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FullCtr46
        '
        Me.FullCtr46.Location = New System.Drawing.Point(464, 307)
        Me.FullCtr46.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.FullCtr46.Name = "FullCtr46"
        Me.FullCtr46.ShowTextValue = Nothing
        Me.FullCtr46.Size = New System.Drawing.Size(61, 20)
        Me.FullCtr46.TabIndex = 97
        Me.FullCtr46.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label45
        '
        Me.Label45.AutoEllipsis = True
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(356, 279)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(102, 20)
        Me.Label45.TabIndex = 94
        Me.Label45.Tag = "2"
        Me.Label45.Text = "Sconto XX"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FullCtr45
        '
        Me.FullCtr45.Location = New System.Drawing.Point(464, 281)
        Me.FullCtr45.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.FullCtr45.Name = "FullCtr45"
        Me.FullCtr45.ShowTextValue = Nothing
        Me.FullCtr45.Size = New System.Drawing.Size(61, 20)
        Me.FullCtr45.TabIndex = 95
        Me.FullCtr45.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label44
        '
        Me.Label44.AutoEllipsis = True
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(356, 253)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(102, 20)
        Me.Label44.TabIndex = 92
        Me.Label44.Tag = "2"
        Me.Label44.Text = "Sconto XX"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FullCtr44
        '
        Me.FullCtr44.Location = New System.Drawing.Point(464, 255)
        Me.FullCtr44.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.FullCtr44.Name = "FullCtr44"
        Me.FullCtr44.ShowTextValue = Nothing
        Me.FullCtr44.Size = New System.Drawing.Size(61, 20)
        Me.FullCtr44.TabIndex = 93
        Me.FullCtr44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label43
        '
        Me.Label43.AutoEllipsis = True
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(356, 227)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(102, 20)
        Me.Label43.TabIndex = 90
        Me.Label43.Tag = "2"
        Me.Label43.Text = "Sconto XX"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FullCtr43
        '
        Me.FullCtr43.Location = New System.Drawing.Point(464, 229)
        Me.FullCtr43.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.FullCtr43.Name = "FullCtr43"
        Me.FullCtr43.ShowTextValue = Nothing
        Me.FullCtr43.Size = New System.Drawing.Size(61, 20)
        Me.FullCtr43.TabIndex = 91
        Me.FullCtr43.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label42
        '
        Me.Label42.AutoEllipsis = True
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(356, 201)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(102, 20)
        Me.Label42.TabIndex = 88
        Me.Label42.Tag = "2"
        Me.Label42.Text = "Sconto XX"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FullCtr42
        '
        Me.FullCtr42.Location = New System.Drawing.Point(464, 203)
        Me.FullCtr42.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.FullCtr42.Name = "FullCtr42"
        Me.FullCtr42.ShowTextValue = Nothing
        Me.FullCtr42.Size = New System.Drawing.Size(61, 20)
        Me.FullCtr42.TabIndex = 89
        Me.FullCtr42.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label41
        '
        Me.Label41.AutoEllipsis = True
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(356, 175)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(102, 20)
        Me.Label41.TabIndex = 86
        Me.Label41.Tag = "2"
        Me.Label41.Text = "Sconto XX"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FullCtr41
        '
        Me.FullCtr41.Location = New System.Drawing.Point(464, 177)
        Me.FullCtr41.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.FullCtr41.Name = "FullCtr41"
        Me.FullCtr41.ShowTextValue = Nothing
        Me.FullCtr41.Size = New System.Drawing.Size(61, 20)
        Me.FullCtr41.TabIndex = 87
        Me.FullCtr41.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label40
        '
        Me.Label40.AutoEllipsis = True
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(356, 149)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(102, 20)
        Me.Label40.TabIndex = 84
        Me.Label40.Tag = "2"
        Me.Label40.Text = "Sconto XX"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FullCtr40
        '
        Me.FullCtr40.Location = New System.Drawing.Point(464, 151)
        Me.FullCtr40.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.FullCtr40.Name = "FullCtr40"
        Me.FullCtr40.ShowTextValue = Nothing
        Me.FullCtr40.Size = New System.Drawing.Size(61, 20)
        Me.FullCtr40.TabIndex = 85
        Me.FullCtr40.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label39
        '
        Me.Label39.AutoEllipsis = True
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(356, 123)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(102, 20)
        Me.Label39.TabIndex = 82
        Me.Label39.Tag = "2"
        Me.Label39.Text = "Sconto XX"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FullCtr39
        '
        Me.FullCtr39.Location = New System.Drawing.Point(464, 125)
        Me.FullCtr39.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.FullCtr39.Name = "FullCtr39"
        Me.FullCtr39.ShowTextValue = Nothing
        Me.FullCtr39.Size = New System.Drawing.Size(61, 20)
        Me.FullCtr39.TabIndex = 83
        Me.FullCtr39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label38
        '
        Me.Label38.AutoEllipsis = True
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(356, 97)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(102, 20)
        Me.Label38.TabIndex = 80
        Me.Label38.Tag = "2"
        Me.Label38.Text = "Sconto XX"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FullCtr38
        '
        Me.FullCtr38.Location = New System.Drawing.Point(464, 99)
        Me.FullCtr38.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.FullCtr38.Name = "FullCtr38"
        Me.FullCtr38.ShowTextValue = Nothing
        Me.FullCtr38.Size = New System.Drawing.Size(61, 20)
        Me.FullCtr38.TabIndex = 81
        Me.FullCtr38.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label37
        '
        Me.Label37.AutoEllipsis = True
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(356, 71)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(102, 20)
        Me.Label37.TabIndex = 78
        Me.Label37.Tag = "2"
        Me.Label37.Text = "Sconto XX"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FullCtr37
        '
        Me.FullCtr37.Location = New System.Drawing.Point(464, 73)
        Me.FullCtr37.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.FullCtr37.Name = "FullCtr37"
        Me.FullCtr37.ShowTextValue = Nothing
        Me.FullCtr37.Size = New System.Drawing.Size(61, 20)
        Me.FullCtr37.TabIndex = 79
        Me.FullCtr37.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label36
        '
        Me.Label36.AutoEllipsis = True
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(356, 45)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(102, 20)
        Me.Label36.TabIndex = 76
        Me.Label36.Tag = "2"
        Me.Label36.Text = "Sconto XX"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FullCtr36
        '
        Me.FullCtr36.Location = New System.Drawing.Point(464, 47)
        Me.FullCtr36.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.FullCtr36.Name = "FullCtr36"
        Me.FullCtr36.ShowTextValue = Nothing
        Me.FullCtr36.Size = New System.Drawing.Size(61, 20)
        Me.FullCtr36.TabIndex = 77
        Me.FullCtr36.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label35
        '
        Me.Label35.AutoEllipsis = True
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(356, 19)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(102, 20)
        Me.Label35.TabIndex = 74
        Me.Label35.Tag = "2"
        Me.Label35.Text = "Sconto XX"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FullCtr35
        '
        Me.FullCtr35.Location = New System.Drawing.Point(464, 21)
        Me.FullCtr35.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.FullCtr35.Name = "FullCtr35"
        Me.FullCtr35.ShowTextValue = Nothing
        Me.FullCtr35.Size = New System.Drawing.Size(61, 20)
        Me.FullCtr35.TabIndex = 75
        Me.FullCtr35.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label34
        '
        Me.Label34.AutoEllipsis = True
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(181, 433)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(102, 20)
        Me.Label34.TabIndex = 72
        Me.Label34.Tag = "2"
        Me.Label34.Text = "Sconto XX"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FullCtr34
        '
        Me.FullCtr34.Location = New System.Drawing.Point(289, 435)
        Me.FullCtr34.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.FullCtr34.Name = "FullCtr34"
        Me.FullCtr34.ShowTextValue = Nothing
        Me.FullCtr34.Size = New System.Drawing.Size(61, 20)
        Me.FullCtr34.TabIndex = 73
        Me.FullCtr34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label33
        '
        Me.Label33.AutoEllipsis = True
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(181, 407)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(102, 20)
        Me.Label33.TabIndex = 70
        Me.Label33.Tag = "2"
        Me.Label33.Text = "Sconto XX"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FullCtr33
        '
        Me.FullCtr33.Location = New System.Drawing.Point(289, 409)
        Me.FullCtr33.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.FullCtr33.Name = "FullCtr33"
        Me.FullCtr33.ShowTextValue = Nothing
        Me.FullCtr33.Size = New System.Drawing.Size(61, 20)
        Me.FullCtr33.TabIndex = 71
        Me.FullCtr33.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label32
        '
        Me.Label32.AutoEllipsis = True
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(181, 381)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(102, 20)
        Me.Label32.TabIndex = 68
        Me.Label32.Tag = "2"
        Me.Label32.Text = "Sconto XX"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FullCtr32
        '
        Me.FullCtr32.Location = New System.Drawing.Point(289, 383)
        Me.FullCtr32.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.FullCtr32.Name = "FullCtr32"
        Me.FullCtr32.ShowTextValue = Nothing
        Me.FullCtr32.Size = New System.Drawing.Size(61, 20)
        Me.FullCtr32.TabIndex = 69
        Me.FullCtr32.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label31
        '
        Me.Label31.AutoEllipsis = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(181, 355)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(102, 20)
        Me.Label31.TabIndex = 66
        Me.Label31.Tag = "2"
        Me.Label31.Text = "Sconto XX"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FullCtr31
        '
        Me.FullCtr31.Location = New System.Drawing.Point(289, 357)
        Me.FullCtr31.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.FullCtr31.Name = "FullCtr31"
        Me.FullCtr31.ShowTextValue = Nothing
        Me.FullCtr31.Size = New System.Drawing.Size(61, 20)
        Me.FullCtr31.TabIndex = 67
        Me.FullCtr31.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label30
        '
        Me.Label30.AutoEllipsis = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(181, 329)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(102, 20)
        Me.Label30.TabIndex = 64
        Me.Label30.Tag = "2"
        Me.Label30.Text = "Sconto XX"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FullCtr30
        '
        Me.FullCtr30.Location = New System.Drawing.Point(289, 331)
        Me.FullCtr30.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.FullCtr30.Name = "FullCtr30"
        Me.FullCtr30.ShowTextValue = Nothing
        Me.FullCtr30.Size = New System.Drawing.Size(61, 20)
        Me.FullCtr30.TabIndex = 65
        Me.FullCtr30.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label29
        '
        Me.Label29.AutoEllipsis = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(181, 303)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(102, 20)
        Me.Label29.TabIndex = 62
        Me.Label29.Tag = "2"
        Me.Label29.Text = "Sconto XX"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FullCtr29
        '
        Me.FullCtr29.Location = New System.Drawing.Point(289, 305)
        Me.FullCtr29.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.FullCtr29.Name = "FullCtr29"
        Me.FullCtr29.ShowTextValue = Nothing
        Me.FullCtr29.Size = New System.Drawing.Size(61, 20)
        Me.FullCtr29.TabIndex = 63
        Me.FullCtr29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label28
        '
        Me.Label28.AutoEllipsis = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(181, 277)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(102, 20)
        Me.Label28.TabIndex = 60
        Me.Label28.Tag = "2"
        Me.Label28.Text = "Sconto XX"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FullCtr28
        '
        Me.FullCtr28.Location = New System.Drawing.Point(289, 279)
        Me.FullCtr28.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.FullCtr28.Name = "FullCtr28"
        Me.FullCtr28.ShowTextValue = Nothing
        Me.FullCtr28.Size = New System.Drawing.Size(61, 20)
        Me.FullCtr28.TabIndex = 61
        Me.FullCtr28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label27
        '
        Me.Label27.AutoEllipsis = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(181, 251)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(102, 20)
        Me.Label27.TabIndex = 58
        Me.Label27.Tag = "2"
        Me.Label27.Text = "Sconto XX"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FullCtr27
        '
        Me.FullCtr27.Location = New System.Drawing.Point(289, 253)
        Me.FullCtr27.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.FullCtr27.Name = "FullCtr27"
        Me.FullCtr27.ShowTextValue = Nothing
        Me.FullCtr27.Size = New System.Drawing.Size(61, 20)
        Me.FullCtr27.TabIndex = 59
        Me.FullCtr27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label26
        '
        Me.Label26.AutoEllipsis = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(181, 225)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(102, 20)
        Me.Label26.TabIndex = 56
        Me.Label26.Tag = "2"
        Me.Label26.Text = "Sconto XX"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FullCtr26
        '
        Me.FullCtr26.Location = New System.Drawing.Point(289, 227)
        Me.FullCtr26.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.FullCtr26.Name = "FullCtr26"
        Me.FullCtr26.ShowTextValue = Nothing
        Me.FullCtr26.Size = New System.Drawing.Size(61, 20)
        Me.FullCtr26.TabIndex = 57
        Me.FullCtr26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label25
        '
        Me.Label25.AutoEllipsis = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(181, 199)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(102, 20)
        Me.Label25.TabIndex = 54
        Me.Label25.Tag = "2"
        Me.Label25.Text = "Sconto XX"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FullCtr25
        '
        Me.FullCtr25.Location = New System.Drawing.Point(289, 201)
        Me.FullCtr25.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.FullCtr25.Name = "FullCtr25"
        Me.FullCtr25.ShowTextValue = Nothing
        Me.FullCtr25.Size = New System.Drawing.Size(61, 20)
        Me.FullCtr25.TabIndex = 55
        Me.FullCtr25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label24
        '
        Me.Label24.AutoEllipsis = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(181, 173)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(102, 20)
        Me.Label24.TabIndex = 52
        Me.Label24.Tag = "2"
        Me.Label24.Text = "Sconto XX"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FullCtr24
        '
        Me.FullCtr24.Location = New System.Drawing.Point(289, 175)
        Me.FullCtr24.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.FullCtr24.Name = "FullCtr24"
        Me.FullCtr24.ShowTextValue = Nothing
        Me.FullCtr24.Size = New System.Drawing.Size(61, 20)
        Me.FullCtr24.TabIndex = 53
        Me.FullCtr24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label23
        '
        Me.Label23.AutoEllipsis = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(181, 147)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(102, 20)
        Me.Label23.TabIndex = 50
        Me.Label23.Tag = "2"
        Me.Label23.Text = "Sconto XX"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FullCtr23
        '
        Me.FullCtr23.Location = New System.Drawing.Point(289, 149)
        Me.FullCtr23.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.FullCtr23.Name = "FullCtr23"
        Me.FullCtr23.ShowTextValue = Nothing
        Me.FullCtr23.Size = New System.Drawing.Size(61, 20)
        Me.FullCtr23.TabIndex = 51
        Me.FullCtr23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label22
        '
        Me.Label22.AutoEllipsis = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(181, 121)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(102, 20)
        Me.Label22.TabIndex = 48
        Me.Label22.Tag = "2"
        Me.Label22.Text = "Sconto XX"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FullCtr22
        '
        Me.FullCtr22.Location = New System.Drawing.Point(289, 123)
        Me.FullCtr22.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.FullCtr22.Name = "FullCtr22"
        Me.FullCtr22.ShowTextValue = Nothing
        Me.FullCtr22.Size = New System.Drawing.Size(61, 20)
        Me.FullCtr22.TabIndex = 49
        Me.FullCtr22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label21
        '
        Me.Label21.AutoEllipsis = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(181, 95)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(102, 20)
        Me.Label21.TabIndex = 46
        Me.Label21.Tag = "2"
        Me.Label21.Text = "Sconto XX"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FullCtr21
        '
        Me.FullCtr21.Location = New System.Drawing.Point(289, 97)
        Me.FullCtr21.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.FullCtr21.Name = "FullCtr21"
        Me.FullCtr21.ShowTextValue = Nothing
        Me.FullCtr21.Size = New System.Drawing.Size(61, 20)
        Me.FullCtr21.TabIndex = 47
        Me.FullCtr21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label20
        '
        Me.Label20.AutoEllipsis = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(181, 69)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(102, 20)
        Me.Label20.TabIndex = 44
        Me.Label20.Tag = "2"
        Me.Label20.Text = "Sconto XX"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FullCtr20
        '
        Me.FullCtr20.Location = New System.Drawing.Point(289, 71)
        Me.FullCtr20.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.FullCtr20.Name = "FullCtr20"
        Me.FullCtr20.ShowTextValue = Nothing
        Me.FullCtr20.Size = New System.Drawing.Size(61, 20)
        Me.FullCtr20.TabIndex = 45
        Me.FullCtr20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label19
        '
        Me.Label19.AutoEllipsis = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(181, 43)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(102, 20)
        Me.Label19.TabIndex = 42
        Me.Label19.Tag = "2"
        Me.Label19.Text = "Sconto XX"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FullCtr19
        '
        Me.FullCtr19.Location = New System.Drawing.Point(289, 45)
        Me.FullCtr19.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.FullCtr19.Name = "FullCtr19"
        Me.FullCtr19.ShowTextValue = Nothing
        Me.FullCtr19.Size = New System.Drawing.Size(61, 20)
        Me.FullCtr19.TabIndex = 43
        Me.FullCtr19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label18
        '
        Me.Label18.AutoEllipsis = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(181, 17)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(102, 20)
        Me.Label18.TabIndex = 40
        Me.Label18.Tag = "2"
        Me.Label18.Text = "Sconto XX"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FullCtr18
        '
        Me.FullCtr18.Location = New System.Drawing.Point(289, 19)
        Me.FullCtr18.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.FullCtr18.Name = "FullCtr18"
        Me.FullCtr18.ShowTextValue = Nothing
        Me.FullCtr18.Size = New System.Drawing.Size(61, 20)
        Me.FullCtr18.TabIndex = 41
        Me.FullCtr18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label17
        '
        Me.Label17.AutoEllipsis = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(6, 433)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(102, 20)
        Me.Label17.TabIndex = 38
        Me.Label17.Tag = "2"
        Me.Label17.Text = "Sconto XX"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FullCtr17
        '
        Me.FullCtr17.Location = New System.Drawing.Point(114, 435)
        Me.FullCtr17.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.FullCtr17.Name = "FullCtr17"
        Me.FullCtr17.ShowTextValue = Nothing
        Me.FullCtr17.Size = New System.Drawing.Size(61, 20)
        Me.FullCtr17.TabIndex = 39
        Me.FullCtr17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label16
        '
        Me.Label16.AutoEllipsis = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(6, 407)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(102, 20)
        Me.Label16.TabIndex = 36
        Me.Label16.Tag = "2"
        Me.Label16.Text = "Sconto XX"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FullCtr16
        '
        Me.FullCtr16.Location = New System.Drawing.Point(114, 409)
        Me.FullCtr16.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.FullCtr16.Name = "FullCtr16"
        Me.FullCtr16.ShowTextValue = Nothing
        Me.FullCtr16.Size = New System.Drawing.Size(61, 20)
        Me.FullCtr16.TabIndex = 37
        Me.FullCtr16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label15
        '
        Me.Label15.AutoEllipsis = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(6, 381)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(102, 20)
        Me.Label15.TabIndex = 34
        Me.Label15.Tag = "2"
        Me.Label15.Text = "Sconto XX"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FullCtr15
        '
        Me.FullCtr15.Location = New System.Drawing.Point(114, 383)
        Me.FullCtr15.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.FullCtr15.Name = "FullCtr15"
        Me.FullCtr15.ShowTextValue = Nothing
        Me.FullCtr15.Size = New System.Drawing.Size(61, 20)
        Me.FullCtr15.TabIndex = 35
        Me.FullCtr15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label14
        '
        Me.Label14.AutoEllipsis = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(6, 355)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(102, 20)
        Me.Label14.TabIndex = 32
        Me.Label14.Tag = "2"
        Me.Label14.Text = "Sconto XX"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FullCtr14
        '
        Me.FullCtr14.Location = New System.Drawing.Point(114, 357)
        Me.FullCtr14.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.FullCtr14.Name = "FullCtr14"
        Me.FullCtr14.ShowTextValue = Nothing
        Me.FullCtr14.Size = New System.Drawing.Size(61, 20)
        Me.FullCtr14.TabIndex = 33
        Me.FullCtr14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label13
        '
        Me.Label13.AutoEllipsis = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(6, 329)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(102, 20)
        Me.Label13.TabIndex = 30
        Me.Label13.Tag = "2"
        Me.Label13.Text = "Sconto XX"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FullCtr13
        '
        Me.FullCtr13.Location = New System.Drawing.Point(114, 331)
        Me.FullCtr13.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.FullCtr13.Name = "FullCtr13"
        Me.FullCtr13.ShowTextValue = Nothing
        Me.FullCtr13.Size = New System.Drawing.Size(61, 20)
        Me.FullCtr13.TabIndex = 31
        Me.FullCtr13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label12
        '
        Me.Label12.AutoEllipsis = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(6, 303)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(102, 20)
        Me.Label12.TabIndex = 28
        Me.Label12.Tag = "2"
        Me.Label12.Text = "Sconto XX"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FullCtr12
        '
        Me.FullCtr12.Location = New System.Drawing.Point(114, 305)
        Me.FullCtr12.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.FullCtr12.Name = "FullCtr12"
        Me.FullCtr12.ShowTextValue = Nothing
        Me.FullCtr12.Size = New System.Drawing.Size(61, 20)
        Me.FullCtr12.TabIndex = 29
        Me.FullCtr12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label11
        '
        Me.Label11.AutoEllipsis = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(6, 277)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(102, 20)
        Me.Label11.TabIndex = 26
        Me.Label11.Tag = "2"
        Me.Label11.Text = "Sconto XX"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FullCtr11
        '
        Me.FullCtr11.Location = New System.Drawing.Point(114, 279)
        Me.FullCtr11.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.FullCtr11.Name = "FullCtr11"
        Me.FullCtr11.ShowTextValue = Nothing
        Me.FullCtr11.Size = New System.Drawing.Size(61, 20)
        Me.FullCtr11.TabIndex = 27
        Me.FullCtr11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label10
        '
        Me.Label10.AutoEllipsis = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(6, 251)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(102, 20)
        Me.Label10.TabIndex = 24
        Me.Label10.Tag = "2"
        Me.Label10.Text = "Sconto XX"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FullCtr10
        '
        Me.FullCtr10.Location = New System.Drawing.Point(114, 253)
        Me.FullCtr10.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.FullCtr10.Name = "FullCtr10"
        Me.FullCtr10.ShowTextValue = Nothing
        Me.FullCtr10.Size = New System.Drawing.Size(61, 20)
        Me.FullCtr10.TabIndex = 25
        Me.FullCtr10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label9
        '
        Me.Label9.AutoEllipsis = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(6, 225)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(102, 20)
        Me.Label9.TabIndex = 22
        Me.Label9.Tag = "2"
        Me.Label9.Text = "Sconto XX"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FullCtr9
        '
        Me.FullCtr9.Location = New System.Drawing.Point(114, 227)
        Me.FullCtr9.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.FullCtr9.Name = "FullCtr9"
        Me.FullCtr9.ShowTextValue = Nothing
        Me.FullCtr9.Size = New System.Drawing.Size(61, 20)
        Me.FullCtr9.TabIndex = 23
        Me.FullCtr9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label8
        '
        Me.Label8.AutoEllipsis = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(6, 199)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(102, 20)
        Me.Label8.TabIndex = 20
        Me.Label8.Tag = "2"
        Me.Label8.Text = "Sconto XX"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FullCtr8
        '
        Me.FullCtr8.Location = New System.Drawing.Point(114, 201)
        Me.FullCtr8.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.FullCtr8.Name = "FullCtr8"
        Me.FullCtr8.ShowTextValue = Nothing
        Me.FullCtr8.Size = New System.Drawing.Size(61, 20)
        Me.FullCtr8.TabIndex = 21
        Me.FullCtr8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label7
        '
        Me.Label7.AutoEllipsis = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(6, 173)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(102, 20)
        Me.Label7.TabIndex = 18
        Me.Label7.Tag = "2"
        Me.Label7.Text = "Sconto XX"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FullCtr7
        '
        Me.FullCtr7.Location = New System.Drawing.Point(114, 175)
        Me.FullCtr7.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.FullCtr7.Name = "FullCtr7"
        Me.FullCtr7.ShowTextValue = Nothing
        Me.FullCtr7.Size = New System.Drawing.Size(61, 20)
        Me.FullCtr7.TabIndex = 19
        Me.FullCtr7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label6
        '
        Me.Label6.AutoEllipsis = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(6, 147)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(102, 20)
        Me.Label6.TabIndex = 16
        Me.Label6.Tag = "2"
        Me.Label6.Text = "Sconto XX"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FullCtr6
        '
        Me.FullCtr6.Location = New System.Drawing.Point(114, 149)
        Me.FullCtr6.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.FullCtr6.Name = "FullCtr6"
        Me.FullCtr6.ShowTextValue = Nothing
        Me.FullCtr6.Size = New System.Drawing.Size(61, 20)
        Me.FullCtr6.TabIndex = 17
        Me.FullCtr6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label5
        '
        Me.Label5.AutoEllipsis = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(6, 121)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(102, 20)
        Me.Label5.TabIndex = 14
        Me.Label5.Tag = "2"
        Me.Label5.Text = "Sconto XX"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FullCtr5
        '
        Me.FullCtr5.Location = New System.Drawing.Point(114, 123)
        Me.FullCtr5.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.FullCtr5.Name = "FullCtr5"
        Me.FullCtr5.ShowTextValue = Nothing
        Me.FullCtr5.Size = New System.Drawing.Size(61, 20)
        Me.FullCtr5.TabIndex = 15
        Me.FullCtr5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.AutoEllipsis = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(6, 95)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(102, 20)
        Me.Label4.TabIndex = 12
        Me.Label4.Tag = "2"
        Me.Label4.Text = "Sconto XX"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FullCtr4
        '
        Me.FullCtr4.Location = New System.Drawing.Point(114, 97)
        Me.FullCtr4.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.FullCtr4.Name = "FullCtr4"
        Me.FullCtr4.ShowTextValue = Nothing
        Me.FullCtr4.Size = New System.Drawing.Size(61, 20)
        Me.FullCtr4.TabIndex = 13
        Me.FullCtr4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.AutoEllipsis = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(6, 69)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(102, 20)
        Me.Label3.TabIndex = 10
        Me.Label3.Tag = "2"
        Me.Label3.Text = "Sconto XX"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FullCtr3
        '
        Me.FullCtr3.Location = New System.Drawing.Point(114, 71)
        Me.FullCtr3.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.FullCtr3.Name = "FullCtr3"
        Me.FullCtr3.ShowTextValue = Nothing
        Me.FullCtr3.Size = New System.Drawing.Size(61, 20)
        Me.FullCtr3.TabIndex = 11
        Me.FullCtr3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.AutoEllipsis = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(6, 43)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(102, 20)
        Me.Label2.TabIndex = 8
        Me.Label2.Tag = "2"
        Me.Label2.Text = "Sconto XX"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FullCtr2
        '
        Me.FullCtr2.Location = New System.Drawing.Point(114, 45)
        Me.FullCtr2.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.FullCtr2.Name = "FullCtr2"
        Me.FullCtr2.ShowTextValue = Nothing
        Me.FullCtr2.Size = New System.Drawing.Size(61, 20)
        Me.FullCtr2.TabIndex = 9
        Me.FullCtr2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.AutoEllipsis = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(6, 17)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(102, 20)
        Me.Label1.TabIndex = 6
        Me.Label1.Tag = "2"
        Me.Label1.Text = "Sconto XX"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FullCtr1
        '
        Me.FullCtr1.Location = New System.Drawing.Point(114, 19)
        Me.FullCtr1.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.FullCtr1.Name = "FullCtr1"
        Me.FullCtr1.ShowTextValue = Nothing
        Me.FullCtr1.Size = New System.Drawing.Size(61, 20)
        Me.FullCtr1.TabIndex = 7
        Me.FullCtr1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Timer1
        '
        '
        'FrmSconti
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.ClientSize = New System.Drawing.Size(561, 555)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "FrmSconti"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = "1"
        Me.Text = "Sconti"
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.FullCtr52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr51, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.FullCtr50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents FullCtr50 As ObsaRa.FullCtr
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents FullCtr49 As ObsaRa.FullCtr
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents FullCtr48 As ObsaRa.FullCtr
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents FullCtr47 As ObsaRa.FullCtr
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents FullCtr46 As ObsaRa.FullCtr
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents FullCtr45 As ObsaRa.FullCtr
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents FullCtr44 As ObsaRa.FullCtr
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents FullCtr43 As ObsaRa.FullCtr
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents FullCtr42 As ObsaRa.FullCtr
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents FullCtr41 As ObsaRa.FullCtr
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents FullCtr40 As ObsaRa.FullCtr
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents FullCtr39 As ObsaRa.FullCtr
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents FullCtr38 As ObsaRa.FullCtr
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents FullCtr37 As ObsaRa.FullCtr
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents FullCtr36 As ObsaRa.FullCtr
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents FullCtr35 As ObsaRa.FullCtr
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents FullCtr34 As ObsaRa.FullCtr
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents FullCtr33 As ObsaRa.FullCtr
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents FullCtr32 As ObsaRa.FullCtr
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents FullCtr31 As ObsaRa.FullCtr
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents FullCtr30 As ObsaRa.FullCtr
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents FullCtr29 As ObsaRa.FullCtr
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents FullCtr28 As ObsaRa.FullCtr
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents FullCtr27 As ObsaRa.FullCtr
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents FullCtr26 As ObsaRa.FullCtr
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents FullCtr25 As ObsaRa.FullCtr
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents FullCtr24 As ObsaRa.FullCtr
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents FullCtr23 As ObsaRa.FullCtr
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents FullCtr22 As ObsaRa.FullCtr
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents FullCtr21 As ObsaRa.FullCtr
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents FullCtr20 As ObsaRa.FullCtr
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents FullCtr19 As ObsaRa.FullCtr
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents FullCtr18 As ObsaRa.FullCtr
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents FullCtr17 As ObsaRa.FullCtr
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents FullCtr16 As ObsaRa.FullCtr
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents FullCtr15 As ObsaRa.FullCtr
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents FullCtr14 As ObsaRa.FullCtr
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents FullCtr13 As ObsaRa.FullCtr
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents FullCtr12 As ObsaRa.FullCtr
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents FullCtr11 As ObsaRa.FullCtr
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents FullCtr10 As ObsaRa.FullCtr
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents FullCtr9 As ObsaRa.FullCtr
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents FullCtr8 As ObsaRa.FullCtr
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents FullCtr7 As ObsaRa.FullCtr
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents FullCtr6 As ObsaRa.FullCtr
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents FullCtr5 As ObsaRa.FullCtr
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents FullCtr4 As ObsaRa.FullCtr
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents FullCtr3 As ObsaRa.FullCtr
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents FullCtr2 As ObsaRa.FullCtr
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents FullCtr1 As ObsaRa.FullCtr
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents FullCtr52 As ObsaRa.FullCtr
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents FullCtr51 As ObsaRa.FullCtr
End Class
