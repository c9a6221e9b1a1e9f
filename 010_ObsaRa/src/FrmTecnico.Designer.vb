<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmTecnico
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmTecnico))
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.FullCtr2 = New ObsaRa.FullCtr
        Me.FullCtr3 = New ObsaRa.FullCtr
        Me.FullCtr1 = New ObsaRa.FullCtr
        Me.FullCtr4 = New ObsaRa.FullCtr
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label6 = New System.Windows.Forms.Label
        Me.FullCtr5 = New ObsaRa.FullCtr
        Me.DomainUpDown1 = New System.Windows.Forms.DomainUpDown
        Me.Label3 = New System.Windows.Forms.Label
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox1.SuspendLayout()
        CType(Me.FullCtr2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.FullCtr5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label5
        '
        Me.Label5.AutoEllipsis = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(14, 133)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(92, 20)
        Me.Label5.TabIndex = 258
        Me.Label5.Tag = "10"
        Me.Label5.Text = "Parametro 4 (s)"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.AutoEllipsis = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(14, 101)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(92, 20)
        Me.Label4.TabIndex = 256
        Me.Label4.Tag = "9"
        Me.Label4.Text = "Parametro 3 (s)"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.AutoEllipsis = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(14, 69)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(92, 20)
        Me.Label2.TabIndex = 254
        Me.Label2.Tag = "7"
        Me.Label2.Text = "Parametro 2 (s)"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.AutoEllipsis = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(14, 37)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(92, 20)
        Me.Label1.TabIndex = 252
        Me.Label1.Tag = "6"
        Me.Label1.Text = "Parametro 1 (s)"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.FullCtr2)
        Me.GroupBox1.Controls.Add(Me.FullCtr3)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.FullCtr1)
        Me.GroupBox1.Controls.Add(Me.FullCtr4)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(194, 181)
        Me.GroupBox1.TabIndex = 263
        Me.GroupBox1.TabStop = False
        '
        'FullCtr2
        '
        Me.FullCtr2.DecimalPlaces = 1
        Me.FullCtr2.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.FullCtr2.Location = New System.Drawing.Point(112, 69)
        Me.FullCtr2.Maximum = New Decimal(New Integer() {255, 0, 0, 65536})
        Me.FullCtr2.Name = "FullCtr2"
        Me.FullCtr2.ShowTextValue = Nothing
        Me.FullCtr2.Size = New System.Drawing.Size(59, 20)
        Me.FullCtr2.TabIndex = 260
        Me.FullCtr2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FullCtr3
        '
        Me.FullCtr3.DecimalPlaces = 1
        Me.FullCtr3.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.FullCtr3.Location = New System.Drawing.Point(112, 101)
        Me.FullCtr3.Maximum = New Decimal(New Integer() {255, 0, 0, 65536})
        Me.FullCtr3.Name = "FullCtr3"
        Me.FullCtr3.ShowTextValue = Nothing
        Me.FullCtr3.Size = New System.Drawing.Size(59, 20)
        Me.FullCtr3.TabIndex = 262
        Me.FullCtr3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FullCtr1
        '
        Me.FullCtr1.DecimalPlaces = 1
        Me.FullCtr1.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.FullCtr1.Location = New System.Drawing.Point(112, 37)
        Me.FullCtr1.Maximum = New Decimal(New Integer() {255, 0, 0, 65536})
        Me.FullCtr1.Name = "FullCtr1"
        Me.FullCtr1.ShowTextValue = Nothing
        Me.FullCtr1.Size = New System.Drawing.Size(59, 20)
        Me.FullCtr1.TabIndex = 259
        Me.FullCtr1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FullCtr4
        '
        Me.FullCtr4.DecimalPlaces = 1
        Me.FullCtr4.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.FullCtr4.Location = New System.Drawing.Point(112, 133)
        Me.FullCtr4.Maximum = New Decimal(New Integer() {255, 0, 0, 65536})
        Me.FullCtr4.Name = "FullCtr4"
        Me.FullCtr4.ShowTextValue = Nothing
        Me.FullCtr4.Size = New System.Drawing.Size(59, 20)
        Me.FullCtr4.TabIndex = 261
        Me.FullCtr4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Button3)
        Me.GroupBox2.Controls.Add(Me.Button2)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.Button1)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.FullCtr5)
        Me.GroupBox2.Controls.Add(Me.DomainUpDown1)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Location = New System.Drawing.Point(212, 12)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(491, 181)
        Me.GroupBox2.TabIndex = 264
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Selezione Automatica"
        '
        'Button3
        '
        Me.Button3.AccessibleName = "3"
        Me.Button3.Location = New System.Drawing.Point(365, 99)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(106, 20)
        Me.Button3.TabIndex = 268
        Me.Button3.Text = "RESET BATTUTE"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.AccessibleName = "4"
        Me.Button2.Location = New System.Drawing.Point(365, 131)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(106, 20)
        Me.Button2.TabIndex = 267
        Me.Button2.Text = "RESET ALLARMI"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoEllipsis = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(15, 131)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(62, 20)
        Me.Label9.TabIndex = 266
        Me.Label9.Tag = "6"
        Me.Label9.Text = "Errore"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.AutoEllipsis = True
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Location = New System.Drawing.Point(127, 131)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(232, 20)
        Me.Label10.TabIndex = 265
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.AutoEllipsis = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(15, 99)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(62, 20)
        Me.Label8.TabIndex = 264
        Me.Label8.Tag = "6"
        Me.Label8.Text = "Battute"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Location = New System.Drawing.Point(127, 99)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(61, 20)
        Me.Label7.TabIndex = 263
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(221, 35)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(61, 20)
        Me.Button1.TabIndex = 262
        Me.Button1.Text = "START"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoEllipsis = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(15, 67)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(106, 20)
        Me.Label6.TabIndex = 260
        Me.Label6.Tag = "6"
        Me.Label6.Text = "Pausa selezione (s)"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FullCtr5
        '
        Me.FullCtr5.DecimalPlaces = 1
        Me.FullCtr5.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.FullCtr5.Location = New System.Drawing.Point(127, 67)
        Me.FullCtr5.Maximum = New Decimal(New Integer() {255, 0, 0, 65536})
        Me.FullCtr5.Name = "FullCtr5"
        Me.FullCtr5.ShowTextValue = Nothing
        Me.FullCtr5.Size = New System.Drawing.Size(61, 20)
        Me.FullCtr5.TabIndex = 261
        Me.FullCtr5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DomainUpDown1
        '
        Me.DomainUpDown1.BackColor = System.Drawing.Color.White
        Me.DomainUpDown1.Items.Add("B70")
        Me.DomainUpDown1.Items.Add("B79")
        Me.DomainUpDown1.Items.Add("B78")
        Me.DomainUpDown1.Items.Add("B77")
        Me.DomainUpDown1.Items.Add("B76")
        Me.DomainUpDown1.Items.Add("B75")
        Me.DomainUpDown1.Items.Add("B74")
        Me.DomainUpDown1.Items.Add("B73")
        Me.DomainUpDown1.Items.Add("B72")
        Me.DomainUpDown1.Items.Add("B71")
        Me.DomainUpDown1.Items.Add("B60")
        Me.DomainUpDown1.Items.Add("B69")
        Me.DomainUpDown1.Items.Add("B68")
        Me.DomainUpDown1.Items.Add("B67")
        Me.DomainUpDown1.Items.Add("B66")
        Me.DomainUpDown1.Items.Add("B65")
        Me.DomainUpDown1.Items.Add("B64")
        Me.DomainUpDown1.Items.Add("B63")
        Me.DomainUpDown1.Items.Add("B62")
        Me.DomainUpDown1.Items.Add("B61")
        Me.DomainUpDown1.Items.Add("B50")
        Me.DomainUpDown1.Items.Add("B59")
        Me.DomainUpDown1.Items.Add("B58")
        Me.DomainUpDown1.Items.Add("B57")
        Me.DomainUpDown1.Items.Add("B56")
        Me.DomainUpDown1.Items.Add("B55")
        Me.DomainUpDown1.Items.Add("B54")
        Me.DomainUpDown1.Items.Add("B53")
        Me.DomainUpDown1.Items.Add("B52")
        Me.DomainUpDown1.Items.Add("B51")
        Me.DomainUpDown1.Items.Add("B40")
        Me.DomainUpDown1.Items.Add("B49")
        Me.DomainUpDown1.Items.Add("B48")
        Me.DomainUpDown1.Items.Add("B47")
        Me.DomainUpDown1.Items.Add("B46")
        Me.DomainUpDown1.Items.Add("B45")
        Me.DomainUpDown1.Items.Add("B44")
        Me.DomainUpDown1.Items.Add("B43")
        Me.DomainUpDown1.Items.Add("B42")
        Me.DomainUpDown1.Items.Add("B41")
        Me.DomainUpDown1.Items.Add("B30")
        Me.DomainUpDown1.Items.Add("B39")
        Me.DomainUpDown1.Items.Add("B38")
        Me.DomainUpDown1.Items.Add("B37")
        Me.DomainUpDown1.Items.Add("B36")
        Me.DomainUpDown1.Items.Add("B35")
        Me.DomainUpDown1.Items.Add("B34")
        Me.DomainUpDown1.Items.Add("B33")
        Me.DomainUpDown1.Items.Add("B32")
        Me.DomainUpDown1.Items.Add("B31")
        Me.DomainUpDown1.Items.Add("B20")
        Me.DomainUpDown1.Items.Add("B29")
        Me.DomainUpDown1.Items.Add("B28")
        Me.DomainUpDown1.Items.Add("B27")
        Me.DomainUpDown1.Items.Add("B26")
        Me.DomainUpDown1.Items.Add("B25")
        Me.DomainUpDown1.Items.Add("B24")
        Me.DomainUpDown1.Items.Add("B23")
        Me.DomainUpDown1.Items.Add("B22")
        Me.DomainUpDown1.Items.Add("B21")
        Me.DomainUpDown1.Items.Add("B10")
        Me.DomainUpDown1.Items.Add("B19")
        Me.DomainUpDown1.Items.Add("B18")
        Me.DomainUpDown1.Items.Add("B17")
        Me.DomainUpDown1.Items.Add("B16")
        Me.DomainUpDown1.Items.Add("B15")
        Me.DomainUpDown1.Items.Add("B14")
        Me.DomainUpDown1.Items.Add("B13")
        Me.DomainUpDown1.Items.Add("B12")
        Me.DomainUpDown1.Items.Add("B11")
        Me.DomainUpDown1.Items.Add("A70")
        Me.DomainUpDown1.Items.Add("A79")
        Me.DomainUpDown1.Items.Add("A78")
        Me.DomainUpDown1.Items.Add("A77")
        Me.DomainUpDown1.Items.Add("A76")
        Me.DomainUpDown1.Items.Add("A75")
        Me.DomainUpDown1.Items.Add("A74")
        Me.DomainUpDown1.Items.Add("A73")
        Me.DomainUpDown1.Items.Add("A72")
        Me.DomainUpDown1.Items.Add("A71")
        Me.DomainUpDown1.Items.Add("A60")
        Me.DomainUpDown1.Items.Add("A69")
        Me.DomainUpDown1.Items.Add("A68")
        Me.DomainUpDown1.Items.Add("A67")
        Me.DomainUpDown1.Items.Add("A66")
        Me.DomainUpDown1.Items.Add("A65")
        Me.DomainUpDown1.Items.Add("A64")
        Me.DomainUpDown1.Items.Add("A63")
        Me.DomainUpDown1.Items.Add("A62")
        Me.DomainUpDown1.Items.Add("A61")
        Me.DomainUpDown1.Items.Add("A50")
        Me.DomainUpDown1.Items.Add("A59")
        Me.DomainUpDown1.Items.Add("A58")
        Me.DomainUpDown1.Items.Add("A57")
        Me.DomainUpDown1.Items.Add("A56")
        Me.DomainUpDown1.Items.Add("A55")
        Me.DomainUpDown1.Items.Add("A54")
        Me.DomainUpDown1.Items.Add("A53")
        Me.DomainUpDown1.Items.Add("A52")
        Me.DomainUpDown1.Items.Add("A51")
        Me.DomainUpDown1.Items.Add("A40")
        Me.DomainUpDown1.Items.Add("A49")
        Me.DomainUpDown1.Items.Add("A48")
        Me.DomainUpDown1.Items.Add("A47")
        Me.DomainUpDown1.Items.Add("A46")
        Me.DomainUpDown1.Items.Add("A45")
        Me.DomainUpDown1.Items.Add("A44")
        Me.DomainUpDown1.Items.Add("A43")
        Me.DomainUpDown1.Items.Add("A42")
        Me.DomainUpDown1.Items.Add("A41")
        Me.DomainUpDown1.Items.Add("A30")
        Me.DomainUpDown1.Items.Add("A39")
        Me.DomainUpDown1.Items.Add("A38")
        Me.DomainUpDown1.Items.Add("A37")
        Me.DomainUpDown1.Items.Add("A36")
        Me.DomainUpDown1.Items.Add("A35")
        Me.DomainUpDown1.Items.Add("A34")
        Me.DomainUpDown1.Items.Add("A33")
        Me.DomainUpDown1.Items.Add("A32")
        Me.DomainUpDown1.Items.Add("A31")
        Me.DomainUpDown1.Items.Add("A20")
        Me.DomainUpDown1.Items.Add("A29")
        Me.DomainUpDown1.Items.Add("A28")
        Me.DomainUpDown1.Items.Add("A27")
        Me.DomainUpDown1.Items.Add("A26")
        Me.DomainUpDown1.Items.Add("A25")
        Me.DomainUpDown1.Items.Add("A24")
        Me.DomainUpDown1.Items.Add("A23")
        Me.DomainUpDown1.Items.Add("A22")
        Me.DomainUpDown1.Items.Add("A21")
        Me.DomainUpDown1.Items.Add("A10")
        Me.DomainUpDown1.Items.Add("A19")
        Me.DomainUpDown1.Items.Add("A18")
        Me.DomainUpDown1.Items.Add("A17")
        Me.DomainUpDown1.Items.Add("A16")
        Me.DomainUpDown1.Items.Add("A15")
        Me.DomainUpDown1.Items.Add("A14")
        Me.DomainUpDown1.Items.Add("A13")
        Me.DomainUpDown1.Items.Add("A12")
        Me.DomainUpDown1.Items.Add("A11")
        Me.DomainUpDown1.Items.Add("40")
        Me.DomainUpDown1.Items.Add("39")
        Me.DomainUpDown1.Items.Add("38")
        Me.DomainUpDown1.Items.Add("37")
        Me.DomainUpDown1.Items.Add("36")
        Me.DomainUpDown1.Items.Add("35")
        Me.DomainUpDown1.Items.Add("34")
        Me.DomainUpDown1.Items.Add("33")
        Me.DomainUpDown1.Items.Add("32")
        Me.DomainUpDown1.Items.Add("31")
        Me.DomainUpDown1.Items.Add("30")
        Me.DomainUpDown1.Items.Add("29")
        Me.DomainUpDown1.Items.Add("28")
        Me.DomainUpDown1.Items.Add("27")
        Me.DomainUpDown1.Items.Add("26")
        Me.DomainUpDown1.Items.Add("25")
        Me.DomainUpDown1.Items.Add("24")
        Me.DomainUpDown1.Items.Add("23")
        Me.DomainUpDown1.Items.Add("22")
        Me.DomainUpDown1.Items.Add("21")
        Me.DomainUpDown1.Items.Add("20")
        Me.DomainUpDown1.Items.Add("19")
        Me.DomainUpDown1.Items.Add("18")
        Me.DomainUpDown1.Items.Add("17")
        Me.DomainUpDown1.Items.Add("16")
        Me.DomainUpDown1.Items.Add("15")
        Me.DomainUpDown1.Items.Add("14")
        Me.DomainUpDown1.Items.Add("13")
        Me.DomainUpDown1.Items.Add("12")
        Me.DomainUpDown1.Items.Add("11")
        Me.DomainUpDown1.Items.Add("10")
        Me.DomainUpDown1.Items.Add("9")
        Me.DomainUpDown1.Items.Add("8")
        Me.DomainUpDown1.Items.Add("7")
        Me.DomainUpDown1.Items.Add("6")
        Me.DomainUpDown1.Items.Add("5")
        Me.DomainUpDown1.Items.Add("4")
        Me.DomainUpDown1.Items.Add("3")
        Me.DomainUpDown1.Items.Add("2")
        Me.DomainUpDown1.Items.Add("1")
        Me.DomainUpDown1.Location = New System.Drawing.Point(127, 35)
        Me.DomainUpDown1.Name = "DomainUpDown1"
        Me.DomainUpDown1.ReadOnly = True
        Me.DomainUpDown1.Size = New System.Drawing.Size(61, 20)
        Me.DomainUpDown1.TabIndex = 254
        Me.DomainUpDown1.Text = "1"
        Me.DomainUpDown1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.AutoEllipsis = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(15, 35)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(62, 20)
        Me.Label3.TabIndex = 253
        Me.Label3.Tag = "6"
        Me.Label3.Text = "Selezione"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Timer2
        '
        Me.Timer2.Interval = 500
        '
        'FrmTecnico
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.ClientSize = New System.Drawing.Size(715, 206)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "FrmTecnico"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Tecnico"
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.FullCtr2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.FullCtr5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents FullCtr3 As ObsaRa.FullCtr
    Friend WithEvents FullCtr4 As ObsaRa.FullCtr
    Friend WithEvents FullCtr2 As ObsaRa.FullCtr
    Friend WithEvents FullCtr1 As ObsaRa.FullCtr
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents DomainUpDown1 As System.Windows.Forms.DomainUpDown
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents FullCtr5 As ObsaRa.FullCtr
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
End Class
