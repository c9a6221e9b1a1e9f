Partial Class FrmSlaveFreddoA
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'FullCtr7
        '
        Me.FullCtr7.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.FullCtr7.Name = "FullCtr7"
        Me.FullCtr7.ReadOnly = True
        Me.FullCtr7.ShowTextValue = Nothing
        Me.FullCtr7.Size = New System.Drawing.Size(59, 20)
        Me.FullCtr7.TabIndex = 257
        Me.FullCtr7.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label4_6
        '
        Me.Label4_6.AutoEllipsis = True
        Me.Label4_6.Location = New System.Drawing.Point(16, 150)
        Me.Label4_6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4_6.Name = "Label4_6"
        Me.Label4_6.Size = New System.Drawing.Size(194, 13)
        Me.Label4_6.TabIndex = 241
        Me.Label4_6.Tag = "14"
        Me.Label4_6.Text = "Sbrina Per (min)"
        '
        'FullCtr6
        '
        Me.FullCtr6.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr6.Location = New System.Drawing.Point(221, 126)
        Me.FullCtr6.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.FullCtr6.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.FullCtr6.Name = "FullCtr6"
        Me.FullCtr6.ReadOnly = True
        Me.FullCtr6.ShowTextValue = Nothing
        Me.FullCtr6.Size = New System.Drawing.Size(59, 20)
        Me.FullCtr6.TabIndex = 256
        Me.FullCtr6.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label3
        '
        Me.Label3.AutoEllipsis = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(16, 172)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(194, 14)
        Me.Label3.TabIndex = 244
        Me.Label3.Tag = "15"
        Me.Label3.Text = "Timeout Motori Spirali (s)"
        '
        'FullCtr5
        '
        Me.FullCtr5.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr5.Location = New System.Drawing.Point(221, 104)
        Me.FullCtr5.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.FullCtr5.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.FullCtr5.Name = "FullCtr5"
        Me.FullCtr5.ReadOnly = True
        Me.FullCtr5.ShowTextValue = Nothing
        Me.FullCtr5.Size = New System.Drawing.Size(59, 20)
        Me.FullCtr5.TabIndex = 255
        Me.FullCtr5.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label2
        '
        Me.Label2.AutoEllipsis = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(16, 218)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(194, 14)
        Me.Label2.TabIndex = 247
        Me.Label2.Tag = "16"
        Me.Label2.Text = "Tempo Power Off (min)"
        '
        'FullCtr4
        '
        Me.FullCtr4.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr4.Location = New System.Drawing.Point(221, 82)
        Me.FullCtr4.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.FullCtr4.Minimum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.FullCtr4.Name = "FullCtr4"
        Me.FullCtr4.ReadOnly = True
        Me.FullCtr4.ShowTextValue = Nothing
        Me.FullCtr4.Size = New System.Drawing.Size(59, 20)
        Me.FullCtr4.TabIndex = 254
        Me.FullCtr4.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'FullCtr1
        '
        Me.FullCtr1.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr1.DecimalPlaces = 1
        Me.FullCtr1.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.FullCtr1.Location = New System.Drawing.Point(221, 16)
        Me.FullCtr1.Maximum = New Decimal(New Integer() {151, 0, 0, 65536})
        Me.FullCtr1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.FullCtr1.Name = "FullCtr1"
        Me.FullCtr1.ReadOnly = True
        Me.FullCtr1.ShowTextValue = Nothing
        Me.FullCtr1.Size = New System.Drawing.Size(59, 20)
        Me.FullCtr1.TabIndex = 251
        Me.FullCtr1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'FullCtr2
        '
        Me.FullCtr2.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr2.Location = New System.Drawing.Point(221, 38)
        Me.FullCtr2.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.FullCtr2.Minimum = New Decimal(New Integer() {5, 0, 0, -2147483648})
        Me.FullCtr2.Name = "FullCtr2"
        Me.FullCtr2.ReadOnly = True
        Me.FullCtr2.ShowTextValue = Nothing
        Me.FullCtr2.Size = New System.Drawing.Size(59, 20)
        Me.FullCtr2.TabIndex = 252
        Me.FullCtr2.Value = New Decimal(New Integer() {5, 0, 0, -2147483648})
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.CheckBox14)
        Me.GroupBox1.Controls.Add(Me.Label229)
        Me.GroupBox1.Controls.Add(Me.CheckBox13)
        Me.GroupBox1.Controls.Add(Me.Label230)
        Me.GroupBox1.Controls.Add(Me.CheckBox11)
        Me.GroupBox1.Controls.Add(Me.Label154)
        Me.GroupBox1.Controls.Add(Me.CheckBox12)
        Me.GroupBox1.Controls.Add(Me.Label153)
        Me.GroupBox1.Controls.Add(Me.CheckBox10)
        Me.GroupBox1.Controls.Add(Me.CheckBox9)
        Me.GroupBox1.Controls.Add(Me.CheckBox8)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Location = New System.Drawing.Point(78, 20)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(224, 198)
        Me.GroupBox1.TabIndex = 263
        Me.GroupBox1.TabStop = False
        '
        'CheckBox14
        '
        Me.CheckBox14.AutoSize = True
        Me.CheckBox14.Location = New System.Drawing.Point(189, 138)
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox14.TabIndex = 240
        Me.CheckBox14.UseVisualStyleBackColor = True
        '
        'Label229
        '
        Me.Label229.Location = New System.Drawing.Point(8, 139)
        Me.Label229.Name = "Label229"
        Me.Label229.Size = New System.Drawing.Size(175, 13)
        Me.Label229.TabIndex = 239
        Me.Label229.Tag = "32"
        Me.Label229.Text = "EV Sbrina"
        '
        'CheckBox13
        '
        Me.CheckBox13.AutoSize = True
        Me.CheckBox13.Location = New System.Drawing.Point(189, 118)
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox13.TabIndex = 238
        Me.CheckBox13.UseVisualStyleBackColor = True
        '
        'Label230
        '
        Me.Label230.Location = New System.Drawing.Point(8, 119)
        Me.Label230.Name = "Label230"
        Me.Label230.Size = New System.Drawing.Size(175, 13)
        Me.Label230.TabIndex = 237
        Me.Label230.Tag = "31"
        Me.Label230.Text = "Ventola Evap. Rit."
        '
        'CheckBox11
        '
        Me.CheckBox11.AutoSize = True
        Me.CheckBox11.Location = New System.Drawing.Point(189, 98)
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox11.TabIndex = 236
        Me.CheckBox11.UseVisualStyleBackColor = True
        '
        'Label154
        '
        Me.Label154.Location = New System.Drawing.Point(8, 99)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(175, 13)
        Me.Label154.TabIndex = 235
        Me.Label154.Tag = "24"
        Me.Label154.Text = "Abilita sensore caduta prodotto"
        '
        'CheckBox12
        '
        Me.CheckBox12.AutoSize = True
        Me.CheckBox12.Location = New System.Drawing.Point(189, 78)
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox12.TabIndex = 232
        Me.CheckBox12.UseVisualStyleBackColor = True
        '
        'Label153
        '
        Me.Label153.Location = New System.Drawing.Point(8, 79)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(175, 13)
        Me.Label153.TabIndex = 231
        Me.Label153.Tag = "23"
        Me.Label153.Text = "Abilita sequenza spirali"
        '
        'CheckBox10
        '
        Me.CheckBox10.AutoSize = True
        Me.CheckBox10.Location = New System.Drawing.Point(189, 58)
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox10.TabIndex = 224
        Me.CheckBox10.UseVisualStyleBackColor = True
        '
        'CheckBox9
        '
        Me.CheckBox9.AutoSize = True
        Me.CheckBox9.Location = New System.Drawing.Point(189, 38)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox9.TabIndex = 223
        Me.CheckBox9.UseVisualStyleBackColor = True
        '
        'CheckBox8
        '
        Me.CheckBox8.AutoSize = True
        Me.CheckBox8.Location = New System.Drawing.Point(189, 18)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox8.TabIndex = 222
        Me.CheckBox8.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(175, 13)
        Me.Label1.TabIndex = 213
        Me.Label1.Tag = "4"
        Me.Label1.Text = "Visualizza Temperatura"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(8, 39)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(175, 13)
        Me.Label4.TabIndex = 219
        Me.Label4.Tag = "5"
        Me.Label4.Text = "Abilita Lift"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(8, 59)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(175, 13)
        Me.Label5.TabIndex = 221
        Me.Label5.Tag = "6"
        Me.Label5.Text = "Abilita T98"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.CheckBox7)
        Me.GroupBox4.Controls.Add(Me.CheckBox6)
        Me.GroupBox4.Controls.Add(Me.CheckBox5)
        Me.GroupBox4.Controls.Add(Me.CheckBox4)
        Me.GroupBox4.Controls.Add(Me.CheckBox3)
        Me.GroupBox4.Controls.Add(Me.CheckBox2)
        Me.GroupBox4.Controls.Add(Me.CheckBox1)
        Me.GroupBox4.Controls.Add(Me.Label6)
        Me.GroupBox4.Controls.Add(Me.Label11)
        Me.GroupBox4.Controls.Add(Me.Label7)
        Me.GroupBox4.Controls.Add(Me.Label10)
        Me.GroupBox4.Controls.Add(Me.Label8)
        Me.GroupBox4.Controls.Add(Me.Label9)
        Me.GroupBox4.Controls.Add(Me.Label12)
        Me.GroupBox4.Location = New System.Drawing.Point(78, 255)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(224, 185)
        Me.GroupBox4.TabIndex = 262
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Tag = ""
        '
        'CheckBox7
        '
        Me.CheckBox7.AutoSize = True
        Me.CheckBox7.Location = New System.Drawing.Point(189, 155)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox7.TabIndex = 120
        Me.CheckBox7.UseVisualStyleBackColor = True
        '
        'CheckBox6
        '
        Me.CheckBox6.AutoSize = True
        Me.CheckBox6.Location = New System.Drawing.Point(189, 133)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox6.TabIndex = 119
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'CheckBox5
        '
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.Location = New System.Drawing.Point(189, 111)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox5.TabIndex = 118
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Location = New System.Drawing.Point(189, 89)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox4.TabIndex = 117
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Location = New System.Drawing.Point(189, 67)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox3.TabIndex = 116
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Location = New System.Drawing.Point(189, 45)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox2.TabIndex = 115
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(189, 23)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox1.TabIndex = 114
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoEllipsis = True
        Me.Label6.Location = New System.Drawing.Point(8, 21)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(145, 18)
        Me.Label6.TabIndex = 1
        Me.Label6.Tag = "7"
        Me.Label6.Text = "Cassetto 1"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.AutoEllipsis = True
        Me.Label11.Location = New System.Drawing.Point(8, 153)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(145, 18)
        Me.Label11.TabIndex = 7
        Me.Label11.Tag = "7"
        Me.Label11.Text = "Cassetto 7"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.AutoEllipsis = True
        Me.Label7.Location = New System.Drawing.Point(8, 43)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(145, 18)
        Me.Label7.TabIndex = 2
        Me.Label7.Tag = "7"
        Me.Label7.Text = "Cassetto 2"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.AutoEllipsis = True
        Me.Label10.Location = New System.Drawing.Point(8, 131)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(145, 18)
        Me.Label10.TabIndex = 6
        Me.Label10.Tag = "7"
        Me.Label10.Text = "Cassetto 6"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.AutoEllipsis = True
        Me.Label8.Location = New System.Drawing.Point(8, 65)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(145, 18)
        Me.Label8.TabIndex = 3
        Me.Label8.Tag = "7"
        Me.Label8.Text = "Cassetto 3"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.AutoEllipsis = True
        Me.Label9.Location = New System.Drawing.Point(8, 109)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(145, 18)
        Me.Label9.TabIndex = 5
        Me.Label9.Tag = "7"
        Me.Label9.Text = "Cassetto 5"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.AutoEllipsis = True
        Me.Label12.Location = New System.Drawing.Point(8, 87)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(145, 18)
        Me.Label12.TabIndex = 4
        Me.Label12.Tag = "7"
        Me.Label12.Text = "Cassetto 4"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.RadioButton3)
        Me.GroupBox3.Controls.Add(Me.RadioButton2)
        Me.GroupBox3.Controls.Add(Me.RadioButton1)
        Me.GroupBox3.Location = New System.Drawing.Point(314, 338)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(152, 102)
        Me.GroupBox3.TabIndex = 212
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Tag = "17"
        Me.GroupBox3.Text = "Tipo frigo"
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Location = New System.Drawing.Point(19, 26)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(44, 17)
        Me.RadioButton3.TabIndex = 2
        Me.RadioButton3.Tag = "20"
        Me.RadioButton3.Text = "Pan"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(19, 45)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(56, 17)
        Me.RadioButton2.TabIndex = 1
        Me.RadioButton2.Tag = "19"
        Me.RadioButton2.Text = "Snack"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(19, 64)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(67, 17)
        Me.RadioButton1.TabIndex = 0
        Me.RadioButton1.Tag = "18"
        Me.RadioButton1.Text = "Nessuna"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.GroupBox5)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(699, 466)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Item Number"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label14)
        Me.GroupBox5.Controls.Add(Me.Label73)
        Me.GroupBox5.Controls.Add(Me.FullCtr10)
        Me.GroupBox5.Controls.Add(Me.Label74)
        Me.GroupBox5.Controls.Add(Me.FullCtr11)
        Me.GroupBox5.Controls.Add(Me.Label75)
        Me.GroupBox5.Controls.Add(Me.FullCtr12)
        Me.GroupBox5.Controls.Add(Me.Label76)
        Me.GroupBox5.Controls.Add(Me.FullCtr13)
        Me.GroupBox5.Controls.Add(Me.Label77)
        Me.GroupBox5.Controls.Add(Me.FullCtr14)
        Me.GroupBox5.Controls.Add(Me.Label78)
        Me.GroupBox5.Controls.Add(Me.FullCtr15)
        Me.GroupBox5.Controls.Add(Me.Label79)
        Me.GroupBox5.Controls.Add(Me.FullCtr16)
        Me.GroupBox5.Controls.Add(Me.Label80)
        Me.GroupBox5.Controls.Add(Me.FullCtr17)
        Me.GroupBox5.Controls.Add(Me.Label81)
        Me.GroupBox5.Controls.Add(Me.FullCtr18)
        Me.GroupBox5.Controls.Add(Me.Label82)
        Me.GroupBox5.Controls.Add(Me.FullCtr19)
        Me.GroupBox5.Controls.Add(Me.Label63)
        Me.GroupBox5.Controls.Add(Me.FullCtr29)
        Me.GroupBox5.Controls.Add(Me.Label64)
        Me.GroupBox5.Controls.Add(Me.FullCtr28)
        Me.GroupBox5.Controls.Add(Me.Label65)
        Me.GroupBox5.Controls.Add(Me.FullCtr27)
        Me.GroupBox5.Controls.Add(Me.Label66)
        Me.GroupBox5.Controls.Add(Me.FullCtr26)
        Me.GroupBox5.Controls.Add(Me.Label67)
        Me.GroupBox5.Controls.Add(Me.FullCtr25)
        Me.GroupBox5.Controls.Add(Me.Label68)
        Me.GroupBox5.Controls.Add(Me.FullCtr24)
        Me.GroupBox5.Controls.Add(Me.Label69)
        Me.GroupBox5.Controls.Add(Me.FullCtr23)
        Me.GroupBox5.Controls.Add(Me.Label70)
        Me.GroupBox5.Controls.Add(Me.FullCtr22)
        Me.GroupBox5.Controls.Add(Me.Label71)
        Me.GroupBox5.Controls.Add(Me.FullCtr21)
        Me.GroupBox5.Controls.Add(Me.Label72)
        Me.GroupBox5.Controls.Add(Me.FullCtr20)
        Me.GroupBox5.Controls.Add(Me.Label53)
        Me.GroupBox5.Controls.Add(Me.FullCtr39)
        Me.GroupBox5.Controls.Add(Me.Label54)
        Me.GroupBox5.Controls.Add(Me.FullCtr38)
        Me.GroupBox5.Controls.Add(Me.Label55)
        Me.GroupBox5.Controls.Add(Me.FullCtr37)
        Me.GroupBox5.Controls.Add(Me.Label56)
        Me.GroupBox5.Controls.Add(Me.FullCtr36)
        Me.GroupBox5.Controls.Add(Me.Label57)
        Me.GroupBox5.Controls.Add(Me.FullCtr35)
        Me.GroupBox5.Controls.Add(Me.Label58)
        Me.GroupBox5.Controls.Add(Me.FullCtr34)
        Me.GroupBox5.Controls.Add(Me.Label59)
        Me.GroupBox5.Controls.Add(Me.FullCtr33)
        Me.GroupBox5.Controls.Add(Me.Label60)
        Me.GroupBox5.Controls.Add(Me.FullCtr32)
        Me.GroupBox5.Controls.Add(Me.Label61)
        Me.GroupBox5.Controls.Add(Me.FullCtr31)
        Me.GroupBox5.Controls.Add(Me.Label62)
        Me.GroupBox5.Controls.Add(Me.FullCtr30)
        Me.GroupBox5.Controls.Add(Me.Label43)
        Me.GroupBox5.Controls.Add(Me.FullCtr49)
        Me.GroupBox5.Controls.Add(Me.Label44)
        Me.GroupBox5.Controls.Add(Me.FullCtr48)
        Me.GroupBox5.Controls.Add(Me.Label45)
        Me.GroupBox5.Controls.Add(Me.FullCtr47)
        Me.GroupBox5.Controls.Add(Me.Label46)
        Me.GroupBox5.Controls.Add(Me.FullCtr46)
        Me.GroupBox5.Controls.Add(Me.Label47)
        Me.GroupBox5.Controls.Add(Me.FullCtr45)
        Me.GroupBox5.Controls.Add(Me.Label48)
        Me.GroupBox5.Controls.Add(Me.FullCtr44)
        Me.GroupBox5.Controls.Add(Me.Label49)
        Me.GroupBox5.Controls.Add(Me.FullCtr43)
        Me.GroupBox5.Controls.Add(Me.Label50)
        Me.GroupBox5.Controls.Add(Me.FullCtr42)
        Me.GroupBox5.Controls.Add(Me.Label51)
        Me.GroupBox5.Controls.Add(Me.FullCtr41)
        Me.GroupBox5.Controls.Add(Me.Label52)
        Me.GroupBox5.Controls.Add(Me.FullCtr40)
        Me.GroupBox5.Controls.Add(Me.Label33)
        Me.GroupBox5.Controls.Add(Me.FullCtr59)
        Me.GroupBox5.Controls.Add(Me.Label34)
        Me.GroupBox5.Controls.Add(Me.FullCtr58)
        Me.GroupBox5.Controls.Add(Me.Label35)
        Me.GroupBox5.Controls.Add(Me.FullCtr57)
        Me.GroupBox5.Controls.Add(Me.Label36)
        Me.GroupBox5.Controls.Add(Me.FullCtr56)
        Me.GroupBox5.Controls.Add(Me.Label37)
        Me.GroupBox5.Controls.Add(Me.FullCtr55)
        Me.GroupBox5.Controls.Add(Me.Label38)
        Me.GroupBox5.Controls.Add(Me.FullCtr54)
        Me.GroupBox5.Controls.Add(Me.Label39)
        Me.GroupBox5.Controls.Add(Me.FullCtr53)
        Me.GroupBox5.Controls.Add(Me.Label40)
        Me.GroupBox5.Controls.Add(Me.FullCtr52)
        Me.GroupBox5.Controls.Add(Me.Label41)
        Me.GroupBox5.Controls.Add(Me.FullCtr51)
        Me.GroupBox5.Controls.Add(Me.Label42)
        Me.GroupBox5.Controls.Add(Me.FullCtr50)
        Me.GroupBox5.Controls.Add(Me.Label23)
        Me.GroupBox5.Controls.Add(Me.FullCtr69)
        Me.GroupBox5.Controls.Add(Me.Label24)
        Me.GroupBox5.Controls.Add(Me.FullCtr68)
        Me.GroupBox5.Controls.Add(Me.Label25)
        Me.GroupBox5.Controls.Add(Me.FullCtr67)
        Me.GroupBox5.Controls.Add(Me.Label26)
        Me.GroupBox5.Controls.Add(Me.FullCtr66)
        Me.GroupBox5.Controls.Add(Me.Label27)
        Me.GroupBox5.Controls.Add(Me.FullCtr65)
        Me.GroupBox5.Controls.Add(Me.Label28)
        Me.GroupBox5.Controls.Add(Me.FullCtr64)
        Me.GroupBox5.Controls.Add(Me.Label29)
        Me.GroupBox5.Controls.Add(Me.FullCtr63)
        Me.GroupBox5.Controls.Add(Me.Label30)
        Me.GroupBox5.Controls.Add(Me.FullCtr62)
        Me.GroupBox5.Controls.Add(Me.Label31)
        Me.GroupBox5.Controls.Add(Me.FullCtr61)
        Me.GroupBox5.Controls.Add(Me.Label32)
        Me.GroupBox5.Controls.Add(Me.FullCtr60)
        Me.GroupBox5.Controls.Add(Me.Label22)
        Me.GroupBox5.Controls.Add(Me.FullCtr79)
        Me.GroupBox5.Controls.Add(Me.Label21)
        Me.GroupBox5.Controls.Add(Me.FullCtr78)
        Me.GroupBox5.Controls.Add(Me.Label20)
        Me.GroupBox5.Controls.Add(Me.FullCtr77)
        Me.GroupBox5.Controls.Add(Me.Label19)
        Me.GroupBox5.Controls.Add(Me.FullCtr76)
        Me.GroupBox5.Controls.Add(Me.Label18)
        Me.GroupBox5.Controls.Add(Me.FullCtr75)
        Me.GroupBox5.Controls.Add(Me.Label17)
        Me.GroupBox5.Controls.Add(Me.FullCtr74)
        Me.GroupBox5.Controls.Add(Me.Label16)
        Me.GroupBox5.Controls.Add(Me.FullCtr73)
        Me.GroupBox5.Controls.Add(Me.Label15)
        Me.GroupBox5.Controls.Add(Me.FullCtr72)
        Me.GroupBox5.Controls.Add(Me.FullCtr71)
        Me.GroupBox5.Controls.Add(Me.Label13)
        Me.GroupBox5.Controls.Add(Me.FullCtr70)
        Me.GroupBox5.Location = New System.Drawing.Point(8, 1)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(682, 457)
        Me.GroupBox5.TabIndex = 396
        Me.GroupBox5.TabStop = False
        '
        'Label14
        '
        Me.Label14.AutoEllipsis = True
        Me.Label14.Location = New System.Drawing.Point(7, 16)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(77, 13)
        Me.Label14.TabIndex = 10
        Me.Label14.Tag = "21"
        Me.Label14.Text = "Settore xx"
        '
        'Label73
        '
        Me.Label73.AutoEllipsis = True
        Me.Label73.Location = New System.Drawing.Point(535, 295)
        Me.Label73.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(77, 13)
        Me.Label73.TabIndex = 78
        Me.Label73.Tag = "21"
        Me.Label73.Text = "Settore xx"
        '
        'FullCtr10
        '
        Me.FullCtr10.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr10.Location = New System.Drawing.Point(88, 12)
        Me.FullCtr10.Maximum = New Decimal(New Integer() {254, 0, 0, 0})
        Me.FullCtr10.Name = "FullCtr10"
        Me.FullCtr10.ReadOnly = True
        Me.FullCtr10.ShowTextValue = Nothing
        Me.FullCtr10.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr10.TabIndex = 257
        Me.FullCtr10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label74
        '
        Me.Label74.AutoEllipsis = True
        Me.Label74.Location = New System.Drawing.Point(535, 274)
        Me.Label74.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(77, 13)
        Me.Label74.TabIndex = 77
        Me.Label74.Tag = "21"
        Me.Label74.Text = "Settore xx"
        '
        'FullCtr11
        '
        Me.FullCtr11.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr11.Location = New System.Drawing.Point(88, 33)
        Me.FullCtr11.Maximum = New Decimal(New Integer() {254, 0, 0, 0})
        Me.FullCtr11.Name = "FullCtr11"
        Me.FullCtr11.ReadOnly = True
        Me.FullCtr11.ShowTextValue = Nothing
        Me.FullCtr11.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr11.TabIndex = 259
        Me.FullCtr11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label75
        '
        Me.Label75.AutoEllipsis = True
        Me.Label75.Location = New System.Drawing.Point(535, 253)
        Me.Label75.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(77, 13)
        Me.Label75.TabIndex = 76
        Me.Label75.Tag = "21"
        Me.Label75.Text = "Settore xx"
        '
        'FullCtr12
        '
        Me.FullCtr12.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr12.Location = New System.Drawing.Point(88, 54)
        Me.FullCtr12.Maximum = New Decimal(New Integer() {254, 0, 0, 0})
        Me.FullCtr12.Name = "FullCtr12"
        Me.FullCtr12.ReadOnly = True
        Me.FullCtr12.ShowTextValue = Nothing
        Me.FullCtr12.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr12.TabIndex = 261
        Me.FullCtr12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label76
        '
        Me.Label76.AutoEllipsis = True
        Me.Label76.Location = New System.Drawing.Point(535, 232)
        Me.Label76.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(77, 13)
        Me.Label76.TabIndex = 75
        Me.Label76.Tag = "21"
        Me.Label76.Text = "Settore xx"
        '
        'FullCtr13
        '
        Me.FullCtr13.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr13.Location = New System.Drawing.Point(88, 75)
        Me.FullCtr13.Maximum = New Decimal(New Integer() {254, 0, 0, 0})
        Me.FullCtr13.Name = "FullCtr13"
        Me.FullCtr13.ReadOnly = True
        Me.FullCtr13.ShowTextValue = Nothing
        Me.FullCtr13.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr13.TabIndex = 263
        Me.FullCtr13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label77
        '
        Me.Label77.AutoEllipsis = True
        Me.Label77.Location = New System.Drawing.Point(535, 211)
        Me.Label77.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(77, 13)
        Me.Label77.TabIndex = 74
        Me.Label77.Tag = "21"
        Me.Label77.Text = "Settore xx"
        '
        'FullCtr14
        '
        Me.FullCtr14.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr14.Location = New System.Drawing.Point(88, 96)
        Me.FullCtr14.Maximum = New Decimal(New Integer() {254, 0, 0, 0})
        Me.FullCtr14.Name = "FullCtr14"
        Me.FullCtr14.ReadOnly = True
        Me.FullCtr14.ShowTextValue = Nothing
        Me.FullCtr14.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr14.TabIndex = 265
        Me.FullCtr14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label78
        '
        Me.Label78.AutoEllipsis = True
        Me.Label78.Location = New System.Drawing.Point(535, 190)
        Me.Label78.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(77, 13)
        Me.Label78.TabIndex = 73
        Me.Label78.Tag = "21"
        Me.Label78.Text = "Settore xx"
        '
        'FullCtr15
        '
        Me.FullCtr15.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr15.Location = New System.Drawing.Point(88, 117)
        Me.FullCtr15.Maximum = New Decimal(New Integer() {254, 0, 0, 0})
        Me.FullCtr15.Name = "FullCtr15"
        Me.FullCtr15.ReadOnly = True
        Me.FullCtr15.ShowTextValue = Nothing
        Me.FullCtr15.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr15.TabIndex = 267
        Me.FullCtr15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label79
        '
        Me.Label79.AutoEllipsis = True
        Me.Label79.Location = New System.Drawing.Point(535, 169)
        Me.Label79.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(77, 13)
        Me.Label79.TabIndex = 72
        Me.Label79.Tag = "21"
        Me.Label79.Text = "Settore xx"
        '
        'FullCtr16
        '
        Me.FullCtr16.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr16.Location = New System.Drawing.Point(88, 138)
        Me.FullCtr16.Maximum = New Decimal(New Integer() {254, 0, 0, 0})
        Me.FullCtr16.Name = "FullCtr16"
        Me.FullCtr16.ReadOnly = True
        Me.FullCtr16.ShowTextValue = Nothing
        Me.FullCtr16.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr16.TabIndex = 269
        Me.FullCtr16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label80
        '
        Me.Label80.AutoEllipsis = True
        Me.Label80.Location = New System.Drawing.Point(535, 148)
        Me.Label80.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(77, 13)
        Me.Label80.TabIndex = 71
        Me.Label80.Tag = "21"
        Me.Label80.Text = "Settore xx"
        '
        'FullCtr17
        '
        Me.FullCtr17.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr17.Location = New System.Drawing.Point(88, 159)
        Me.FullCtr17.Maximum = New Decimal(New Integer() {254, 0, 0, 0})
        Me.FullCtr17.Name = "FullCtr17"
        Me.FullCtr17.ReadOnly = True
        Me.FullCtr17.ShowTextValue = Nothing
        Me.FullCtr17.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr17.TabIndex = 271
        Me.FullCtr17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label81
        '
        Me.Label81.AutoEllipsis = True
        Me.Label81.Location = New System.Drawing.Point(535, 127)
        Me.Label81.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(77, 13)
        Me.Label81.TabIndex = 70
        Me.Label81.Tag = "21"
        Me.Label81.Text = "Settore xx"
        '
        'FullCtr18
        '
        Me.FullCtr18.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr18.Location = New System.Drawing.Point(88, 180)
        Me.FullCtr18.Maximum = New Decimal(New Integer() {254, 0, 0, 0})
        Me.FullCtr18.Name = "FullCtr18"
        Me.FullCtr18.ReadOnly = True
        Me.FullCtr18.ShowTextValue = Nothing
        Me.FullCtr18.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr18.TabIndex = 273
        Me.FullCtr18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label82
        '
        Me.Label82.AutoEllipsis = True
        Me.Label82.Location = New System.Drawing.Point(535, 316)
        Me.Label82.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(77, 13)
        Me.Label82.TabIndex = 79
        Me.Label82.Tag = "21"
        Me.Label82.Text = "Settore xx"
        '
        'FullCtr19
        '
        Me.FullCtr19.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr19.Location = New System.Drawing.Point(88, 201)
        Me.FullCtr19.Maximum = New Decimal(New Integer() {254, 0, 0, 0})
        Me.FullCtr19.Name = "FullCtr19"
        Me.FullCtr19.ReadOnly = True
        Me.FullCtr19.ShowTextValue = Nothing
        Me.FullCtr19.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr19.TabIndex = 275
        Me.FullCtr19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label63
        '
        Me.Label63.AutoEllipsis = True
        Me.Label63.Location = New System.Drawing.Point(350, 414)
        Me.Label63.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(77, 13)
        Me.Label63.TabIndex = 68
        Me.Label63.Tag = "21"
        Me.Label63.Text = "Settore xx"
        '
        'FullCtr29
        '
        Me.FullCtr29.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr29.Location = New System.Drawing.Point(88, 431)
        Me.FullCtr29.Maximum = New Decimal(New Integer() {254, 0, 0, 0})
        Me.FullCtr29.Name = "FullCtr29"
        Me.FullCtr29.ReadOnly = True
        Me.FullCtr29.ShowTextValue = Nothing
        Me.FullCtr29.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr29.TabIndex = 277
        Me.FullCtr29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label64
        '
        Me.Label64.AutoEllipsis = True
        Me.Label64.Location = New System.Drawing.Point(350, 393)
        Me.Label64.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(77, 13)
        Me.Label64.TabIndex = 67
        Me.Label64.Tag = "21"
        Me.Label64.Text = "Settore xx"
        '
        'FullCtr28
        '
        Me.FullCtr28.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr28.Location = New System.Drawing.Point(88, 410)
        Me.FullCtr28.Maximum = New Decimal(New Integer() {254, 0, 0, 0})
        Me.FullCtr28.Name = "FullCtr28"
        Me.FullCtr28.ReadOnly = True
        Me.FullCtr28.ShowTextValue = Nothing
        Me.FullCtr28.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr28.TabIndex = 279
        Me.FullCtr28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label65
        '
        Me.Label65.AutoEllipsis = True
        Me.Label65.Location = New System.Drawing.Point(350, 372)
        Me.Label65.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(77, 13)
        Me.Label65.TabIndex = 66
        Me.Label65.Tag = "21"
        Me.Label65.Text = "Settore xx"
        '
        'FullCtr27
        '
        Me.FullCtr27.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr27.Location = New System.Drawing.Point(88, 389)
        Me.FullCtr27.Maximum = New Decimal(New Integer() {254, 0, 0, 0})
        Me.FullCtr27.Name = "FullCtr27"
        Me.FullCtr27.ReadOnly = True
        Me.FullCtr27.ShowTextValue = Nothing
        Me.FullCtr27.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr27.TabIndex = 281
        Me.FullCtr27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label66
        '
        Me.Label66.AutoEllipsis = True
        Me.Label66.Location = New System.Drawing.Point(350, 351)
        Me.Label66.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(77, 13)
        Me.Label66.TabIndex = 65
        Me.Label66.Tag = "21"
        Me.Label66.Text = "Settore xx"
        '
        'FullCtr26
        '
        Me.FullCtr26.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr26.Location = New System.Drawing.Point(88, 368)
        Me.FullCtr26.Maximum = New Decimal(New Integer() {254, 0, 0, 0})
        Me.FullCtr26.Name = "FullCtr26"
        Me.FullCtr26.ReadOnly = True
        Me.FullCtr26.ShowTextValue = Nothing
        Me.FullCtr26.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr26.TabIndex = 283
        Me.FullCtr26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label67
        '
        Me.Label67.AutoEllipsis = True
        Me.Label67.Location = New System.Drawing.Point(350, 330)
        Me.Label67.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(77, 13)
        Me.Label67.TabIndex = 64
        Me.Label67.Tag = "21"
        Me.Label67.Text = "Settore xx"
        '
        'FullCtr25
        '
        Me.FullCtr25.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr25.Location = New System.Drawing.Point(88, 347)
        Me.FullCtr25.Maximum = New Decimal(New Integer() {254, 0, 0, 0})
        Me.FullCtr25.Name = "FullCtr25"
        Me.FullCtr25.ReadOnly = True
        Me.FullCtr25.ShowTextValue = Nothing
        Me.FullCtr25.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr25.TabIndex = 285
        Me.FullCtr25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label68
        '
        Me.Label68.AutoEllipsis = True
        Me.Label68.Location = New System.Drawing.Point(350, 309)
        Me.Label68.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(77, 13)
        Me.Label68.TabIndex = 63
        Me.Label68.Tag = "21"
        Me.Label68.Text = "Settore xx"
        '
        'FullCtr24
        '
        Me.FullCtr24.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr24.Location = New System.Drawing.Point(88, 326)
        Me.FullCtr24.Maximum = New Decimal(New Integer() {254, 0, 0, 0})
        Me.FullCtr24.Name = "FullCtr24"
        Me.FullCtr24.ReadOnly = True
        Me.FullCtr24.ShowTextValue = Nothing
        Me.FullCtr24.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr24.TabIndex = 287
        Me.FullCtr24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label69
        '
        Me.Label69.AutoEllipsis = True
        Me.Label69.Location = New System.Drawing.Point(350, 288)
        Me.Label69.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(77, 13)
        Me.Label69.TabIndex = 62
        Me.Label69.Tag = "21"
        Me.Label69.Text = "Settore xx"
        '
        'FullCtr23
        '
        Me.FullCtr23.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr23.Location = New System.Drawing.Point(88, 305)
        Me.FullCtr23.Maximum = New Decimal(New Integer() {254, 0, 0, 0})
        Me.FullCtr23.Name = "FullCtr23"
        Me.FullCtr23.ReadOnly = True
        Me.FullCtr23.ShowTextValue = Nothing
        Me.FullCtr23.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr23.TabIndex = 289
        Me.FullCtr23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label70
        '
        Me.Label70.AutoEllipsis = True
        Me.Label70.Location = New System.Drawing.Point(350, 267)
        Me.Label70.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(77, 13)
        Me.Label70.TabIndex = 61
        Me.Label70.Tag = "21"
        Me.Label70.Text = "Settore xx"
        '
        'FullCtr22
        '
        Me.FullCtr22.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr22.Location = New System.Drawing.Point(88, 284)
        Me.FullCtr22.Maximum = New Decimal(New Integer() {254, 0, 0, 0})
        Me.FullCtr22.Name = "FullCtr22"
        Me.FullCtr22.ReadOnly = True
        Me.FullCtr22.ShowTextValue = Nothing
        Me.FullCtr22.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr22.TabIndex = 291
        Me.FullCtr22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label71
        '
        Me.Label71.AutoEllipsis = True
        Me.Label71.Location = New System.Drawing.Point(350, 246)
        Me.Label71.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(77, 13)
        Me.Label71.TabIndex = 60
        Me.Label71.Tag = "21"
        Me.Label71.Text = "Settore xx"
        '
        'FullCtr21
        '
        Me.FullCtr21.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr21.Location = New System.Drawing.Point(88, 263)
        Me.FullCtr21.Maximum = New Decimal(New Integer() {254, 0, 0, 0})
        Me.FullCtr21.Name = "FullCtr21"
        Me.FullCtr21.ReadOnly = True
        Me.FullCtr21.ShowTextValue = Nothing
        Me.FullCtr21.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr21.TabIndex = 293
        Me.FullCtr21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label72
        '
        Me.Label72.AutoEllipsis = True
        Me.Label72.Location = New System.Drawing.Point(350, 435)
        Me.Label72.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(77, 13)
        Me.Label72.TabIndex = 69
        Me.Label72.Tag = "21"
        Me.Label72.Text = "Settore xx"
        '
        'FullCtr20
        '
        Me.FullCtr20.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr20.Location = New System.Drawing.Point(88, 242)
    End Sub

End Class
