<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmOpzioni
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmOpzioni))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.FullCtr4 = New ObsaRa.FullCtr
        Me.Label10 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.TrackBar1 = New System.Windows.Forms.TrackBar
        Me.DomainUpDown2 = New System.Windows.Forms.DomainUpDown
        Me.Label9 = New System.Windows.Forms.Label
        Me.FullCtr7 = New ObsaRa.FullCtr
        Me.Label8 = New System.Windows.Forms.Label
        Me.FullCtr3 = New ObsaRa.FullCtr
        Me.Label3 = New System.Windows.Forms.Label
        Me.FullCtr2 = New ObsaRa.FullCtr
        Me.Label2 = New System.Windows.Forms.Label
        Me.FullCtr1 = New ObsaRa.FullCtr
        Me.Label1 = New System.Windows.Forms.Label
        Me.FullCtr0 = New ObsaRa.FullCtr
        Me.Label38 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.CheckBox16 = New System.Windows.Forms.CheckBox
        Me.CheckBox15 = New System.Windows.Forms.CheckBox
        Me.CheckBox14 = New System.Windows.Forms.CheckBox
        Me.CheckBox13 = New System.Windows.Forms.CheckBox
        Me.CheckBox12 = New System.Windows.Forms.CheckBox
        Me.CheckBox11 = New System.Windows.Forms.CheckBox
        Me.CheckBox10 = New System.Windows.Forms.CheckBox
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.CheckBox9 = New System.Windows.Forms.CheckBox
        Me.CheckBox8 = New System.Windows.Forms.CheckBox
        Me.CheckBox7 = New System.Windows.Forms.CheckBox
        Me.CheckBox6 = New System.Windows.Forms.CheckBox
        Me.CheckBox5 = New System.Windows.Forms.CheckBox
        Me.CheckBox4 = New System.Windows.Forms.CheckBox
        Me.CheckBox3 = New System.Windows.Forms.CheckBox
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.FullCtr5 = New ObsaRa.FullCtr
        Me.Label11 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.GroupBox1.SuspendLayout()
        CType(Me.FullCtr4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.FullCtr5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.FullCtr4)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.TextBox1)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.TrackBar1)
        Me.GroupBox1.Controls.Add(Me.DomainUpDown2)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.FullCtr7)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.FullCtr3)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.FullCtr2)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.FullCtr1)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.FullCtr0)
        Me.GroupBox1.Controls.Add(Me.Label38)
        Me.GroupBox1.Location = New System.Drawing.Point(13, 13)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(259, 313)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Tag = "2"
        Me.GroupBox1.Text = "Parametri generali"
        '
        'FullCtr4
        '
        Me.FullCtr4.Location = New System.Drawing.Point(146, 156)
        Me.FullCtr4.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.FullCtr4.Name = "FullCtr4"
        Me.FullCtr4.ShowTextValue = Nothing
        Me.FullCtr4.Size = New System.Drawing.Size(103, 20)
        Me.FullCtr4.TabIndex = 46
        Me.FullCtr4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label10
        '
        Me.Label10.AutoEllipsis = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(7, 156)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(135, 20)
        Me.Label10.TabIndex = 47
        Me.Label10.Tag = "24"
        Me.Label10.Text = "Tipo dati MDB"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(146, 183)
        Me.TextBox1.MaxLength = 10
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(103, 20)
        Me.TextBox1.TabIndex = 45
        '
        'Label7
        '
        Me.Label7.AutoEllipsis = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(7, 183)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(135, 20)
        Me.Label7.TabIndex = 44
        Me.Label7.Tag = "23"
        Me.Label7.Text = "Number Machine Assert"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.AutoEllipsis = True
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(201, 217)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(47, 12)
        Me.Label6.TabIndex = 42
        Me.Label6.Tag = ""
        Me.Label6.Text = "DEX-UCS"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.AutoEllipsis = True
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(150, 217)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(41, 12)
        Me.Label5.TabIndex = 41
        Me.Label5.Tag = ""
        Me.Label5.Text = "DDCMP"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.AutoEllipsis = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(6, 239)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(135, 20)
        Me.Label4.TabIndex = 40
        Me.Label4.Tag = "20"
        Me.Label4.Text = "Protocollo EVA-DTS"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TrackBar1
        '
        Me.TrackBar1.Location = New System.Drawing.Point(157, 227)
        Me.TrackBar1.Maximum = 1
        Me.TrackBar1.Name = "TrackBar1"
        Me.TrackBar1.Size = New System.Drawing.Size(80, 45)
        Me.TrackBar1.TabIndex = 39
        Me.TrackBar1.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'DomainUpDown2
        '
        Me.DomainUpDown2.BackColor = System.Drawing.Color.White
        Me.DomainUpDown2.Items.Add("Lingua 1")
        Me.DomainUpDown2.Items.Add("Lingua 2")
        Me.DomainUpDown2.Items.Add("Lingua 3")
        Me.DomainUpDown2.Items.Add("Lingua 4")
        Me.DomainUpDown2.Items.Add("Lingua 5")
        Me.DomainUpDown2.Location = New System.Drawing.Point(147, 279)
        Me.DomainUpDown2.Name = "DomainUpDown2"
        Me.DomainUpDown2.ReadOnly = True
        Me.DomainUpDown2.Size = New System.Drawing.Size(103, 20)
        Me.DomainUpDown2.TabIndex = 38
        '
        'Label9
        '
        Me.Label9.AutoEllipsis = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(7, 277)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(135, 20)
        Me.Label9.TabIndex = 37
        Me.Label9.Tag = "8"
        Me.Label9.Text = "Lingua"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FullCtr7
        '
        Me.FullCtr7.Location = New System.Drawing.Point(146, 129)
        Me.FullCtr7.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.FullCtr7.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.FullCtr7.Name = "FullCtr7"
        Me.FullCtr7.ShowTextValue = Nothing
        Me.FullCtr7.Size = New System.Drawing.Size(103, 20)
        Me.FullCtr7.TabIndex = 35
        Me.FullCtr7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.FullCtr7.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label8
        '
        Me.Label8.AutoEllipsis = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(7, 129)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(135, 20)
        Me.Label8.TabIndex = 36
        Me.Label8.Tag = "7"
        Me.Label8.Text = "Livello EVA-DTS"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FullCtr3
        '
        Me.FullCtr3.Location = New System.Drawing.Point(146, 102)
        Me.FullCtr3.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.FullCtr3.Name = "FullCtr3"
        Me.FullCtr3.ShowTextValue = Nothing
        Me.FullCtr3.Size = New System.Drawing.Size(103, 20)
        Me.FullCtr3.TabIndex = 24
        Me.FullCtr3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.AutoEllipsis = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(7, 102)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(135, 20)
        Me.Label3.TabIndex = 25
        Me.Label3.Tag = "6"
        Me.Label3.Text = "Currency code"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FullCtr2
        '
        Me.FullCtr2.Location = New System.Drawing.Point(146, 75)
        Me.FullCtr2.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.FullCtr2.Name = "FullCtr2"
        Me.FullCtr2.ShowTextValue = Nothing
        Me.FullCtr2.Size = New System.Drawing.Size(103, 20)
        Me.FullCtr2.TabIndex = 22
        Me.FullCtr2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.AutoEllipsis = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(7, 75)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(135, 20)
        Me.Label2.TabIndex = 23
        Me.Label2.Tag = "5"
        Me.Label2.Text = "Numero cliente"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FullCtr1
        '
        Me.FullCtr1.Location = New System.Drawing.Point(146, 48)
        Me.FullCtr1.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.FullCtr1.Name = "FullCtr1"
        Me.FullCtr1.ShowTextValue = Nothing
        Me.FullCtr1.Size = New System.Drawing.Size(103, 20)
        Me.FullCtr1.TabIndex = 20
        Me.FullCtr1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.AutoEllipsis = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(7, 48)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(135, 20)
        Me.Label1.TabIndex = 21
        Me.Label1.Tag = "4"
        Me.Label1.Text = "Numero locazione"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FullCtr0
        '
        Me.FullCtr0.Location = New System.Drawing.Point(146, 21)
        Me.FullCtr0.Maximum = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.FullCtr0.Name = "FullCtr0"
        Me.FullCtr0.ShowTextValue = Nothing
        Me.FullCtr0.Size = New System.Drawing.Size(103, 20)
        Me.FullCtr0.TabIndex = 18
        Me.FullCtr0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label38
        '
        Me.Label38.AutoEllipsis = True
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(7, 21)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(135, 20)
        Me.Label38.TabIndex = 19
        Me.Label38.Tag = "3"
        Me.Label38.Text = "Numero macchina"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.CheckBox16)
        Me.GroupBox2.Controls.Add(Me.CheckBox15)
        Me.GroupBox2.Controls.Add(Me.CheckBox14)
        Me.GroupBox2.Controls.Add(Me.CheckBox13)
        Me.GroupBox2.Controls.Add(Me.CheckBox12)
        Me.GroupBox2.Controls.Add(Me.CheckBox11)
        Me.GroupBox2.Controls.Add(Me.CheckBox10)
        Me.GroupBox2.Controls.Add(Me.CheckBox2)
        Me.GroupBox2.Controls.Add(Me.CheckBox9)
        Me.GroupBox2.Controls.Add(Me.CheckBox8)
        Me.GroupBox2.Controls.Add(Me.CheckBox7)
        Me.GroupBox2.Controls.Add(Me.CheckBox6)
        Me.GroupBox2.Controls.Add(Me.CheckBox5)
        Me.GroupBox2.Controls.Add(Me.CheckBox4)
        Me.GroupBox2.Controls.Add(Me.CheckBox3)
        Me.GroupBox2.Controls.Add(Me.CheckBox1)
        Me.GroupBox2.Location = New System.Drawing.Point(283, 12)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(226, 367)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Tag = "9"
        Me.GroupBox2.Text = "Abilitazioni"
        '
        'CheckBox16
        '
        Me.CheckBox16.AutoEllipsis = True
        Me.CheckBox16.Location = New System.Drawing.Point(6, 336)
        Me.CheckBox16.Name = "CheckBox16"
        Me.CheckBox16.Size = New System.Drawing.Size(214, 20)
        Me.CheckBox16.TabIndex = 17
        Me.CheckBox16.Tag = "28"
        Me.CheckBox16.Text = "Timeout prelievo bicchiere"
        Me.CheckBox16.UseVisualStyleBackColor = True
        '
        'CheckBox15
        '
        Me.CheckBox15.AutoEllipsis = True
        Me.CheckBox15.Location = New System.Drawing.Point(6, 315)
        Me.CheckBox15.Name = "CheckBox15"
        Me.CheckBox15.Size = New System.Drawing.Size(214, 20)
        Me.CheckBox15.TabIndex = 16
        Me.CheckBox15.Tag = "27"
        Me.CheckBox15.Text = "Sicurezza erogazione"
        Me.CheckBox15.UseVisualStyleBackColor = True
        '
        'CheckBox14
        '
        Me.CheckBox14.AutoEllipsis = True
        Me.CheckBox14.Location = New System.Drawing.Point(6, 294)
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.Size = New System.Drawing.Size(214, 20)
        Me.CheckBox14.TabIndex = 15
        Me.CheckBox14.Tag = "26"
        Me.CheckBox14.Text = "Attivazione blocco bicchieri"
        Me.CheckBox14.UseVisualStyleBackColor = True
        '
        'CheckBox13
        '
        Me.CheckBox13.AutoEllipsis = True
        Me.CheckBox13.Location = New System.Drawing.Point(6, 273)
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.Size = New System.Drawing.Size(214, 20)
        Me.CheckBox13.TabIndex = 14
        Me.CheckBox13.Tag = "25"
        Me.CheckBox13.Text = "Sciroppo prima"
        Me.CheckBox13.UseVisualStyleBackColor = True
        '
        'CheckBox12
        '
        Me.CheckBox12.AutoEllipsis = True
        Me.CheckBox12.Location = New System.Drawing.Point(6, 252)
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.Size = New System.Drawing.Size(214, 20)
        Me.CheckBox12.TabIndex = 13
        Me.CheckBox12.Tag = "22"
        Me.CheckBox12.Text = "Barra erogazione"
        Me.CheckBox12.UseVisualStyleBackColor = True
        '
        'CheckBox11
        '
        Me.CheckBox11.AutoEllipsis = True
        Me.CheckBox11.Location = New System.Drawing.Point(6, 231)
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.Size = New System.Drawing.Size(214, 20)
        Me.CheckBox11.TabIndex = 12
        Me.CheckBox11.Tag = "21"
        Me.CheckBox11.Text = "Barra da 0"
        Me.CheckBox11.UseVisualStyleBackColor = True
        '
        'CheckBox10
        '
        Me.CheckBox10.AutoEllipsis = True
        Me.CheckBox10.Location = New System.Drawing.Point(6, 210)
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Size = New System.Drawing.Size(214, 20)
        Me.CheckBox10.TabIndex = 11
        Me.CheckBox10.Tag = "19"
        Me.CheckBox10.Text = "Vuoto cartuccia bloccante"
        Me.CheckBox10.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoEllipsis = True
        Me.CheckBox2.Location = New System.Drawing.Point(6, 189)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(214, 20)
        Me.CheckBox2.TabIndex = 10
        Me.CheckBox2.Tag = "18"
        Me.CheckBox2.Text = "Visualizzazione battute"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'CheckBox9
        '
        Me.CheckBox9.AutoEllipsis = True
        Me.CheckBox9.Location = New System.Drawing.Point(6, 168)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Size = New System.Drawing.Size(214, 20)
        Me.CheckBox9.TabIndex = 9
        Me.CheckBox9.Tag = "17"
        Me.CheckBox9.Text = "Lavaggio freddo"
        Me.CheckBox9.UseVisualStyleBackColor = True
        '
        'CheckBox8
        '
        Me.CheckBox8.AutoEllipsis = True
        Me.CheckBox8.Location = New System.Drawing.Point(6, 147)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(214, 20)
        Me.CheckBox8.TabIndex = 8
        Me.CheckBox8.Tag = "16"
        Me.CheckBox8.Text = "Barra dopo credito"
        Me.CheckBox8.UseVisualStyleBackColor = True
        '
        'CheckBox7
        '
        Me.CheckBox7.AutoEllipsis = True
        Me.CheckBox7.Location = New System.Drawing.Point(6, 126)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(214, 20)
        Me.CheckBox7.TabIndex = 7
        Me.CheckBox7.Tag = "15"
        Me.CheckBox7.Text = "Zucchero espresso"
        Me.CheckBox7.UseVisualStyleBackColor = True
        '
        'CheckBox6
        '
        Me.CheckBox6.AutoEllipsis = True
        Me.CheckBox6.Location = New System.Drawing.Point(6, 105)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(214, 20)
        Me.CheckBox6.TabIndex = 6
        Me.CheckBox6.Tag = "14"
        Me.CheckBox6.Text = "Sensore bicchieri"
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'CheckBox5
        '
        Me.CheckBox5.AutoEllipsis = True
        Me.CheckBox5.Location = New System.Drawing.Point(6, 84)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(214, 20)
        Me.CheckBox5.TabIndex = 5
        Me.CheckBox5.Tag = "13"
        Me.CheckBox5.Text = "Erogazione NO bicchiere"
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoEllipsis = True
        Me.CheckBox4.Location = New System.Drawing.Point(6, 63)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(214, 20)
        Me.CheckBox4.TabIndex = 4
        Me.CheckBox4.Tag = "12"
        Me.CheckBox4.Text = "Ciclo lavaggio"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoEllipsis = True
        Me.CheckBox3.Location = New System.Drawing.Point(6, 42)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(214, 20)
        Me.CheckBox3.TabIndex = 3
        Me.CheckBox3.Tag = "11"
        Me.CheckBox3.Text = "Lavaggio"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoEllipsis = True
        Me.CheckBox1.Location = New System.Drawing.Point(6, 21)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(214, 20)
        Me.CheckBox1.TabIndex = 1
        Me.CheckBox1.Tag = "10"
        Me.CheckBox1.Text = "Macinatura istantanea"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'FullCtr5
        '
        Me.FullCtr5.Location = New System.Drawing.Point(148, 16)
        Me.FullCtr5.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.FullCtr5.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.FullCtr5.Name = "FullCtr5"
        Me.FullCtr5.ShowTextValue = Nothing
        Me.FullCtr5.Size = New System.Drawing.Size(103, 20)
        Me.FullCtr5.TabIndex = 48
        Me.FullCtr5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.FullCtr5.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label11
        '
        Me.Label11.AutoEllipsis = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(8, 16)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(135, 20)
        Me.Label11.TabIndex = 49
        Me.Label11.Tag = "29"
        Me.Label11.Text = "Tentativi sgancio bicchiere"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.FullCtr5)
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 334)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(260, 45)
        Me.GroupBox3.TabIndex = 50
        Me.GroupBox3.TabStop = False
        '
        'FrmOpzioni
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.ClientSize = New System.Drawing.Size(520, 389)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "FrmOpzioni"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = "1"
        Me.Text = "Opzioni"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.FullCtr4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.FullCtr5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents FullCtr3 As ObsaRa.FullCtr
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents FullCtr2 As ObsaRa.FullCtr
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents FullCtr1 As ObsaRa.FullCtr
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents FullCtr0 As ObsaRa.FullCtr
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents DomainUpDown2 As System.Windows.Forms.DomainUpDown
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents FullCtr7 As ObsaRa.FullCtr
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox9 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox8 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox10 As System.Windows.Forms.CheckBox
    Friend WithEvents TrackBar1 As System.Windows.Forms.TrackBar
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents CheckBox12 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox11 As System.Windows.Forms.CheckBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents FullCtr4 As ObsaRa.FullCtr
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents CheckBox13 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox14 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox15 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox16 As System.Windows.Forms.CheckBox
    Friend WithEvents FullCtr5 As ObsaRa.FullCtr
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
End Class
