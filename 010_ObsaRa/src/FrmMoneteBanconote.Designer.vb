<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmMoneteBanconote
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmMoneteBanconote))
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.CheckBox16 = New System.Windows.Forms.CheckBox
        Me.FullCtr16 = New ObsaRa.FullCtr
        Me.CheckBox15 = New System.Windows.Forms.CheckBox
        Me.FullCtr15 = New ObsaRa.FullCtr
        Me.CheckBox14 = New System.Windows.Forms.CheckBox
        Me.FullCtr14 = New ObsaRa.FullCtr
        Me.CheckBox13 = New System.Windows.Forms.CheckBox
        Me.FullCtr13 = New ObsaRa.FullCtr
        Me.CheckBox12 = New System.Windows.Forms.CheckBox
        Me.FullCtr12 = New ObsaRa.FullCtr
        Me.CheckBox11 = New System.Windows.Forms.CheckBox
        Me.FullCtr11 = New ObsaRa.FullCtr
        Me.CheckBox10 = New System.Windows.Forms.CheckBox
        Me.FullCtr10 = New ObsaRa.FullCtr
        Me.CheckBox9 = New System.Windows.Forms.CheckBox
        Me.FullCtr9 = New ObsaRa.FullCtr
        Me.CheckBox8 = New System.Windows.Forms.CheckBox
        Me.FullCtr8 = New ObsaRa.FullCtr
        Me.CheckBox7 = New System.Windows.Forms.CheckBox
        Me.FullCtr7 = New ObsaRa.FullCtr
        Me.CheckBox6 = New System.Windows.Forms.CheckBox
        Me.FullCtr6 = New ObsaRa.FullCtr
        Me.CheckBox5 = New System.Windows.Forms.CheckBox
        Me.FullCtr5 = New ObsaRa.FullCtr
        Me.CheckBox4 = New System.Windows.Forms.CheckBox
        Me.FullCtr4 = New ObsaRa.FullCtr
        Me.CheckBox3 = New System.Windows.Forms.CheckBox
        Me.FullCtr3 = New ObsaRa.FullCtr
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.FullCtr2 = New ObsaRa.FullCtr
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.FullCtr1 = New ObsaRa.FullCtr
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.CheckBox17 = New System.Windows.Forms.CheckBox
        Me.FullCtr17 = New ObsaRa.FullCtr
        Me.CheckBox18 = New System.Windows.Forms.CheckBox
        Me.FullCtr18 = New ObsaRa.FullCtr
        Me.CheckBox19 = New System.Windows.Forms.CheckBox
        Me.FullCtr19 = New ObsaRa.FullCtr
        Me.CheckBox20 = New System.Windows.Forms.CheckBox
        Me.FullCtr20 = New ObsaRa.FullCtr
        Me.CheckBox21 = New System.Windows.Forms.CheckBox
        Me.FullCtr21 = New ObsaRa.FullCtr
        Me.CheckBox22 = New System.Windows.Forms.CheckBox
        Me.FullCtr22 = New ObsaRa.FullCtr
        Me.CheckBox23 = New System.Windows.Forms.CheckBox
        Me.FullCtr23 = New ObsaRa.FullCtr
        Me.CheckBox24 = New System.Windows.Forms.CheckBox
        Me.FullCtr24 = New ObsaRa.FullCtr
        Me.CheckBox25 = New System.Windows.Forms.CheckBox
        Me.FullCtr25 = New ObsaRa.FullCtr
        Me.CheckBox26 = New System.Windows.Forms.CheckBox
        Me.FullCtr26 = New ObsaRa.FullCtr
        Me.CheckBox27 = New System.Windows.Forms.CheckBox
        Me.FullCtr27 = New ObsaRa.FullCtr
        Me.CheckBox28 = New System.Windows.Forms.CheckBox
        Me.FullCtr28 = New ObsaRa.FullCtr
        Me.CheckBox29 = New System.Windows.Forms.CheckBox
        Me.FullCtr29 = New ObsaRa.FullCtr
        Me.CheckBox30 = New System.Windows.Forms.CheckBox
        Me.FullCtr30 = New ObsaRa.FullCtr
        Me.CheckBox31 = New System.Windows.Forms.CheckBox
        Me.FullCtr31 = New ObsaRa.FullCtr
        Me.CheckBox32 = New System.Windows.Forms.CheckBox
        Me.FullCtr32 = New ObsaRa.FullCtr
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox2.SuspendLayout()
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
        Me.GroupBox1.SuspendLayout()
        CType(Me.FullCtr17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr32, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.CheckBox16)
        Me.GroupBox2.Controls.Add(Me.FullCtr16)
        Me.GroupBox2.Controls.Add(Me.CheckBox15)
        Me.GroupBox2.Controls.Add(Me.FullCtr15)
        Me.GroupBox2.Controls.Add(Me.CheckBox14)
        Me.GroupBox2.Controls.Add(Me.FullCtr14)
        Me.GroupBox2.Controls.Add(Me.CheckBox13)
        Me.GroupBox2.Controls.Add(Me.FullCtr13)
        Me.GroupBox2.Controls.Add(Me.CheckBox12)
        Me.GroupBox2.Controls.Add(Me.FullCtr12)
        Me.GroupBox2.Controls.Add(Me.CheckBox11)
        Me.GroupBox2.Controls.Add(Me.FullCtr11)
        Me.GroupBox2.Controls.Add(Me.CheckBox10)
        Me.GroupBox2.Controls.Add(Me.FullCtr10)
        Me.GroupBox2.Controls.Add(Me.CheckBox9)
        Me.GroupBox2.Controls.Add(Me.FullCtr9)
        Me.GroupBox2.Controls.Add(Me.CheckBox8)
        Me.GroupBox2.Controls.Add(Me.FullCtr8)
        Me.GroupBox2.Controls.Add(Me.CheckBox7)
        Me.GroupBox2.Controls.Add(Me.FullCtr7)
        Me.GroupBox2.Controls.Add(Me.CheckBox6)
        Me.GroupBox2.Controls.Add(Me.FullCtr6)
        Me.GroupBox2.Controls.Add(Me.CheckBox5)
        Me.GroupBox2.Controls.Add(Me.FullCtr5)
        Me.GroupBox2.Controls.Add(Me.CheckBox4)
        Me.GroupBox2.Controls.Add(Me.FullCtr4)
        Me.GroupBox2.Controls.Add(Me.CheckBox3)
        Me.GroupBox2.Controls.Add(Me.FullCtr3)
        Me.GroupBox2.Controls.Add(Me.CheckBox2)
        Me.GroupBox2.Controls.Add(Me.FullCtr2)
        Me.GroupBox2.Controls.Add(Me.CheckBox1)
        Me.GroupBox2.Controls.Add(Me.FullCtr1)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(216, 437)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Tag = "2"
        Me.GroupBox2.Text = "Monete"
        '
        'CheckBox16
        '
        Me.CheckBox16.AutoEllipsis = True
        Me.CheckBox16.Location = New System.Drawing.Point(12, 408)
        Me.CheckBox16.Name = "CheckBox16"
        Me.CheckBox16.Size = New System.Drawing.Size(131, 20)
        Me.CheckBox16.TabIndex = 37
        Me.CheckBox16.Tag = "3"
        Me.CheckBox16.Text = "Moneta XX"
        Me.CheckBox16.UseVisualStyleBackColor = True
        '
        'FullCtr16
        '
        Me.FullCtr16.Location = New System.Drawing.Point(149, 409)
        Me.FullCtr16.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.FullCtr16.Name = "FullCtr16"
        Me.FullCtr16.ShowTextValue = Nothing
        Me.FullCtr16.Size = New System.Drawing.Size(61, 20)
        Me.FullCtr16.TabIndex = 36
        Me.FullCtr16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox15
        '
        Me.CheckBox15.AutoEllipsis = True
        Me.CheckBox15.Location = New System.Drawing.Point(12, 382)
        Me.CheckBox15.Name = "CheckBox15"
        Me.CheckBox15.Size = New System.Drawing.Size(131, 20)
        Me.CheckBox15.TabIndex = 35
        Me.CheckBox15.Tag = "3"
        Me.CheckBox15.Text = "Moneta XX"
        Me.CheckBox15.UseVisualStyleBackColor = True
        '
        'FullCtr15
        '
        Me.FullCtr15.Location = New System.Drawing.Point(149, 383)
        Me.FullCtr15.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.FullCtr15.Name = "FullCtr15"
        Me.FullCtr15.ShowTextValue = Nothing
        Me.FullCtr15.Size = New System.Drawing.Size(61, 20)
        Me.FullCtr15.TabIndex = 34
        Me.FullCtr15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox14
        '
        Me.CheckBox14.AutoEllipsis = True
        Me.CheckBox14.Location = New System.Drawing.Point(12, 356)
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.Size = New System.Drawing.Size(131, 20)
        Me.CheckBox14.TabIndex = 33
        Me.CheckBox14.Tag = "3"
        Me.CheckBox14.Text = "Moneta XX"
        Me.CheckBox14.UseVisualStyleBackColor = True
        '
        'FullCtr14
        '
        Me.FullCtr14.Location = New System.Drawing.Point(149, 357)
        Me.FullCtr14.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.FullCtr14.Name = "FullCtr14"
        Me.FullCtr14.ShowTextValue = Nothing
        Me.FullCtr14.Size = New System.Drawing.Size(61, 20)
        Me.FullCtr14.TabIndex = 32
        Me.FullCtr14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox13
        '
        Me.CheckBox13.AutoEllipsis = True
        Me.CheckBox13.Location = New System.Drawing.Point(12, 330)
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.Size = New System.Drawing.Size(131, 20)
        Me.CheckBox13.TabIndex = 31
        Me.CheckBox13.Tag = "3"
        Me.CheckBox13.Text = "Moneta XX"
        Me.CheckBox13.UseVisualStyleBackColor = True
        '
        'FullCtr13
        '
        Me.FullCtr13.Location = New System.Drawing.Point(149, 331)
        Me.FullCtr13.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.FullCtr13.Name = "FullCtr13"
        Me.FullCtr13.ShowTextValue = Nothing
        Me.FullCtr13.Size = New System.Drawing.Size(61, 20)
        Me.FullCtr13.TabIndex = 30
        Me.FullCtr13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox12
        '
        Me.CheckBox12.AutoEllipsis = True
        Me.CheckBox12.Location = New System.Drawing.Point(12, 304)
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.Size = New System.Drawing.Size(131, 20)
        Me.CheckBox12.TabIndex = 29
        Me.CheckBox12.Tag = "3"
        Me.CheckBox12.Text = "Moneta XX"
        Me.CheckBox12.UseVisualStyleBackColor = True
        '
        'FullCtr12
        '
        Me.FullCtr12.Location = New System.Drawing.Point(149, 305)
        Me.FullCtr12.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.FullCtr12.Name = "FullCtr12"
        Me.FullCtr12.ShowTextValue = Nothing
        Me.FullCtr12.Size = New System.Drawing.Size(61, 20)
        Me.FullCtr12.TabIndex = 28
        Me.FullCtr12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox11
        '
        Me.CheckBox11.AutoEllipsis = True
        Me.CheckBox11.Location = New System.Drawing.Point(12, 278)
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.Size = New System.Drawing.Size(131, 20)
        Me.CheckBox11.TabIndex = 27
        Me.CheckBox11.Tag = "3"
        Me.CheckBox11.Text = "Moneta XX"
        Me.CheckBox11.UseVisualStyleBackColor = True
        '
        'FullCtr11
        '
        Me.FullCtr11.Location = New System.Drawing.Point(149, 279)
        Me.FullCtr11.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.FullCtr11.Name = "FullCtr11"
        Me.FullCtr11.ShowTextValue = Nothing
        Me.FullCtr11.Size = New System.Drawing.Size(61, 20)
        Me.FullCtr11.TabIndex = 26
        Me.FullCtr11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox10
        '
        Me.CheckBox10.AutoEllipsis = True
        Me.CheckBox10.Location = New System.Drawing.Point(12, 252)
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Size = New System.Drawing.Size(131, 20)
        Me.CheckBox10.TabIndex = 25
        Me.CheckBox10.Tag = "3"
        Me.CheckBox10.Text = "Moneta XX"
        Me.CheckBox10.UseVisualStyleBackColor = True
        '
        'FullCtr10
        '
        Me.FullCtr10.Location = New System.Drawing.Point(149, 253)
        Me.FullCtr10.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.FullCtr10.Name = "FullCtr10"
        Me.FullCtr10.ShowTextValue = Nothing
        Me.FullCtr10.Size = New System.Drawing.Size(61, 20)
        Me.FullCtr10.TabIndex = 24
        Me.FullCtr10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox9
        '
        Me.CheckBox9.AutoEllipsis = True
        Me.CheckBox9.Location = New System.Drawing.Point(12, 226)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Size = New System.Drawing.Size(131, 20)
        Me.CheckBox9.TabIndex = 23
        Me.CheckBox9.Tag = "3"
        Me.CheckBox9.Text = "Moneta XX"
        Me.CheckBox9.UseVisualStyleBackColor = True
        '
        'FullCtr9
        '
        Me.FullCtr9.Location = New System.Drawing.Point(149, 227)
        Me.FullCtr9.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.FullCtr9.Name = "FullCtr9"
        Me.FullCtr9.ShowTextValue = Nothing
        Me.FullCtr9.Size = New System.Drawing.Size(61, 20)
        Me.FullCtr9.TabIndex = 22
        Me.FullCtr9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox8
        '
        Me.CheckBox8.AutoEllipsis = True
        Me.CheckBox8.Location = New System.Drawing.Point(12, 200)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(131, 20)
        Me.CheckBox8.TabIndex = 21
        Me.CheckBox8.Tag = "3"
        Me.CheckBox8.Text = "Moneta XX"
        Me.CheckBox8.UseVisualStyleBackColor = True
        '
        'FullCtr8
        '
        Me.FullCtr8.Location = New System.Drawing.Point(149, 201)
        Me.FullCtr8.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.FullCtr8.Name = "FullCtr8"
        Me.FullCtr8.ShowTextValue = Nothing
        Me.FullCtr8.Size = New System.Drawing.Size(61, 20)
        Me.FullCtr8.TabIndex = 20
        Me.FullCtr8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox7
        '
        Me.CheckBox7.AutoEllipsis = True
        Me.CheckBox7.Location = New System.Drawing.Point(12, 174)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(131, 20)
        Me.CheckBox7.TabIndex = 19
        Me.CheckBox7.Tag = "3"
        Me.CheckBox7.Text = "Moneta XX"
        Me.CheckBox7.UseVisualStyleBackColor = True
        '
        'FullCtr7
        '
        Me.FullCtr7.Location = New System.Drawing.Point(149, 175)
        Me.FullCtr7.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.FullCtr7.Name = "FullCtr7"
        Me.FullCtr7.ShowTextValue = Nothing
        Me.FullCtr7.Size = New System.Drawing.Size(61, 20)
        Me.FullCtr7.TabIndex = 18
        Me.FullCtr7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox6
        '
        Me.CheckBox6.AutoEllipsis = True
        Me.CheckBox6.Location = New System.Drawing.Point(12, 148)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(131, 20)
        Me.CheckBox6.TabIndex = 17
        Me.CheckBox6.Tag = "3"
        Me.CheckBox6.Text = "Moneta XX"
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'FullCtr6
        '
        Me.FullCtr6.Location = New System.Drawing.Point(149, 149)
        Me.FullCtr6.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.FullCtr6.Name = "FullCtr6"
        Me.FullCtr6.ShowTextValue = Nothing
        Me.FullCtr6.Size = New System.Drawing.Size(61, 20)
        Me.FullCtr6.TabIndex = 16
        Me.FullCtr6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox5
        '
        Me.CheckBox5.AutoEllipsis = True
        Me.CheckBox5.Location = New System.Drawing.Point(12, 122)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(131, 20)
        Me.CheckBox5.TabIndex = 15
        Me.CheckBox5.Tag = "3"
        Me.CheckBox5.Text = "Moneta XX"
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'FullCtr5
        '
        Me.FullCtr5.Location = New System.Drawing.Point(149, 123)
        Me.FullCtr5.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.FullCtr5.Name = "FullCtr5"
        Me.FullCtr5.ShowTextValue = Nothing
        Me.FullCtr5.Size = New System.Drawing.Size(61, 20)
        Me.FullCtr5.TabIndex = 14
        Me.FullCtr5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoEllipsis = True
        Me.CheckBox4.Location = New System.Drawing.Point(12, 96)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(131, 20)
        Me.CheckBox4.TabIndex = 13
        Me.CheckBox4.Tag = "3"
        Me.CheckBox4.Text = "Moneta XX"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'FullCtr4
        '
        Me.FullCtr4.Location = New System.Drawing.Point(149, 97)
        Me.FullCtr4.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.FullCtr4.Name = "FullCtr4"
        Me.FullCtr4.ShowTextValue = Nothing
        Me.FullCtr4.Size = New System.Drawing.Size(61, 20)
        Me.FullCtr4.TabIndex = 12
        Me.FullCtr4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoEllipsis = True
        Me.CheckBox3.Location = New System.Drawing.Point(12, 70)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(131, 20)
        Me.CheckBox3.TabIndex = 11
        Me.CheckBox3.Tag = "3"
        Me.CheckBox3.Text = "Moneta XX"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'FullCtr3
        '
        Me.FullCtr3.Location = New System.Drawing.Point(149, 71)
        Me.FullCtr3.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.FullCtr3.Name = "FullCtr3"
        Me.FullCtr3.ShowTextValue = Nothing
        Me.FullCtr3.Size = New System.Drawing.Size(61, 20)
        Me.FullCtr3.TabIndex = 10
        Me.FullCtr3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoEllipsis = True
        Me.CheckBox2.Location = New System.Drawing.Point(12, 44)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(131, 20)
        Me.CheckBox2.TabIndex = 9
        Me.CheckBox2.Tag = "3"
        Me.CheckBox2.Text = "Moneta XX"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'FullCtr2
        '
        Me.FullCtr2.Location = New System.Drawing.Point(149, 45)
        Me.FullCtr2.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.FullCtr2.Name = "FullCtr2"
        Me.FullCtr2.ShowTextValue = Nothing
        Me.FullCtr2.Size = New System.Drawing.Size(61, 20)
        Me.FullCtr2.TabIndex = 8
        Me.FullCtr2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoEllipsis = True
        Me.CheckBox1.Location = New System.Drawing.Point(12, 18)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(131, 20)
        Me.CheckBox1.TabIndex = 7
        Me.CheckBox1.Tag = "3"
        Me.CheckBox1.Text = "Moneta XX"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'FullCtr1
        '
        Me.FullCtr1.Location = New System.Drawing.Point(149, 19)
        Me.FullCtr1.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.FullCtr1.Name = "FullCtr1"
        Me.FullCtr1.ShowTextValue = Nothing
        Me.FullCtr1.Size = New System.Drawing.Size(61, 20)
        Me.FullCtr1.TabIndex = 6
        Me.FullCtr1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.CheckBox17)
        Me.GroupBox1.Controls.Add(Me.FullCtr17)
        Me.GroupBox1.Controls.Add(Me.CheckBox18)
        Me.GroupBox1.Controls.Add(Me.FullCtr18)
        Me.GroupBox1.Controls.Add(Me.CheckBox19)
        Me.GroupBox1.Controls.Add(Me.FullCtr19)
        Me.GroupBox1.Controls.Add(Me.CheckBox20)
        Me.GroupBox1.Controls.Add(Me.FullCtr20)
        Me.GroupBox1.Controls.Add(Me.CheckBox21)
        Me.GroupBox1.Controls.Add(Me.FullCtr21)
        Me.GroupBox1.Controls.Add(Me.CheckBox22)
        Me.GroupBox1.Controls.Add(Me.FullCtr22)
        Me.GroupBox1.Controls.Add(Me.CheckBox23)
        Me.GroupBox1.Controls.Add(Me.FullCtr23)
        Me.GroupBox1.Controls.Add(Me.CheckBox24)
        Me.GroupBox1.Controls.Add(Me.FullCtr24)
        Me.GroupBox1.Controls.Add(Me.CheckBox25)
        Me.GroupBox1.Controls.Add(Me.FullCtr25)
        Me.GroupBox1.Controls.Add(Me.CheckBox26)
        Me.GroupBox1.Controls.Add(Me.FullCtr26)
        Me.GroupBox1.Controls.Add(Me.CheckBox27)
        Me.GroupBox1.Controls.Add(Me.FullCtr27)
        Me.GroupBox1.Controls.Add(Me.CheckBox28)
        Me.GroupBox1.Controls.Add(Me.FullCtr28)
        Me.GroupBox1.Controls.Add(Me.CheckBox29)
        Me.GroupBox1.Controls.Add(Me.FullCtr29)
        Me.GroupBox1.Controls.Add(Me.CheckBox30)
        Me.GroupBox1.Controls.Add(Me.FullCtr30)
        Me.GroupBox1.Controls.Add(Me.CheckBox31)
        Me.GroupBox1.Controls.Add(Me.FullCtr31)
        Me.GroupBox1.Controls.Add(Me.CheckBox32)
        Me.GroupBox1.Controls.Add(Me.FullCtr32)
        Me.GroupBox1.Location = New System.Drawing.Point(234, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(216, 437)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Tag = "4"
        Me.GroupBox1.Text = "Banconote"
        '
        'CheckBox17
        '
        Me.CheckBox17.AutoEllipsis = True
        Me.CheckBox17.Location = New System.Drawing.Point(12, 408)
        Me.CheckBox17.Name = "CheckBox17"
        Me.CheckBox17.Size = New System.Drawing.Size(131, 20)
        Me.CheckBox17.TabIndex = 37
        Me.CheckBox17.Tag = "5"
        Me.CheckBox17.Text = "Banconota XX"
        Me.CheckBox17.UseVisualStyleBackColor = True
        '
        'FullCtr17
        '
        Me.FullCtr17.Location = New System.Drawing.Point(149, 409)
        Me.FullCtr17.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.FullCtr17.Name = "FullCtr17"
        Me.FullCtr17.ShowTextValue = Nothing
        Me.FullCtr17.Size = New System.Drawing.Size(61, 20)
        Me.FullCtr17.TabIndex = 36
        Me.FullCtr17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox18
        '
        Me.CheckBox18.AutoEllipsis = True
        Me.CheckBox18.Location = New System.Drawing.Point(12, 382)
        Me.CheckBox18.Name = "CheckBox18"
        Me.CheckBox18.Size = New System.Drawing.Size(131, 20)
        Me.CheckBox18.TabIndex = 35
        Me.CheckBox18.Tag = "5"
        Me.CheckBox18.Text = "Banconota XX"
        Me.CheckBox18.UseVisualStyleBackColor = True
        '
        'FullCtr18
        '
        Me.FullCtr18.Location = New System.Drawing.Point(149, 383)
        Me.FullCtr18.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.FullCtr18.Name = "FullCtr18"
        Me.FullCtr18.ShowTextValue = Nothing
        Me.FullCtr18.Size = New System.Drawing.Size(61, 20)
        Me.FullCtr18.TabIndex = 34
        Me.FullCtr18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox19
        '
        Me.CheckBox19.AutoEllipsis = True
        Me.CheckBox19.Location = New System.Drawing.Point(12, 356)
        Me.CheckBox19.Name = "CheckBox19"
        Me.CheckBox19.Size = New System.Drawing.Size(131, 20)
        Me.CheckBox19.TabIndex = 33
        Me.CheckBox19.Tag = "5"
        Me.CheckBox19.Text = "Banconota XX"
        Me.CheckBox19.UseVisualStyleBackColor = True
        '
        'FullCtr19
        '
        Me.FullCtr19.Location = New System.Drawing.Point(149, 357)
        Me.FullCtr19.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.FullCtr19.Name = "FullCtr19"
        Me.FullCtr19.ShowTextValue = Nothing
        Me.FullCtr19.Size = New System.Drawing.Size(61, 20)
        Me.FullCtr19.TabIndex = 32
        Me.FullCtr19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox20
        '
        Me.CheckBox20.AutoEllipsis = True
        Me.CheckBox20.Location = New System.Drawing.Point(12, 330)
        Me.CheckBox20.Name = "CheckBox20"
        Me.CheckBox20.Size = New System.Drawing.Size(131, 20)
        Me.CheckBox20.TabIndex = 31
        Me.CheckBox20.Tag = "5"
        Me.CheckBox20.Text = "Banconota XX"
        Me.CheckBox20.UseVisualStyleBackColor = True
        '
        'FullCtr20
        '
        Me.FullCtr20.Location = New System.Drawing.Point(149, 331)
        Me.FullCtr20.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.FullCtr20.Name = "FullCtr20"
        Me.FullCtr20.ShowTextValue = Nothing
        Me.FullCtr20.Size = New System.Drawing.Size(61, 20)
        Me.FullCtr20.TabIndex = 30
        Me.FullCtr20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox21
        '
        Me.CheckBox21.AutoEllipsis = True
        Me.CheckBox21.Location = New System.Drawing.Point(12, 304)
        Me.CheckBox21.Name = "CheckBox21"
        Me.CheckBox21.Size = New System.Drawing.Size(131, 20)
        Me.CheckBox21.TabIndex = 29
        Me.CheckBox21.Tag = "5"
        Me.CheckBox21.Text = "Banconota XX"
        Me.CheckBox21.UseVisualStyleBackColor = True
        '
        'FullCtr21
        '
        Me.FullCtr21.Location = New System.Drawing.Point(149, 305)
        Me.FullCtr21.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.FullCtr21.Name = "FullCtr21"
        Me.FullCtr21.ShowTextValue = Nothing
        Me.FullCtr21.Size = New System.Drawing.Size(61, 20)
        Me.FullCtr21.TabIndex = 28
        Me.FullCtr21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox22
        '
        Me.CheckBox22.AutoEllipsis = True
        Me.CheckBox22.Location = New System.Drawing.Point(12, 278)
        Me.CheckBox22.Name = "CheckBox22"
        Me.CheckBox22.Size = New System.Drawing.Size(131, 20)
        Me.CheckBox22.TabIndex = 27
        Me.CheckBox22.Tag = "5"
        Me.CheckBox22.Text = "Banconota XX"
        Me.CheckBox22.UseVisualStyleBackColor = True
        '
        'FullCtr22
        '
        Me.FullCtr22.Location = New System.Drawing.Point(149, 279)
        Me.FullCtr22.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.FullCtr22.Name = "FullCtr22"
        Me.FullCtr22.ShowTextValue = Nothing
        Me.FullCtr22.Size = New System.Drawing.Size(61, 20)
        Me.FullCtr22.TabIndex = 26
        Me.FullCtr22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox23
        '
        Me.CheckBox23.AutoEllipsis = True
        Me.CheckBox23.Location = New System.Drawing.Point(12, 252)
        Me.CheckBox23.Name = "CheckBox23"
        Me.CheckBox23.Size = New System.Drawing.Size(131, 20)
        Me.CheckBox23.TabIndex = 25
        Me.CheckBox23.Tag = "5"
        Me.CheckBox23.Text = "Banconota XX"
        Me.CheckBox23.UseVisualStyleBackColor = True
        '
        'FullCtr23
        '
        Me.FullCtr23.Location = New System.Drawing.Point(149, 253)
        Me.FullCtr23.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.FullCtr23.Name = "FullCtr23"
        Me.FullCtr23.ShowTextValue = Nothing
        Me.FullCtr23.Size = New System.Drawing.Size(61, 20)
        Me.FullCtr23.TabIndex = 24
        Me.FullCtr23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox24
        '
        Me.CheckBox24.AutoEllipsis = True
        Me.CheckBox24.Location = New System.Drawing.Point(12, 226)
        Me.CheckBox24.Name = "CheckBox24"
        Me.CheckBox24.Size = New System.Drawing.Size(131, 20)
        Me.CheckBox24.TabIndex = 23
        Me.CheckBox24.Tag = "5"
        Me.CheckBox24.Text = "Banconota XX"
        Me.CheckBox24.UseVisualStyleBackColor = True
        '
        'FullCtr24
        '
        Me.FullCtr24.Location = New System.Drawing.Point(149, 227)
        Me.FullCtr24.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.FullCtr24.Name = "FullCtr24"
        Me.FullCtr24.ShowTextValue = Nothing
        Me.FullCtr24.Size = New System.Drawing.Size(61, 20)
        Me.FullCtr24.TabIndex = 22
        Me.FullCtr24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox25
        '
        Me.CheckBox25.AutoEllipsis = True
        Me.CheckBox25.Location = New System.Drawing.Point(12, 200)
        Me.CheckBox25.Name = "CheckBox25"
        Me.CheckBox25.Size = New System.Drawing.Size(131, 20)
        Me.CheckBox25.TabIndex = 21
        Me.CheckBox25.Tag = "5"
        Me.CheckBox25.Text = "Banconota XX"
        Me.CheckBox25.UseVisualStyleBackColor = True
        '
        'FullCtr25
        '
        Me.FullCtr25.Location = New System.Drawing.Point(149, 201)
        Me.FullCtr25.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.FullCtr25.Name = "FullCtr25"
        Me.FullCtr25.ShowTextValue = Nothing
        Me.FullCtr25.Size = New System.Drawing.Size(61, 20)
        Me.FullCtr25.TabIndex = 20
        Me.FullCtr25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox26
        '
        Me.CheckBox26.AutoEllipsis = True
        Me.CheckBox26.Location = New System.Drawing.Point(12, 174)
        Me.CheckBox26.Name = "CheckBox26"
        Me.CheckBox26.Size = New System.Drawing.Size(131, 20)
        Me.CheckBox26.TabIndex = 19
        Me.CheckBox26.Tag = "5"
        Me.CheckBox26.Text = "Banconota XX"
        Me.CheckBox26.UseVisualStyleBackColor = True
        '
        'FullCtr26
        '
        Me.FullCtr26.Location = New System.Drawing.Point(149, 175)
        Me.FullCtr26.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.FullCtr26.Name = "FullCtr26"
        Me.FullCtr26.ShowTextValue = Nothing
        Me.FullCtr26.Size = New System.Drawing.Size(61, 20)
        Me.FullCtr26.TabIndex = 18
        Me.FullCtr26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox27
        '
        Me.CheckBox27.AutoEllipsis = True
        Me.CheckBox27.Location = New System.Drawing.Point(12, 148)
        Me.CheckBox27.Name = "CheckBox27"
        Me.CheckBox27.Size = New System.Drawing.Size(131, 20)
        Me.CheckBox27.TabIndex = 17
        Me.CheckBox27.Tag = "5"
        Me.CheckBox27.Text = "Banconota XX"
        Me.CheckBox27.UseVisualStyleBackColor = True
        '
        'FullCtr27
        '
        Me.FullCtr27.Location = New System.Drawing.Point(149, 149)
        Me.FullCtr27.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.FullCtr27.Name = "FullCtr27"
        Me.FullCtr27.ShowTextValue = Nothing
        Me.FullCtr27.Size = New System.Drawing.Size(61, 20)
        Me.FullCtr27.TabIndex = 16
        Me.FullCtr27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox28
        '
        Me.CheckBox28.AutoEllipsis = True
        Me.CheckBox28.Location = New System.Drawing.Point(12, 122)
        Me.CheckBox28.Name = "CheckBox28"
        Me.CheckBox28.Size = New System.Drawing.Size(131, 20)
        Me.CheckBox28.TabIndex = 15
        Me.CheckBox28.Tag = "5"
        Me.CheckBox28.Text = "Banconota XX"
        Me.CheckBox28.UseVisualStyleBackColor = True
        '
        'FullCtr28
        '
        Me.FullCtr28.Location = New System.Drawing.Point(149, 123)
        Me.FullCtr28.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.FullCtr28.Name = "FullCtr28"
        Me.FullCtr28.ShowTextValue = Nothing
        Me.FullCtr28.Size = New System.Drawing.Size(61, 20)
        Me.FullCtr28.TabIndex = 14
        Me.FullCtr28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox29
        '
        Me.CheckBox29.AutoEllipsis = True
        Me.CheckBox29.Location = New System.Drawing.Point(12, 96)
        Me.CheckBox29.Name = "CheckBox29"
        Me.CheckBox29.Size = New System.Drawing.Size(131, 20)
        Me.CheckBox29.TabIndex = 13
        Me.CheckBox29.Tag = "5"
        Me.CheckBox29.Text = "Banconota XX"
        Me.CheckBox29.UseVisualStyleBackColor = True
        '
        'FullCtr29
        '
        Me.FullCtr29.Location = New System.Drawing.Point(149, 97)
        Me.FullCtr29.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.FullCtr29.Name = "FullCtr29"
        Me.FullCtr29.ShowTextValue = Nothing
        Me.FullCtr29.Size = New System.Drawing.Size(61, 20)
        Me.FullCtr29.TabIndex = 12
        Me.FullCtr29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox30
        '
        Me.CheckBox30.AutoEllipsis = True
        Me.CheckBox30.Location = New System.Drawing.Point(12, 70)
        Me.CheckBox30.Name = "CheckBox30"
        Me.CheckBox30.Size = New System.Drawing.Size(131, 20)
        Me.CheckBox30.TabIndex = 11
        Me.CheckBox30.Tag = "5"
        Me.CheckBox30.Text = "Banconota XX"
        Me.CheckBox30.UseVisualStyleBackColor = True
        '
        'FullCtr30
        '
        Me.FullCtr30.Location = New System.Drawing.Point(149, 71)
        Me.FullCtr30.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.FullCtr30.Name = "FullCtr30"
        Me.FullCtr30.ShowTextValue = Nothing
        Me.FullCtr30.Size = New System.Drawing.Size(61, 20)
        Me.FullCtr30.TabIndex = 10
        Me.FullCtr30.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox31
        '
        Me.CheckBox31.AutoEllipsis = True
        Me.CheckBox31.Location = New System.Drawing.Point(12, 44)
        Me.CheckBox31.Name = "CheckBox31"
        Me.CheckBox31.Size = New System.Drawing.Size(131, 20)
        Me.CheckBox31.TabIndex = 9
        Me.CheckBox31.Tag = "5"
        Me.CheckBox31.Text = "Banconota XX"
        Me.CheckBox31.UseVisualStyleBackColor = True
        '
        'FullCtr31
        '
        Me.FullCtr31.Location = New System.Drawing.Point(149, 45)
        Me.FullCtr31.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.FullCtr31.Name = "FullCtr31"
        Me.FullCtr31.ShowTextValue = Nothing
        Me.FullCtr31.Size = New System.Drawing.Size(61, 20)
        Me.FullCtr31.TabIndex = 8
        Me.FullCtr31.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox32
        '
        Me.CheckBox32.AutoEllipsis = True
        Me.CheckBox32.Location = New System.Drawing.Point(12, 18)
        Me.CheckBox32.Name = "CheckBox32"
        Me.CheckBox32.Size = New System.Drawing.Size(131, 20)
        Me.CheckBox32.TabIndex = 7
        Me.CheckBox32.Tag = "5"
        Me.CheckBox32.Text = "Banconota XX"
        Me.CheckBox32.UseVisualStyleBackColor = True
        '
        'FullCtr32
        '
        Me.FullCtr32.Location = New System.Drawing.Point(149, 19)
        Me.FullCtr32.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.FullCtr32.Name = "FullCtr32"
        Me.FullCtr32.ShowTextValue = Nothing
        Me.FullCtr32.Size = New System.Drawing.Size(61, 20)
        Me.FullCtr32.TabIndex = 6
        Me.FullCtr32.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Timer1
        '
        '
        'FrmMoneteBanconote
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.ClientSize = New System.Drawing.Size(461, 458)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "FrmMoneteBanconote"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = "1"
        Me.Text = "Monete e banconote"
        Me.GroupBox2.ResumeLayout(False)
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
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.FullCtr17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr32, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents FullCtr1 As ObsaRa.FullCtr
    Friend WithEvents CheckBox16 As System.Windows.Forms.CheckBox
    Friend WithEvents FullCtr16 As ObsaRa.FullCtr
    Friend WithEvents CheckBox15 As System.Windows.Forms.CheckBox
    Friend WithEvents FullCtr15 As ObsaRa.FullCtr
    Friend WithEvents CheckBox14 As System.Windows.Forms.CheckBox
    Friend WithEvents FullCtr14 As ObsaRa.FullCtr
    Friend WithEvents CheckBox13 As System.Windows.Forms.CheckBox
    Friend WithEvents FullCtr13 As ObsaRa.FullCtr
    Friend WithEvents CheckBox12 As System.Windows.Forms.CheckBox
    Friend WithEvents FullCtr12 As ObsaRa.FullCtr
    Friend WithEvents CheckBox11 As System.Windows.Forms.CheckBox
    Friend WithEvents FullCtr11 As ObsaRa.FullCtr
    Friend WithEvents CheckBox10 As System.Windows.Forms.CheckBox
    Friend WithEvents FullCtr10 As ObsaRa.FullCtr
    Friend WithEvents CheckBox9 As System.Windows.Forms.CheckBox
    Friend WithEvents FullCtr9 As ObsaRa.FullCtr
    Friend WithEvents CheckBox8 As System.Windows.Forms.CheckBox
    Friend WithEvents FullCtr8 As ObsaRa.FullCtr
    Friend WithEvents CheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents FullCtr7 As ObsaRa.FullCtr
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents FullCtr6 As ObsaRa.FullCtr
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents FullCtr5 As ObsaRa.FullCtr
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents FullCtr4 As ObsaRa.FullCtr
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents FullCtr3 As ObsaRa.FullCtr
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents FullCtr2 As ObsaRa.FullCtr
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox17 As System.Windows.Forms.CheckBox
    Friend WithEvents FullCtr17 As ObsaRa.FullCtr
    Friend WithEvents CheckBox18 As System.Windows.Forms.CheckBox
    Friend WithEvents FullCtr18 As ObsaRa.FullCtr
    Friend WithEvents CheckBox19 As System.Windows.Forms.CheckBox
    Friend WithEvents FullCtr19 As ObsaRa.FullCtr
    Friend WithEvents CheckBox20 As System.Windows.Forms.CheckBox
    Friend WithEvents FullCtr20 As ObsaRa.FullCtr
    Friend WithEvents CheckBox21 As System.Windows.Forms.CheckBox
    Friend WithEvents FullCtr21 As ObsaRa.FullCtr
    Friend WithEvents CheckBox22 As System.Windows.Forms.CheckBox
    Friend WithEvents FullCtr22 As ObsaRa.FullCtr
    Friend WithEvents CheckBox23 As System.Windows.Forms.CheckBox
    Friend WithEvents FullCtr23 As ObsaRa.FullCtr
    Friend WithEvents CheckBox24 As System.Windows.Forms.CheckBox
    Friend WithEvents FullCtr24 As ObsaRa.FullCtr
    Friend WithEvents CheckBox25 As System.Windows.Forms.CheckBox
    Friend WithEvents FullCtr25 As ObsaRa.FullCtr
    Friend WithEvents CheckBox26 As System.Windows.Forms.CheckBox
    Friend WithEvents FullCtr26 As ObsaRa.FullCtr
    Friend WithEvents CheckBox27 As System.Windows.Forms.CheckBox
    Friend WithEvents FullCtr27 As ObsaRa.FullCtr
    Friend WithEvents CheckBox28 As System.Windows.Forms.CheckBox
    Friend WithEvents FullCtr28 As ObsaRa.FullCtr
    Friend WithEvents CheckBox29 As System.Windows.Forms.CheckBox
    Friend WithEvents FullCtr29 As ObsaRa.FullCtr
    Friend WithEvents CheckBox30 As System.Windows.Forms.CheckBox
    Friend WithEvents FullCtr30 As ObsaRa.FullCtr
    Friend WithEvents CheckBox31 As System.Windows.Forms.CheckBox
    Friend WithEvents FullCtr31 As ObsaRa.FullCtr
    Friend WithEvents CheckBox32 As System.Windows.Forms.CheckBox
    Friend WithEvents FullCtr32 As ObsaRa.FullCtr
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
End Class
