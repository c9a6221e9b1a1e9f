<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmTempi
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmTempi))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.FullCtr18 = New ObsaRa.FullCtr()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.FullCtr17 = New ObsaRa.FullCtr()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.FullCtr16 = New ObsaRa.FullCtr()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.FullCtr15 = New ObsaRa.FullCtr()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.FullCtr8 = New ObsaRa.FullCtr()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.FullCtr7 = New ObsaRa.FullCtr()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.FullCtr6 = New ObsaRa.FullCtr()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.FullCtr5 = New ObsaRa.FullCtr()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.FullCtr4 = New ObsaRa.FullCtr()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.FullCtr3 = New ObsaRa.FullCtr()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.FullCtr2 = New ObsaRa.FullCtr()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.FullCtr1 = New ObsaRa.FullCtr()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.FullCtr14 = New ObsaRa.FullCtr()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.FullCtr13 = New ObsaRa.FullCtr()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.FullCtr12 = New ObsaRa.FullCtr()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.FullCtr11 = New ObsaRa.FullCtr()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.FullCtr10 = New ObsaRa.FullCtr()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.FullCtr9 = New ObsaRa.FullCtr()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox1.SuspendLayout()
        CType(Me.FullCtr18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.FullCtr14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.FullCtr18)
        Me.GroupBox1.Controls.Add(Me.Label18)
        Me.GroupBox1.Controls.Add(Me.FullCtr17)
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Controls.Add(Me.FullCtr16)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.FullCtr15)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.FullCtr8)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.FullCtr7)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.FullCtr6)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.FullCtr5)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.FullCtr4)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.FullCtr3)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.FullCtr2)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.FullCtr1)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(13, 13)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(550, 181)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'FullCtr18
        '
        Me.FullCtr18.DecimalPlaces = 1
        Me.FullCtr18.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.FullCtr18.Location = New System.Drawing.Point(475, 123)
        Me.FullCtr18.Maximum = New Decimal(New Integer() {255, 0, 0, 65536})
        Me.FullCtr18.Name = "FullCtr18"
        Me.FullCtr18.ShowTextValue = Nothing
        Me.FullCtr18.Size = New System.Drawing.Size(59, 20)
        Me.FullCtr18.TabIndex = 26
        Me.FullCtr18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label18
        '
        Me.Label18.AutoEllipsis = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(265, 123)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(205, 20)
        Me.Label18.TabIndex = 27
        Me.Label18.Tag = "20"
        Me.Label18.Text = "Tempo attesa bicchiere programmabile (s)"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FullCtr17
        '
        Me.FullCtr17.DecimalPlaces = 1
        Me.FullCtr17.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.FullCtr17.Location = New System.Drawing.Point(475, 45)
        Me.FullCtr17.Maximum = New Decimal(New Integer() {255, 0, 0, 65536})
        Me.FullCtr17.Name = "FullCtr17"
        Me.FullCtr17.ShowTextValue = Nothing
        Me.FullCtr17.Size = New System.Drawing.Size(59, 20)
        Me.FullCtr17.TabIndex = 24
        Me.FullCtr17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label17
        '
        Me.Label17.AutoEllipsis = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(265, 45)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(187, 20)
        Me.Label17.TabIndex = 25
        Me.Label17.Tag = "19"
        Me.Label17.Text = "Tempo lavaggio BIB (s)"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FullCtr16
        '
        Me.FullCtr16.DecimalPlaces = 1
        Me.FullCtr16.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.FullCtr16.Location = New System.Drawing.Point(475, 97)
        Me.FullCtr16.Maximum = New Decimal(New Integer() {255, 0, 0, 65536})
        Me.FullCtr16.Name = "FullCtr16"
        Me.FullCtr16.ShowTextValue = Nothing
        Me.FullCtr16.Size = New System.Drawing.Size(59, 20)
        Me.FullCtr16.TabIndex = 22
        Me.FullCtr16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label16
        '
        Me.Label16.AutoEllipsis = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(265, 97)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(187, 20)
        Me.Label16.TabIndex = 23
        Me.Label16.Tag = "11"
        Me.Label16.Text = "Timeout giostra (s)"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FullCtr15
        '
        Me.FullCtr15.Location = New System.Drawing.Point(475, 71)
        Me.FullCtr15.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.FullCtr15.Name = "FullCtr15"
        Me.FullCtr15.ShowTextValue = Nothing
        Me.FullCtr15.Size = New System.Drawing.Size(59, 20)
        Me.FullCtr15.TabIndex = 20
        Me.FullCtr15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label15
        '
        Me.Label15.AutoEllipsis = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(265, 71)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(187, 20)
        Me.Label15.TabIndex = 21
        Me.Label15.Tag = "10"
        Me.Label15.Text = "Timeout pompa (s)"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FullCtr8
        '
        Me.FullCtr8.DecimalPlaces = 1
        Me.FullCtr8.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.FullCtr8.Location = New System.Drawing.Point(475, 19)
        Me.FullCtr8.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.FullCtr8.Name = "FullCtr8"
        Me.FullCtr8.ShowTextValue = Nothing
        Me.FullCtr8.Size = New System.Drawing.Size(59, 20)
        Me.FullCtr8.TabIndex = 18
        Me.FullCtr8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label8
        '
        Me.Label8.AutoEllipsis = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(265, 19)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(187, 20)
        Me.Label8.TabIndex = 19
        Me.Label8.Tag = "9"
        Me.Label8.Text = "Timeout pompa Bag In Box 1 (s)"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FullCtr7
        '
        Me.FullCtr7.DecimalPlaces = 1
        Me.FullCtr7.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.FullCtr7.Location = New System.Drawing.Point(199, 149)
        Me.FullCtr7.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.FullCtr7.Name = "FullCtr7"
        Me.FullCtr7.ShowTextValue = Nothing
        Me.FullCtr7.Size = New System.Drawing.Size(59, 20)
        Me.FullCtr7.TabIndex = 16
        Me.FullCtr7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label7
        '
        Me.Label7.AutoEllipsis = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(6, 149)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(187, 20)
        Me.Label7.TabIndex = 17
        Me.Label7.Tag = "8"
        Me.Label7.Text = "Timeut gruppo (s)"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FullCtr6
        '
        Me.FullCtr6.DecimalPlaces = 1
        Me.FullCtr6.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.FullCtr6.Location = New System.Drawing.Point(199, 123)
        Me.FullCtr6.Maximum = New Decimal(New Integer() {18, 0, 0, 0})
        Me.FullCtr6.Minimum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.FullCtr6.Name = "FullCtr6"
        Me.FullCtr6.ShowTextValue = Nothing
        Me.FullCtr6.Size = New System.Drawing.Size(59, 20)
        Me.FullCtr6.TabIndex = 14
        Me.FullCtr6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.FullCtr6.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'Label6
        '
        Me.Label6.AutoEllipsis = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(6, 123)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(187, 20)
        Me.Label6.TabIndex = 15
        Me.Label6.Tag = "7"
        Me.Label6.Text = "Soglia macinino (s)"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FullCtr5
        '
        Me.FullCtr5.DecimalPlaces = 1
        Me.FullCtr5.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.FullCtr5.Location = New System.Drawing.Point(199, 97)
        Me.FullCtr5.Maximum = New Decimal(New Integer() {255, 0, 0, 65536})
        Me.FullCtr5.Name = "FullCtr5"
        Me.FullCtr5.ShowTextValue = Nothing
        Me.FullCtr5.Size = New System.Drawing.Size(59, 20)
        Me.FullCtr5.TabIndex = 12
        Me.FullCtr5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label5
        '
        Me.Label5.AutoEllipsis = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(6, 97)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(187, 20)
        Me.Label5.TabIndex = 13
        Me.Label5.Tag = "6"
        Me.Label5.Text = "Timeout macinino (s)"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FullCtr4
        '
        Me.FullCtr4.Location = New System.Drawing.Point(199, 71)
        Me.FullCtr4.Maximum = New Decimal(New Integer() {240, 0, 0, 0})
        Me.FullCtr4.Minimum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.FullCtr4.Name = "FullCtr4"
        Me.FullCtr4.ShowTextValue = Nothing
        Me.FullCtr4.Size = New System.Drawing.Size(59, 20)
        Me.FullCtr4.TabIndex = 10
        Me.FullCtr4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.FullCtr4.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'Label4
        '
        Me.Label4.AutoEllipsis = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(6, 71)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(187, 20)
        Me.Label4.TabIndex = 11
        Me.Label4.Tag = "5"
        Me.Label4.Text = "Timeout carico (s)"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FullCtr3
        '
        Me.FullCtr3.Location = New System.Drawing.Point(199, 45)
        Me.FullCtr3.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.FullCtr3.Name = "FullCtr3"
        Me.FullCtr3.ShowTextValue = Nothing
        Me.FullCtr3.Size = New System.Drawing.Size(59, 20)
        Me.FullCtr3.TabIndex = 8
        Me.FullCtr3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.AutoEllipsis = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(6, 45)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(187, 20)
        Me.Label3.TabIndex = 9
        Me.Label3.Tag = "4"
        Me.Label3.Text = "Tempo lavaggio (s)"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FullCtr2
        '
        Me.FullCtr2.DecimalPlaces = 1
        Me.FullCtr2.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.FullCtr2.Location = New System.Drawing.Point(199, 183)
        Me.FullCtr2.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.FullCtr2.Minimum = New Decimal(New Integer() {29, 0, 0, 65536})
        Me.FullCtr2.Name = "FullCtr2"
        Me.FullCtr2.ShowTextValue = Nothing
        Me.FullCtr2.Size = New System.Drawing.Size(59, 20)
        Me.FullCtr2.TabIndex = 6
        Me.FullCtr2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.FullCtr2.Value = New Decimal(New Integer() {29, 0, 0, 65536})
        Me.FullCtr2.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoEllipsis = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(6, 183)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(187, 20)
        Me.Label2.TabIndex = 7
        Me.Label2.Tag = "3"
        Me.Label2.Text = "Tempo erogazione caffè 2 (s)"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Visible = False
        '
        'FullCtr1
        '
        Me.FullCtr1.DecimalPlaces = 1
        Me.FullCtr1.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.FullCtr1.Location = New System.Drawing.Point(199, 19)
        Me.FullCtr1.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.FullCtr1.Minimum = New Decimal(New Integer() {29, 0, 0, 65536})
        Me.FullCtr1.Name = "FullCtr1"
        Me.FullCtr1.ShowTextValue = Nothing
        Me.FullCtr1.Size = New System.Drawing.Size(59, 20)
        Me.FullCtr1.TabIndex = 4
        Me.FullCtr1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.FullCtr1.Value = New Decimal(New Integer() {29, 0, 0, 65536})
        '
        'Label1
        '
        Me.Label1.AutoEllipsis = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(6, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(187, 20)
        Me.Label1.TabIndex = 5
        Me.Label1.Tag = "2"
        Me.Label1.Text = "Tempo erogazione caffè 1 (s)"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.FullCtr14)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.FullCtr13)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.FullCtr12)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.FullCtr11)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.FullCtr10)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.FullCtr9)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Location = New System.Drawing.Point(13, 237)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(526, 74)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Tag = "12"
        Me.GroupBox2.Text = "Tempi prelavaggio"
        Me.GroupBox2.Visible = False
        '
        'FullCtr14
        '
        Me.FullCtr14.DecimalPlaces = 1
        Me.FullCtr14.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.FullCtr14.Location = New System.Drawing.Point(458, 45)
        Me.FullCtr14.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.FullCtr14.Name = "FullCtr14"
        Me.FullCtr14.ShowTextValue = Nothing
        Me.FullCtr14.Size = New System.Drawing.Size(59, 20)
        Me.FullCtr14.TabIndex = 30
        Me.FullCtr14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label14
        '
        Me.Label14.AutoEllipsis = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(369, 45)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(79, 20)
        Me.Label14.TabIndex = 31
        Me.Label14.Tag = "18"
        Me.Label14.Text = "EV 6 (s)"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FullCtr13
        '
        Me.FullCtr13.DecimalPlaces = 1
        Me.FullCtr13.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.FullCtr13.Location = New System.Drawing.Point(458, 19)
        Me.FullCtr13.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.FullCtr13.Name = "FullCtr13"
        Me.FullCtr13.ShowTextValue = Nothing
        Me.FullCtr13.Size = New System.Drawing.Size(59, 20)
        Me.FullCtr13.TabIndex = 28
        Me.FullCtr13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label13
        '
        Me.Label13.AutoEllipsis = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(369, 19)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(79, 20)
        Me.Label13.TabIndex = 29
        Me.Label13.Tag = "17"
        Me.Label13.Text = "EV 5 (s)"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FullCtr12
        '
        Me.FullCtr12.DecimalPlaces = 1
        Me.FullCtr12.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.FullCtr12.Location = New System.Drawing.Point(276, 45)
        Me.FullCtr12.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.FullCtr12.Name = "FullCtr12"
        Me.FullCtr12.ShowTextValue = Nothing
        Me.FullCtr12.Size = New System.Drawing.Size(59, 20)
        Me.FullCtr12.TabIndex = 26
        Me.FullCtr12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label12
        '
        Me.Label12.AutoEllipsis = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(191, 45)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(79, 20)
        Me.Label12.TabIndex = 27
        Me.Label12.Tag = "16"
        Me.Label12.Text = "EV 4 (s)"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FullCtr11
        '
        Me.FullCtr11.DecimalPlaces = 1
        Me.FullCtr11.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.FullCtr11.Location = New System.Drawing.Point(276, 19)
        Me.FullCtr11.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.FullCtr11.Name = "FullCtr11"
        Me.FullCtr11.ShowTextValue = Nothing
        Me.FullCtr11.Size = New System.Drawing.Size(59, 20)
        Me.FullCtr11.TabIndex = 24
        Me.FullCtr11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label11
        '
        Me.Label11.AutoEllipsis = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(191, 19)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(79, 20)
        Me.Label11.TabIndex = 25
        Me.Label11.Tag = "15"
        Me.Label11.Text = "EV 3 (s)"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FullCtr10
        '
        Me.FullCtr10.DecimalPlaces = 1
        Me.FullCtr10.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.FullCtr10.Location = New System.Drawing.Point(95, 45)
        Me.FullCtr10.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.FullCtr10.Name = "FullCtr10"
        Me.FullCtr10.ShowTextValue = Nothing
        Me.FullCtr10.Size = New System.Drawing.Size(59, 20)
        Me.FullCtr10.TabIndex = 22
        Me.FullCtr10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label10
        '
        Me.Label10.AutoEllipsis = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(6, 45)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(79, 20)
        Me.Label10.TabIndex = 23
        Me.Label10.Tag = "14"
        Me.Label10.Text = "EV 2 (s)"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FullCtr9
        '
        Me.FullCtr9.DecimalPlaces = 1
        Me.FullCtr9.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.FullCtr9.Location = New System.Drawing.Point(95, 19)
        Me.FullCtr9.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.FullCtr9.Name = "FullCtr9"
        Me.FullCtr9.ShowTextValue = Nothing
        Me.FullCtr9.Size = New System.Drawing.Size(59, 20)
        Me.FullCtr9.TabIndex = 20
        Me.FullCtr9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label9
        '
        Me.Label9.AutoEllipsis = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(6, 19)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(79, 20)
        Me.Label9.TabIndex = 21
        Me.Label9.Tag = "13"
        Me.Label9.Text = "EV 1 (s)"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Timer1
        '
        '
        'FrmTempi
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.ClientSize = New System.Drawing.Size(574, 204)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "FrmTempi"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = "1"
        Me.Text = "Tempi e soglie"
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.FullCtr18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.FullCtr14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents FullCtr1 As ObsaRa.FullCtr
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents FullCtr2 As ObsaRa.FullCtr
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents FullCtr7 As ObsaRa.FullCtr
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents FullCtr6 As ObsaRa.FullCtr
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents FullCtr5 As ObsaRa.FullCtr
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents FullCtr4 As ObsaRa.FullCtr
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents FullCtr3 As ObsaRa.FullCtr
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents FullCtr8 As ObsaRa.FullCtr
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents FullCtr14 As ObsaRa.FullCtr
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents FullCtr13 As ObsaRa.FullCtr
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents FullCtr12 As ObsaRa.FullCtr
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents FullCtr11 As ObsaRa.FullCtr
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents FullCtr10 As ObsaRa.FullCtr
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents FullCtr9 As ObsaRa.FullCtr
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents FullCtr15 As ObsaRa.FullCtr
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents FullCtr16 As ObsaRa.FullCtr
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents FullCtr17 As ObsaRa.FullCtr
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents FullCtr18 As ObsaRa.FullCtr
    Friend WithEvents Label18 As System.Windows.Forms.Label
End Class
