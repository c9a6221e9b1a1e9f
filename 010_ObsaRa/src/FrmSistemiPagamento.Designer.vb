<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmSistemiPagamento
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmSistemiPagamento))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.CheckBox15 = New System.Windows.Forms.CheckBox
        Me.CheckBox8 = New System.Windows.Forms.CheckBox
        Me.CheckBox3 = New System.Windows.Forms.CheckBox
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.FullCtr1 = New ObsaRa.FullCtr
        Me.Label1 = New System.Windows.Forms.Label
        Me.FullCtr0 = New ObsaRa.FullCtr
        Me.Label31 = New System.Windows.Forms.Label
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.CheckBox7 = New System.Windows.Forms.CheckBox
        Me.CheckBox4 = New System.Windows.Forms.CheckBox
        Me.CheckBox5 = New System.Windows.Forms.CheckBox
        Me.CheckBox6 = New System.Windows.Forms.CheckBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.FullCtr15 = New ObsaRa.FullCtr
        Me.Label15 = New System.Windows.Forms.Label
        Me.FullCtr14 = New ObsaRa.FullCtr
        Me.Label14 = New System.Windows.Forms.Label
        Me.FullCtr4 = New ObsaRa.FullCtr
        Me.Label4 = New System.Windows.Forms.Label
        Me.FullCtr3 = New ObsaRa.FullCtr
        Me.FullCtr2 = New ObsaRa.FullCtr
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.CheckBox14 = New System.Windows.Forms.CheckBox
        Me.CheckBox13 = New System.Windows.Forms.CheckBox
        Me.CheckBox12 = New System.Windows.Forms.CheckBox
        Me.CheckBox11 = New System.Windows.Forms.CheckBox
        Me.CheckBox10 = New System.Windows.Forms.CheckBox
        Me.CheckBox9 = New System.Windows.Forms.CheckBox
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.FullCtr8 = New ObsaRa.FullCtr
        Me.Label8 = New System.Windows.Forms.Label
        Me.FullCtr9 = New ObsaRa.FullCtr
        Me.FullCtr10 = New ObsaRa.FullCtr
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.FullCtr5 = New ObsaRa.FullCtr
        Me.Label5 = New System.Windows.Forms.Label
        Me.FullCtr6 = New ObsaRa.FullCtr
        Me.FullCtr7 = New ObsaRa.FullCtr
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.CheckBox16 = New System.Windows.Forms.CheckBox
        Me.CheckBox17 = New System.Windows.Forms.CheckBox
        Me.CheckBox18 = New System.Windows.Forms.CheckBox
        Me.CheckBox19 = New System.Windows.Forms.CheckBox
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.FullCtr11 = New ObsaRa.FullCtr
        Me.Label11 = New System.Windows.Forms.Label
        Me.FullCtr12 = New ObsaRa.FullCtr
        Me.FullCtr13 = New ObsaRa.FullCtr
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.FullCtr1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.FullCtr15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.FullCtr8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        CType(Me.FullCtr11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.CheckBox15)
        Me.GroupBox1.Controls.Add(Me.CheckBox8)
        Me.GroupBox1.Controls.Add(Me.CheckBox3)
        Me.GroupBox1.Controls.Add(Me.CheckBox2)
        Me.GroupBox1.Controls.Add(Me.CheckBox1)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 120)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(226, 131)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Tag = "4"
        Me.GroupBox1.Text = "Abilitazioni"
        '
        'CheckBox15
        '
        Me.CheckBox15.AutoEllipsis = True
        Me.CheckBox15.Location = New System.Drawing.Point(9, 39)
        Me.CheckBox15.Name = "CheckBox15"
        Me.CheckBox15.Size = New System.Drawing.Size(214, 20)
        Me.CheckBox15.TabIndex = 19
        Me.CheckBox15.Tag = "38"
        Me.CheckBox15.Text = "Riaccredito mancato sgancio bicchiere"
        Me.CheckBox15.UseVisualStyleBackColor = True
        '
        'CheckBox8
        '
        Me.CheckBox8.AutoEllipsis = True
        Me.CheckBox8.Location = New System.Drawing.Point(9, 99)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(199, 20)
        Me.CheckBox8.TabIndex = 5
        Me.CheckBox8.Tag = "37"
        Me.CheckBox8.Text = "Usa prezzo cashless"
        Me.CheckBox8.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoEllipsis = True
        Me.CheckBox3.Location = New System.Drawing.Point(9, 79)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(199, 20)
        Me.CheckBox3.TabIndex = 4
        Me.CheckBox3.Tag = "7"
        Me.CheckBox3.Text = "Resto subito"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoEllipsis = True
        Me.CheckBox2.Location = New System.Drawing.Point(9, 59)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(199, 20)
        Me.CheckBox2.TabIndex = 3
        Me.CheckBox2.Tag = "6"
        Me.CheckBox2.Text = "Msg Riga 1 Riga 2"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoEllipsis = True
        Me.CheckBox1.Location = New System.Drawing.Point(9, 19)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(199, 20)
        Me.CheckBox1.TabIndex = 2
        Me.CheckBox1.Tag = "5"
        Me.CheckBox1.Text = "Multivendita"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.FullCtr1)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.FullCtr0)
        Me.GroupBox2.Controls.Add(Me.Label31)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 256)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(226, 69)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        '
        'FullCtr1
        '
        Me.FullCtr1.Location = New System.Drawing.Point(157, 40)
        Me.FullCtr1.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.FullCtr1.Name = "FullCtr1"
        Me.FullCtr1.ShowTextValue = Nothing
        Me.FullCtr1.Size = New System.Drawing.Size(59, 20)
        Me.FullCtr1.TabIndex = 6
        Me.FullCtr1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.AutoEllipsis = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(6, 40)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(145, 20)
        Me.Label1.TabIndex = 7
        Me.Label1.Tag = "9"
        Me.Label1.Text = "Timeout credito (s)"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FullCtr0
        '
        Me.FullCtr0.DecimalPlaces = 1
        Me.FullCtr0.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.FullCtr0.Location = New System.Drawing.Point(157, 16)
        Me.FullCtr0.Maximum = New Decimal(New Integer() {25, 0, 0, 0})
        Me.FullCtr0.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.FullCtr0.Name = "FullCtr0"
        Me.FullCtr0.ShowTextValue = Nothing
        Me.FullCtr0.Size = New System.Drawing.Size(59, 20)
        Me.FullCtr0.TabIndex = 4
        Me.FullCtr0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.FullCtr0.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'Label31
        '
        Me.Label31.AutoEllipsis = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(6, 16)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(145, 20)
        Me.Label31.TabIndex = 5
        Me.Label31.Tag = "8"
        Me.Label31.Text = "Timeout prezzo (s)"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Location = New System.Drawing.Point(257, 12)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(297, 313)
        Me.TabControl1.TabIndex = 2
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.GroupBox4)
        Me.TabPage1.Controls.Add(Me.GroupBox3)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(289, 287)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Tag = "10"
        Me.TabPage1.Text = "Abilitazioni MDB"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.CheckBox7)
        Me.GroupBox4.Controls.Add(Me.CheckBox4)
        Me.GroupBox4.Controls.Add(Me.CheckBox5)
        Me.GroupBox4.Controls.Add(Me.CheckBox6)
        Me.GroupBox4.Location = New System.Drawing.Point(6, 152)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(277, 128)
        Me.GroupBox4.TabIndex = 3
        Me.GroupBox4.TabStop = False
        '
        'CheckBox7
        '
        Me.CheckBox7.AutoEllipsis = True
        Me.CheckBox7.Location = New System.Drawing.Point(6, 77)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(265, 20)
        Me.CheckBox7.TabIndex = 5
        Me.CheckBox7.Tag = "17"
        Me.CheckBox7.Text = "Ricarica chiave"
        Me.CheckBox7.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoEllipsis = True
        Me.CheckBox4.Location = New System.Drawing.Point(6, 57)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(265, 20)
        Me.CheckBox4.TabIndex = 4
        Me.CheckBox4.Tag = "16"
        Me.CheckBox4.Text = "Banconota per ricarica"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'CheckBox5
        '
        Me.CheckBox5.AutoEllipsis = True
        Me.CheckBox5.Location = New System.Drawing.Point(6, 37)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(265, 20)
        Me.CheckBox5.TabIndex = 3
        Me.CheckBox5.Tag = "15"
        Me.CheckBox5.Text = "Ignora ExChg "
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'CheckBox6
        '
        Me.CheckBox6.AutoEllipsis = True
        Me.CheckBox6.Location = New System.Drawing.Point(6, 17)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(265, 20)
        Me.CheckBox6.TabIndex = 2
        Me.CheckBox6.Tag = "14"
        Me.CheckBox6.Text = "Cambiamonete"
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.FullCtr15)
        Me.GroupBox3.Controls.Add(Me.Label15)
        Me.GroupBox3.Controls.Add(Me.FullCtr14)
        Me.GroupBox3.Controls.Add(Me.Label14)
        Me.GroupBox3.Controls.Add(Me.FullCtr4)
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Controls.Add(Me.FullCtr3)
        Me.GroupBox3.Controls.Add(Me.FullCtr2)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(277, 145)
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.TabStop = False
        '
        'FullCtr15
        '
        Me.FullCtr15.DecimalPlaces = 1
        Me.FullCtr15.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.FullCtr15.Location = New System.Drawing.Point(212, 114)
        Me.FullCtr15.Maximum = New Decimal(New Integer() {255, 0, 0, 65536})
        Me.FullCtr15.Name = "FullCtr15"
        Me.FullCtr15.ShowTextValue = Nothing
        Me.FullCtr15.Size = New System.Drawing.Size(59, 20)
        Me.FullCtr15.TabIndex = 15
        Me.FullCtr15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label15
        '
        Me.Label15.AutoEllipsis = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(6, 112)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(200, 20)
        Me.Label15.TabIndex = 14
        Me.Label15.Tag = "36"
        Me.Label15.Text = "Attesa Escrow"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FullCtr14
        '
        Me.FullCtr14.Location = New System.Drawing.Point(212, 90)
        Me.FullCtr14.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        Me.FullCtr14.Minimum = New Decimal(New Integer() {32768, 0, 0, -2147483648})
        Me.FullCtr14.Name = "FullCtr14"
        Me.FullCtr14.ShowTextValue = Nothing
        Me.FullCtr14.Size = New System.Drawing.Size(59, 20)
        Me.FullCtr14.TabIndex = 13
        Me.FullCtr14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label14
        '
        Me.Label14.AutoEllipsis = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(6, 88)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(200, 20)
        Me.Label14.TabIndex = 12
        Me.Label14.Tag = "35"
        Me.Label14.Text = "Sovraprezzo programmabile"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FullCtr4
        '
        Me.FullCtr4.Location = New System.Drawing.Point(212, 66)
        Me.FullCtr4.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.FullCtr4.Name = "FullCtr4"
        Me.FullCtr4.ShowTextValue = Nothing
        Me.FullCtr4.Size = New System.Drawing.Size(59, 20)
        Me.FullCtr4.TabIndex = 11
        Me.FullCtr4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.AutoEllipsis = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(6, 64)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(200, 20)
        Me.Label4.TabIndex = 10
        Me.Label4.Tag = "13"
        Me.Label4.Text = "Credito max chiave"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FullCtr3
        '
        Me.FullCtr3.Location = New System.Drawing.Point(212, 42)
        Me.FullCtr3.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.FullCtr3.Name = "FullCtr3"
        Me.FullCtr3.ShowTextValue = Nothing
        Me.FullCtr3.Size = New System.Drawing.Size(59, 20)
        Me.FullCtr3.TabIndex = 9
        Me.FullCtr3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FullCtr2
        '
        Me.FullCtr2.Location = New System.Drawing.Point(212, 18)
        Me.FullCtr2.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.FullCtr2.Name = "FullCtr2"
        Me.FullCtr2.ShowTextValue = Nothing
        Me.FullCtr2.Size = New System.Drawing.Size(59, 20)
        Me.FullCtr2.TabIndex = 8
        Me.FullCtr2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.AutoEllipsis = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(6, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(200, 20)
        Me.Label2.TabIndex = 7
        Me.Label2.Tag = "12"
        Me.Label2.Text = "Credito max monete"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.AutoEllipsis = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(6, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(200, 20)
        Me.Label3.TabIndex = 5
        Me.Label3.Tag = "11"
        Me.Label3.Text = "Resto massimo"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.GroupBox6)
        Me.TabPage2.Controls.Add(Me.GroupBox5)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(289, 287)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Tag = "18"
        Me.TabPage2.Text = "Livello tubi MDB"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.CheckBox14)
        Me.GroupBox6.Controls.Add(Me.CheckBox13)
        Me.GroupBox6.Controls.Add(Me.CheckBox12)
        Me.GroupBox6.Controls.Add(Me.CheckBox11)
        Me.GroupBox6.Controls.Add(Me.CheckBox10)
        Me.GroupBox6.Controls.Add(Me.CheckBox9)
        Me.GroupBox6.Location = New System.Drawing.Point(198, 7)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(85, 273)
        Me.GroupBox6.TabIndex = 4
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Tag = "21"
        Me.GroupBox6.Text = "Abilita ExChg"
        '
        'CheckBox14
        '
        Me.CheckBox14.AutoSize = True
        Me.CheckBox14.Location = New System.Drawing.Point(35, 149)
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox14.TabIndex = 5
        Me.CheckBox14.UseVisualStyleBackColor = True
        '
        'CheckBox13
        '
        Me.CheckBox13.AutoSize = True
        Me.CheckBox13.Location = New System.Drawing.Point(35, 123)
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox13.TabIndex = 4
        Me.CheckBox13.UseVisualStyleBackColor = True
        '
        'CheckBox12
        '
        Me.CheckBox12.AutoSize = True
        Me.CheckBox12.Location = New System.Drawing.Point(35, 97)
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox12.TabIndex = 3
        Me.CheckBox12.UseVisualStyleBackColor = True
        '
        'CheckBox11
        '
        Me.CheckBox11.AutoSize = True
        Me.CheckBox11.Location = New System.Drawing.Point(35, 71)
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox11.TabIndex = 2
        Me.CheckBox11.UseVisualStyleBackColor = True
        '
        'CheckBox10
        '
        Me.CheckBox10.AutoSize = True
        Me.CheckBox10.Location = New System.Drawing.Point(35, 45)
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox10.TabIndex = 1
        Me.CheckBox10.UseVisualStyleBackColor = True
        '
        'CheckBox9
        '
        Me.CheckBox9.AutoSize = True
        Me.CheckBox9.Location = New System.Drawing.Point(35, 19)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox9.TabIndex = 0
        Me.CheckBox9.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.FullCtr8)
        Me.GroupBox5.Controls.Add(Me.Label8)
        Me.GroupBox5.Controls.Add(Me.FullCtr9)
        Me.GroupBox5.Controls.Add(Me.FullCtr10)
        Me.GroupBox5.Controls.Add(Me.Label9)
        Me.GroupBox5.Controls.Add(Me.Label10)
        Me.GroupBox5.Controls.Add(Me.FullCtr5)
        Me.GroupBox5.Controls.Add(Me.Label5)
        Me.GroupBox5.Controls.Add(Me.FullCtr6)
        Me.GroupBox5.Controls.Add(Me.FullCtr7)
        Me.GroupBox5.Controls.Add(Me.Label6)
        Me.GroupBox5.Controls.Add(Me.Label7)
        Me.GroupBox5.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(186, 274)
        Me.GroupBox5.TabIndex = 3
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Tag = "19"
        Me.GroupBox5.Text = "Livello minimo tubi"
        '
        'FullCtr8
        '
        Me.FullCtr8.Location = New System.Drawing.Point(121, 148)
        Me.FullCtr8.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.FullCtr8.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.FullCtr8.Name = "FullCtr8"
        Me.FullCtr8.ShowTextValue = Nothing
        Me.FullCtr8.Size = New System.Drawing.Size(59, 20)
        Me.FullCtr8.TabIndex = 17
        Me.FullCtr8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.FullCtr8.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label8
        '
        Me.Label8.AutoEllipsis = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(6, 146)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(109, 20)
        Me.Label8.TabIndex = 16
        Me.Label8.Tag = "20"
        Me.Label8.Text = "Tubo 6"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FullCtr9
        '
        Me.FullCtr9.Location = New System.Drawing.Point(121, 122)
        Me.FullCtr9.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.FullCtr9.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.FullCtr9.Name = "FullCtr9"
        Me.FullCtr9.ShowTextValue = Nothing
        Me.FullCtr9.Size = New System.Drawing.Size(59, 20)
        Me.FullCtr9.TabIndex = 15
        Me.FullCtr9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.FullCtr9.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'FullCtr10
        '
        Me.FullCtr10.Location = New System.Drawing.Point(121, 96)
        Me.FullCtr10.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.FullCtr10.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.FullCtr10.Name = "FullCtr10"
        Me.FullCtr10.ShowTextValue = Nothing
        Me.FullCtr10.Size = New System.Drawing.Size(59, 20)
        Me.FullCtr10.TabIndex = 14
        Me.FullCtr10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.FullCtr10.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label9
        '
        Me.Label9.AutoEllipsis = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(6, 120)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(109, 20)
        Me.Label9.TabIndex = 13
        Me.Label9.Tag = "20"
        Me.Label9.Text = "Tubo 5"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.AutoEllipsis = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(6, 94)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(109, 20)
        Me.Label10.TabIndex = 12
        Me.Label10.Tag = "20"
        Me.Label10.Text = "Tubo 4"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FullCtr5
        '
        Me.FullCtr5.Location = New System.Drawing.Point(121, 70)
        Me.FullCtr5.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.FullCtr5.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.FullCtr5.Name = "FullCtr5"
        Me.FullCtr5.ShowTextValue = Nothing
        Me.FullCtr5.Size = New System.Drawing.Size(59, 20)
        Me.FullCtr5.TabIndex = 11
        Me.FullCtr5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.FullCtr5.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label5
        '
        Me.Label5.AutoEllipsis = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(6, 68)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(109, 20)
        Me.Label5.TabIndex = 10
        Me.Label5.Tag = "20"
        Me.Label5.Text = "Tubo 3"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FullCtr6
        '
        Me.FullCtr6.Location = New System.Drawing.Point(121, 44)
        Me.FullCtr6.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.FullCtr6.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.FullCtr6.Name = "FullCtr6"
        Me.FullCtr6.ShowTextValue = Nothing
        Me.FullCtr6.Size = New System.Drawing.Size(59, 20)
        Me.FullCtr6.TabIndex = 9
        Me.FullCtr6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.FullCtr6.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'FullCtr7
        '
        Me.FullCtr7.Location = New System.Drawing.Point(121, 18)
        Me.FullCtr7.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.FullCtr7.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.FullCtr7.Name = "FullCtr7"
        Me.FullCtr7.ShowTextValue = Nothing
        Me.FullCtr7.Size = New System.Drawing.Size(59, 20)
        Me.FullCtr7.TabIndex = 8
        Me.FullCtr7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.FullCtr7.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label6
        '
        Me.Label6.AutoEllipsis = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(6, 42)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(109, 20)
        Me.Label6.TabIndex = 7
        Me.Label6.Tag = "20"
        Me.Label6.Text = "Tubo 2"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.AutoEllipsis = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(6, 16)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(109, 20)
        Me.Label7.TabIndex = 5
        Me.Label7.Tag = "20"
        Me.Label7.Text = "Tubo 1"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.GroupBox7)
        Me.TabPage3.Controls.Add(Me.GroupBox8)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(289, 287)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Tag = "22"
        Me.TabPage3.Text = "Valori token MDB"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.CheckBox16)
        Me.GroupBox7.Controls.Add(Me.CheckBox17)
        Me.GroupBox7.Controls.Add(Me.CheckBox18)
        Me.GroupBox7.Controls.Add(Me.CheckBox19)
        Me.GroupBox7.Location = New System.Drawing.Point(6, 108)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(277, 172)
        Me.GroupBox7.TabIndex = 5
        Me.GroupBox7.TabStop = False
        '
        'CheckBox16
        '
        Me.CheckBox16.AutoEllipsis = True
        Me.CheckBox16.Location = New System.Drawing.Point(6, 97)
        Me.CheckBox16.Name = "CheckBox16"
        Me.CheckBox16.Size = New System.Drawing.Size(265, 20)
        Me.CheckBox16.TabIndex = 5
        Me.CheckBox16.Tag = "29"
        Me.CheckBox16.Text = "ExChg e token"
        Me.CheckBox16.UseVisualStyleBackColor = True
        '
        'CheckBox17
        '
        Me.CheckBox17.AutoEllipsis = True
        Me.CheckBox17.Location = New System.Drawing.Point(6, 71)
        Me.CheckBox17.Name = "CheckBox17"
        Me.CheckBox17.Size = New System.Drawing.Size(265, 20)
        Me.CheckBox17.TabIndex = 4
        Me.CheckBox17.Tag = "28"
        Me.CheckBox17.Text = "Ricarica token"
        Me.CheckBox17.UseVisualStyleBackColor = True
        '
        'CheckBox18
        '
        Me.CheckBox18.AutoEllipsis = True
        Me.CheckBox18.Location = New System.Drawing.Point(6, 45)
        Me.CheckBox18.Name = "CheckBox18"
        Me.CheckBox18.Size = New System.Drawing.Size(265, 20)
        Me.CheckBox18.TabIndex = 3
        Me.CheckBox18.Tag = "27"
        Me.CheckBox18.Text = "Cambio token"
        Me.CheckBox18.UseVisualStyleBackColor = True
        '
        'CheckBox19
        '
        Me.CheckBox19.AutoEllipsis = True
        Me.CheckBox19.Location = New System.Drawing.Point(6, 19)
        Me.CheckBox19.Name = "CheckBox19"
        Me.CheckBox19.Size = New System.Drawing.Size(265, 20)
        Me.CheckBox19.TabIndex = 2
        Me.CheckBox19.Tag = "26"
        Me.CheckBox19.Text = "Abilita token"
        Me.CheckBox19.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.FullCtr11)
        Me.GroupBox8.Controls.Add(Me.Label11)
        Me.GroupBox8.Controls.Add(Me.FullCtr12)
        Me.GroupBox8.Controls.Add(Me.FullCtr13)
        Me.GroupBox8.Controls.Add(Me.Label12)
        Me.GroupBox8.Controls.Add(Me.Label13)
        Me.GroupBox8.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(277, 96)
        Me.GroupBox8.TabIndex = 4
        Me.GroupBox8.TabStop = False
        '
        'FullCtr11
        '
        Me.FullCtr11.Location = New System.Drawing.Point(212, 70)
        Me.FullCtr11.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.FullCtr11.Name = "FullCtr11"
        Me.FullCtr11.ShowTextValue = Nothing
        Me.FullCtr11.Size = New System.Drawing.Size(59, 20)
        Me.FullCtr11.TabIndex = 11
        Me.FullCtr11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label11
        '
        Me.Label11.AutoEllipsis = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(6, 68)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(200, 20)
        Me.Label11.TabIndex = 10
        Me.Label11.Tag = "25"
        Me.Label11.Text = "Token 3"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FullCtr12
        '
        Me.FullCtr12.Location = New System.Drawing.Point(212, 44)
        Me.FullCtr12.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.FullCtr12.Name = "FullCtr12"
        Me.FullCtr12.ShowTextValue = Nothing
        Me.FullCtr12.Size = New System.Drawing.Size(59, 20)
        Me.FullCtr12.TabIndex = 9
        Me.FullCtr12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FullCtr13
        '
        Me.FullCtr13.Location = New System.Drawing.Point(212, 18)
        Me.FullCtr13.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.FullCtr13.Name = "FullCtr13"
        Me.FullCtr13.ShowTextValue = Nothing
        Me.FullCtr13.Size = New System.Drawing.Size(59, 20)
        Me.FullCtr13.TabIndex = 8
        Me.FullCtr13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label12
        '
        Me.Label12.AutoEllipsis = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(6, 42)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(200, 20)
        Me.Label12.TabIndex = 7
        Me.Label12.Tag = "24"
        Me.Label12.Text = "Token 2"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.AutoEllipsis = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(6, 16)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(200, 20)
        Me.Label13.TabIndex = 5
        Me.Label13.Tag = "23"
        Me.Label13.Text = "Token 1"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.ComboBox1)
        Me.GroupBox9.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(226, 49)
        Me.GroupBox9.TabIndex = 3
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Tag = "2"
        Me.GroupBox9.Text = "Sistema di pagamento"
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"Parallelo", "Executive", "ECS differenziale", "Price holding", "MDB"})
        Me.ComboBox1.Location = New System.Drawing.Point(9, 19)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(207, 21)
        Me.ComboBox1.TabIndex = 0
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.ComboBox2)
        Me.GroupBox10.Location = New System.Drawing.Point(12, 66)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(226, 49)
        Me.GroupBox10.TabIndex = 4
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Tag = "3"
        Me.GroupBox10.Text = "Punto decimale"
        '
        'ComboBox2
        '
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {"00000", "0000.0", "000.00", "00.000"})
        Me.ComboBox2.Location = New System.Drawing.Point(9, 19)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(207, 21)
        Me.ComboBox2.TabIndex = 0
        '
        'Timer1
        '
        '
        'FrmSistemiPagamento
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.ClientSize = New System.Drawing.Size(562, 333)
        Me.Controls.Add(Me.GroupBox10)
        Me.Controls.Add(Me.GroupBox9)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "FrmSistemiPagamento"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = "1"
        Me.Text = "Sistemi di pagamento"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.FullCtr1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.FullCtr15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        CType(Me.FullCtr8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        CType(Me.FullCtr11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents FullCtr1 As ObsaRa.FullCtr
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents FullCtr0 As ObsaRa.FullCtr
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents FullCtr4 As ObsaRa.FullCtr
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents FullCtr3 As ObsaRa.FullCtr
    Friend WithEvents FullCtr2 As ObsaRa.FullCtr
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents FullCtr8 As ObsaRa.FullCtr
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents FullCtr9 As ObsaRa.FullCtr
    Friend WithEvents FullCtr10 As ObsaRa.FullCtr
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents FullCtr5 As ObsaRa.FullCtr
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents FullCtr6 As ObsaRa.FullCtr
    Friend WithEvents FullCtr7 As ObsaRa.FullCtr
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox14 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox13 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox12 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox11 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox10 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox9 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox16 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox17 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox18 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox19 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents FullCtr11 As ObsaRa.FullCtr
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents FullCtr12 As ObsaRa.FullCtr
    Friend WithEvents FullCtr13 As ObsaRa.FullCtr
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents FullCtr15 As ObsaRa.FullCtr
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents FullCtr14 As ObsaRa.FullCtr
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents CheckBox8 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox15 As System.Windows.Forms.CheckBox
End Class
