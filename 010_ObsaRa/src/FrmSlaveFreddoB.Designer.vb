Partial Class FrmSlaveFreddoB
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Label4_4.Name = "Label4_4"
        Label4_4.Size = New System.Drawing.Size(194, 13)
        Label4_4.TabIndex = 235
        Label4_4.Tag = "12"
        Label4_4.Text = "Tempo Sicurezza (h) "
        '
        'FullCtr9
        '
        FullCtr9.BackColor = System.Drawing.SystemColors.Window
        FullCtr9.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        FullCtr9.Location = New System.Drawing.Point(221, 214)
        FullCtr9.Maximum = New Decimal(New Integer() {995, 0, 0, 0})
        FullCtr9.Name = "FullCtr9"
        FullCtr9.ReadOnly = True
        FullCtr9.ShowTextValue = Nothing
        FullCtr9.Size = New System.Drawing.Size(59, 20)
        FullCtr9.TabIndex = 259
        '
        'Label4_5
        '
        Label4_5.AutoEllipsis = True
        Label4_5.Location = New System.Drawing.Point(16, 128)
        Label4_5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label4_5.Name = "Label4_5"
        Label4_5.Size = New System.Drawing.Size(194, 13)
        Label4_5.TabIndex = 238
        Label4_5.Tag = "13"
        Label4_5.Text = "Sbrina Dopo (h)"
        '
        'FullCtr7
        '
        FullCtr7.BackColor = System.Drawing.SystemColors.Window
        FullCtr7.Location = New System.Drawing.Point(221, 148)
        FullCtr7.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        FullCtr7.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        FullCtr7.Name = "FullCtr7"
        FullCtr7.ReadOnly = True
        FullCtr7.ShowTextValue = Nothing
        FullCtr7.Size = New System.Drawing.Size(59, 20)
        FullCtr7.TabIndex = 257
        FullCtr7.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label4_6
        '
        Label4_6.AutoEllipsis = True
        Label4_6.Location = New System.Drawing.Point(16, 150)
        Label4_6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label4_6.Name = "Label4_6"
        Label4_6.Size = New System.Drawing.Size(194, 13)
        Label4_6.TabIndex = 241
        Label4_6.Tag = "14"
        Label4_6.Text = "Sbrina Per (min)"
        '
        'FullCtr6
        '
        FullCtr6.BackColor = System.Drawing.SystemColors.Window
        FullCtr6.Location = New System.Drawing.Point(221, 126)
        FullCtr6.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        FullCtr6.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        FullCtr6.Name = "FullCtr6"
        FullCtr6.ReadOnly = True
        FullCtr6.ShowTextValue = Nothing
        FullCtr6.Size = New System.Drawing.Size(59, 20)
        FullCtr6.TabIndex = 256
        FullCtr6.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label3
        '
        Label3.AutoEllipsis = True
        Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label3.Location = New System.Drawing.Point(16, 172)
        Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(194, 14)
        Label3.TabIndex = 244
        Label3.Tag = "15"
        Label3.Text = "Timeout Motori Spirali (s)"
        '
        'FullCtr5
        '
        FullCtr5.BackColor = System.Drawing.SystemColors.Window
        FullCtr5.Location = New System.Drawing.Point(221, 104)
        FullCtr5.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        FullCtr5.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        FullCtr5.Name = "FullCtr5"
        FullCtr5.ReadOnly = True
        FullCtr5.ShowTextValue = Nothing
        FullCtr5.Size = New System.Drawing.Size(59, 20)
        FullCtr5.TabIndex = 255
        FullCtr5.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label2
        '
        Label2.AutoEllipsis = True
        Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label2.Location = New System.Drawing.Point(16, 218)
        Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(194, 14)
        Label2.TabIndex = 247
        Label2.Tag = "16"
        Label2.Text = "Tempo Power Off (min)"
        '
        'FullCtr4
        '
        FullCtr4.BackColor = System.Drawing.SystemColors.Window
        FullCtr4.Location = New System.Drawing.Point(221, 82)
        FullCtr4.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        FullCtr4.Minimum = New Decimal(New Integer() {5, 0, 0, 0})
        FullCtr4.Name = "FullCtr4"
        FullCtr4.ReadOnly = True
        FullCtr4.ShowTextValue = Nothing
        FullCtr4.Size = New System.Drawing.Size(59, 20)
        FullCtr4.TabIndex = 254
        FullCtr4.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'FullCtr1
        '
        FullCtr1.BackColor = System.Drawing.SystemColors.Window
        FullCtr1.DecimalPlaces = 1
        FullCtr1.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        FullCtr1.Location = New System.Drawing.Point(221, 16)
        FullCtr1.Maximum = New Decimal(New Integer() {151, 0, 0, 65536})
        FullCtr1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        FullCtr1.Name = "FullCtr1"
        FullCtr1.ReadOnly = True
        FullCtr1.ShowTextValue = Nothing
        FullCtr1.Size = New System.Drawing.Size(59, 20)
        FullCtr1.TabIndex = 251
        FullCtr1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'FullCtr2
        '
        FullCtr2.BackColor = System.Drawing.SystemColors.Window
        FullCtr2.Location = New System.Drawing.Point(221, 38)
        FullCtr2.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        FullCtr2.Minimum = New Decimal(New Integer() {5, 0, 0, -2147483648})
        FullCtr2.Name = "FullCtr2"
        FullCtr2.ReadOnly = True
        FullCtr2.ShowTextValue = Nothing
        FullCtr2.Size = New System.Drawing.Size(59, 20)
        FullCtr2.TabIndex = 252
        FullCtr2.Value = New Decimal(New Integer() {5, 0, 0, -2147483648})
        '
        'GroupBox1
        '
        GroupBox1.Controls.Add(Me.CheckBox14)
        GroupBox1.Controls.Add(Me.Label229)
        GroupBox1.Controls.Add(Me.CheckBox13)
        GroupBox1.Controls.Add(Me.Label230)
        GroupBox1.Controls.Add(Me.CheckBox11)
        GroupBox1.Controls.Add(Me.Label153)
        GroupBox1.Controls.Add(Me.CheckBox12)
        GroupBox1.Controls.Add(Me.Label157)
        GroupBox1.Controls.Add(Me.CheckBox10)
        GroupBox1.Controls.Add(Me.CheckBox9)
        GroupBox1.Controls.Add(Me.CheckBox8)
        GroupBox1.Controls.Add(Me.Label1)
        GroupBox1.Controls.Add(Me.Label4)
        GroupBox1.Controls.Add(Me.Label5)
        GroupBox1.Location = New System.Drawing.Point(78, 20)
        GroupBox1.Name = "GroupBox1"
        GroupBox1.Size = New System.Drawing.Size(224, 208)
        GroupBox1.TabIndex = 263
        GroupBox1.TabStop = False
        '
        'CheckBox14
        '
        CheckBox14.AutoSize = True
        CheckBox14.Location = New System.Drawing.Point(189, 138)
        CheckBox14.Name = "CheckBox14"
        CheckBox14.Size = New System.Drawing.Size(15, 14)
        CheckBox14.TabIndex = 244
        CheckBox14.UseVisualStyleBackColor = True
        '
        'Label229
        '
        Label229.Location = New System.Drawing.Point(8, 139)
        Label229.Name = "Label229"
        Label229.Size = New System.Drawing.Size(175, 13)
        Label229.TabIndex = 243
        Label229.Tag = "32"
        Label229.Text = "EV Sbrina"
        '
        'CheckBox13
        '
        CheckBox13.AutoSize = True
        CheckBox13.Location = New System.Drawing.Point(189, 118)
        CheckBox13.Name = "CheckBox13"
        CheckBox13.Size = New System.Drawing.Size(15, 14)
        CheckBox13.TabIndex = 242
        CheckBox13.UseVisualStyleBackColor = True
        '
        'Label230
        '
        Label230.Location = New System.Drawing.Point(8, 119)
        Label230.Name = "Label230"
        Label230.Size = New System.Drawing.Size(175, 13)
        Label230.TabIndex = 241
        Label230.Tag = "31"
        Label230.Text = "Ventola Evap. Rit."
        '
        'CheckBox11
        '
        CheckBox11.AutoSize = True
        CheckBox11.Location = New System.Drawing.Point(189, 98)
        CheckBox11.Name = "CheckBox11"
        CheckBox11.Size = New System.Drawing.Size(15, 14)
        CheckBox11.TabIndex = 234
        CheckBox11.UseVisualStyleBackColor = True
        '
        'Label153
        '
        Label153.Location = New System.Drawing.Point(8, 99)
        Label153.Name = "Label153"
        Label153.Size = New System.Drawing.Size(177, 13)
        Label153.TabIndex = 233
        Label153.Tag = "24"
        Label153.Text = "Abilita sensore caduta prodotto"
        '
        'CheckBox12
        '
        CheckBox12.AutoSize = True
        CheckBox12.Location = New System.Drawing.Point(189, 78)
        CheckBox12.Name = "CheckBox12"
        CheckBox12.Size = New System.Drawing.Size(15, 14)
        CheckBox12.TabIndex = 232
        CheckBox12.UseVisualStyleBackColor = True
        '
        'Label157
        '
        Label157.Location = New System.Drawing.Point(8, 79)
        Label157.Name = "Label157"
        Label157.Size = New System.Drawing.Size(177, 13)
        Label157.TabIndex = 231
        Label157.Tag = "23"
        Label157.Text = "Abilita sequenza spirali"
        '
        'CheckBox10
        '
        CheckBox10.AutoSize = True
        CheckBox10.Location = New System.Drawing.Point(189, 58)
        CheckBox10.Name = "CheckBox10"
        CheckBox10.Size = New System.Drawing.Size(15, 14)
        CheckBox10.TabIndex = 224
        CheckBox10.UseVisualStyleBackColor = True
        '
        'CheckBox9
        '
        CheckBox9.AutoSize = True
        CheckBox9.Location = New System.Drawing.Point(189, 38)
        CheckBox9.Name = "CheckBox9"
        CheckBox9.Size = New System.Drawing.Size(15, 14)
        CheckBox9.TabIndex = 223
        CheckBox9.UseVisualStyleBackColor = True
        '
        'CheckBox8
        '
        CheckBox8.AutoSize = True
        CheckBox8.Location = New System.Drawing.Point(189, 18)
        CheckBox8.Name = "CheckBox8"
        CheckBox8.Size = New System.Drawing.Size(15, 14)
        CheckBox8.TabIndex = 222
        CheckBox8.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Label1.Location = New System.Drawing.Point(8, 19)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(177, 13)
        Label1.TabIndex = 213
        Label1.Tag = "4"
        Label1.Text = "Visualizza Temperatura"
        '
        'Label4
        '
        Label4.Location = New System.Drawing.Point(8, 39)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(177, 13)
        Label4.TabIndex = 219
        Label4.Tag = "5"
        Label4.Text = "Abilita Lift"
        '
        'Label5
        '
        Label5.Location = New System.Drawing.Point(8, 59)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(177, 13)
        Label5.TabIndex = 221
        Label5.Tag = "6"
        Label5.Text = "Abilita T98"
        '
        'GroupBox4
        '
        GroupBox4.Controls.Add(Me.CheckBox7)
        GroupBox4.Controls.Add(Me.CheckBox6)
        GroupBox4.Controls.Add(Me.CheckBox5)
        GroupBox4.Controls.Add(Me.CheckBox4)
        GroupBox4.Controls.Add(Me.CheckBox3)
        GroupBox4.Controls.Add(Me.CheckBox2)
        GroupBox4.Controls.Add(Me.CheckBox1)
        GroupBox4.Controls.Add(Me.Label6)
        GroupBox4.Controls.Add(Me.Label11)
        GroupBox4.Controls.Add(Me.Label7)
        GroupBox4.Controls.Add(Me.Label10)
        GroupBox4.Controls.Add(Me.Label8)
        GroupBox4.Controls.Add(Me.Label9)
        GroupBox4.Controls.Add(Me.Label12)
        GroupBox4.Location = New System.Drawing.Point(78, 252)
        GroupBox4.Name = "GroupBox4"
        GroupBox4.Size = New System.Drawing.Size(224, 188)
        GroupBox4.TabIndex = 262
        GroupBox4.TabStop = False
        GroupBox4.Tag = ""
        '
        'CheckBox7
        '
        CheckBox7.AutoSize = True
        CheckBox7.Location = New System.Drawing.Point(189, 154)
        CheckBox7.Name = "CheckBox7"
        CheckBox7.Size = New System.Drawing.Size(15, 14)
        CheckBox7.TabIndex = 120
        CheckBox7.UseVisualStyleBackColor = True
        '
        'CheckBox6
        '
        CheckBox6.AutoSize = True
        CheckBox6.Location = New System.Drawing.Point(189, 132)
        CheckBox6.Name = "CheckBox6"
        CheckBox6.Size = New System.Drawing.Size(15, 14)
        CheckBox6.TabIndex = 119
        CheckBox6.UseVisualStyleBackColor = True
        '
        'CheckBox5
        '
        CheckBox5.AutoSize = True
        CheckBox5.Location = New System.Drawing.Point(189, 110)
        CheckBox5.Name = "CheckBox5"
        CheckBox5.Size = New System.Drawing.Size(15, 14)
        CheckBox5.TabIndex = 118
        CheckBox5.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        CheckBox4.AutoSize = True
        CheckBox4.Location = New System.Drawing.Point(189, 88)
        CheckBox4.Name = "CheckBox4"
        CheckBox4.Size = New System.Drawing.Size(15, 14)
        CheckBox4.TabIndex = 117
        CheckBox4.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        CheckBox3.AutoSize = True
        CheckBox3.Location = New System.Drawing.Point(189, 66)
        CheckBox3.Name = "CheckBox3"
        CheckBox3.Size = New System.Drawing.Size(15, 14)
        CheckBox3.TabIndex = 116
        CheckBox3.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        CheckBox2.AutoSize = True
        CheckBox2.Location = New System.Drawing.Point(189, 44)
        CheckBox2.Name = "CheckBox2"
        CheckBox2.Size = New System.Drawing.Size(15, 14)
        CheckBox2.TabIndex = 115
        CheckBox2.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        CheckBox1.AutoSize = True
        CheckBox1.Location = New System.Drawing.Point(189, 22)
        CheckBox1.Name = "CheckBox1"
        CheckBox1.Size = New System.Drawing.Size(15, 14)
        CheckBox1.TabIndex = 114
        CheckBox1.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Label6.AutoEllipsis = True
        Label6.Location = New System.Drawing.Point(8, 20)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(153, 18)
        Label6.TabIndex = 1
        Label6.Tag = "7"
        Label6.Text = "Cassetto 1"
        Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Label11.AutoEllipsis = True
        Label11.Location = New System.Drawing.Point(8, 152)
        Label11.Name = "Label11"
        Label11.Size = New System.Drawing.Size(153, 18)
        Label11.TabIndex = 7
        Label11.Tag = "7"
        Label11.Text = "Cassetto 7"
        Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Label7.AutoEllipsis = True
        Label7.Location = New System.Drawing.Point(8, 42)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(153, 18)
        Label7.TabIndex = 2
        Label7.Tag = "7"
        Label7.Text = "Cassetto 2"
        Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Label10.AutoEllipsis = True
        Label10.Location = New System.Drawing.Point(8, 130)
        Label10.Name = "Label10"
        Label10.Size = New System.Drawing.Size(153, 18)
        Label10.TabIndex = 6
        Label10.Tag = "7"
        Label10.Text = "Cassetto 6"
        Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Label8.AutoEllipsis = True
        Label8.Location = New System.Drawing.Point(8, 64)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(153, 18)
        Label8.TabIndex = 3
        Label8.Tag = "7"
        Label8.Text = "Cassetto 3"
        Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Label9.AutoEllipsis = True
        Label9.Location = New System.Drawing.Point(8, 108)
        Label9.Name = "Label9"
        Label9.Size = New System.Drawing.Size(153, 18)
        Label9.TabIndex = 5
        Label9.Tag = "7"
        Label9.Text = "Cassetto 5"
        Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Label12.AutoEllipsis = True
        Label12.Location = New System.Drawing.Point(8, 86)
        Label12.Name = "Label12"
        Label12.Size = New System.Drawing.Size(153, 18)
        Label12.TabIndex = 4
        Label12.Tag = "7"
        Label12.Text = "Cassetto 4"
        Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPage2
        '
        TabPage2.Controls.Add(Me.GroupBox5)
        TabPage2.Location = New System.Drawing.Point(4, 22)
        TabPage2.Name = "TabPage2"
        TabPage2.Padding = New System.Windows.Forms.Padding(3)
        TabPage2.Size = New System.Drawing.Size(699, 466)
        TabPage2.TabIndex = 1
        TabPage2.Text = "Item Number"
        TabPage2.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        GroupBox5.Controls.Add(Me.Label14)
        GroupBox5.Controls.Add(Me.Label73)
        GroupBox5.Controls.Add(Me.FullCtr10)
        GroupBox5.Controls.Add(Me.Label74)
        GroupBox5.Controls.Add(Me.FullCtr11)
        GroupBox5.Controls.Add(Me.Label75)
        GroupBox5.Controls.Add(Me.FullCtr12)
        GroupBox5.Controls.Add(Me.Label76)
        GroupBox5.Controls.Add(Me.FullCtr13)
        GroupBox5.Controls.Add(Me.Label77)
        GroupBox5.Controls.Add(Me.FullCtr14)
        GroupBox5.Controls.Add(Me.Label78)
        GroupBox5.Controls.Add(Me.FullCtr15)
        GroupBox5.Controls.Add(Me.Label79)
        GroupBox5.Controls.Add(Me.FullCtr16)
        GroupBox5.Controls.Add(Me.Label80)
        GroupBox5.Controls.Add(Me.FullCtr17)
        GroupBox5.Controls.Add(Me.Label81)
        GroupBox5.Controls.Add(Me.FullCtr18)
        GroupBox5.Controls.Add(Me.Label82)
        GroupBox5.Controls.Add(Me.FullCtr19)
        GroupBox5.Controls.Add(Me.Label63)
        GroupBox5.Controls.Add(Me.FullCtr29)
        GroupBox5.Controls.Add(Me.Label64)
        GroupBox5.Controls.Add(Me.FullCtr28)
        GroupBox5.Controls.Add(Me.Label65)
        GroupBox5.Controls.Add(Me.FullCtr27)
        GroupBox5.Controls.Add(Me.Label66)
        GroupBox5.Controls.Add(Me.FullCtr26)
        GroupBox5.Controls.Add(Me.Label67)
        GroupBox5.Controls.Add(Me.FullCtr25)
        GroupBox5.Controls.Add(Me.Label68)
        GroupBox5.Controls.Add(Me.FullCtr24)
        GroupBox5.Controls.Add(Me.Label69)
        GroupBox5.Controls.Add(Me.FullCtr23)
        GroupBox5.Controls.Add(Me.Label70)
        GroupBox5.Controls.Add(Me.FullCtr22)
        GroupBox5.Controls.Add(Me.Label71)
        GroupBox5.Controls.Add(Me.FullCtr21)
        GroupBox5.Controls.Add(Me.Label72)
        GroupBox5.Controls.Add(Me.FullCtr20)
        GroupBox5.Controls.Add(Me.Label53)
        GroupBox5.Controls.Add(Me.FullCtr39)
        GroupBox5.Controls.Add(Me.Label54)
        GroupBox5.Controls.Add(Me.FullCtr38)
        GroupBox5.Controls.Add(Me.Label55)
        GroupBox5.Controls.Add(Me.FullCtr37)
        GroupBox5.Controls.Add(Me.Label56)
        GroupBox5.Controls.Add(Me.FullCtr36)
        GroupBox5.Controls.Add(Me.Label57)
        GroupBox5.Controls.Add(Me.FullCtr35)
        GroupBox5.Controls.Add(Me.Label58)
        GroupBox5.Controls.Add(Me.FullCtr34)
        GroupBox5.Controls.Add(Me.Label59)
        GroupBox5.Controls.Add(Me.FullCtr33)
        GroupBox5.Controls.Add(Me.Label60)
        GroupBox5.Controls.Add(Me.FullCtr32)
        GroupBox5.Controls.Add(Me.Label61)
        GroupBox5.Controls.Add(Me.FullCtr31)
        GroupBox5.Controls.Add(Me.Label62)
        GroupBox5.Controls.Add(Me.FullCtr30)
        GroupBox5.Controls.Add(Me.Label43)
        GroupBox5.Controls.Add(Me.FullCtr49)
        GroupBox5.Controls.Add(Me.Label44)
        GroupBox5.Controls.Add(Me.FullCtr48)
        GroupBox5.Controls.Add(Me.Label45)
        GroupBox5.Controls.Add(Me.FullCtr47)
        GroupBox5.Controls.Add(Me.Label46)
        GroupBox5.Controls.Add(Me.FullCtr46)
        GroupBox5.Controls.Add(Me.Label47)
        GroupBox5.Controls.Add(Me.FullCtr45)
        GroupBox5.Controls.Add(Me.Label48)
        GroupBox5.Controls.Add(Me.FullCtr44)
        GroupBox5.Controls.Add(Me.Label49)
        GroupBox5.Controls.Add(Me.FullCtr43)
        GroupBox5.Controls.Add(Me.Label50)
        GroupBox5.Controls.Add(Me.FullCtr42)
        GroupBox5.Controls.Add(Me.Label51)
        GroupBox5.Controls.Add(Me.FullCtr41)
        GroupBox5.Controls.Add(Me.Label52)
        GroupBox5.Controls.Add(Me.FullCtr40)
        GroupBox5.Controls.Add(Me.Label33)
        GroupBox5.Controls.Add(Me.FullCtr59)
        GroupBox5.Controls.Add(Me.Label34)
        GroupBox5.Controls.Add(Me.FullCtr58)
        GroupBox5.Controls.Add(Me.Label35)
        GroupBox5.Controls.Add(Me.FullCtr57)
        GroupBox5.Controls.Add(Me.Label36)
        GroupBox5.Controls.Add(Me.FullCtr56)
        GroupBox5.Controls.Add(Me.Label37)
        GroupBox5.Controls.Add(Me.FullCtr55)
        GroupBox5.Controls.Add(Me.Label38)
        GroupBox5.Controls.Add(Me.FullCtr54)
        GroupBox5.Controls.Add(Me.Label39)
        GroupBox5.Controls.Add(Me.FullCtr53)
        GroupBox5.Controls.Add(Me.Label40)
        GroupBox5.Controls.Add(Me.FullCtr52)
        GroupBox5.Controls.Add(Me.Label41)
        GroupBox5.Controls.Add(Me.FullCtr51)
        GroupBox5.Controls.Add(Me.Label42)
        GroupBox5.Controls.Add(Me.FullCtr50)
        GroupBox5.Controls.Add(Me.Label23)
        GroupBox5.Controls.Add(Me.FullCtr69)
        GroupBox5.Controls.Add(Me.Label24)
        GroupBox5.Controls.Add(Me.FullCtr68)
        GroupBox5.Controls.Add(Me.Label25)
        GroupBox5.Controls.Add(Me.FullCtr67)
        GroupBox5.Controls.Add(Me.Label26)
        GroupBox5.Controls.Add(Me.FullCtr66)
        GroupBox5.Controls.Add(Me.Label27)
        GroupBox5.Controls.Add(Me.FullCtr65)
        GroupBox5.Controls.Add(Me.Label28)
        GroupBox5.Controls.Add(Me.FullCtr64)
        GroupBox5.Controls.Add(Me.Label29)
        GroupBox5.Controls.Add(Me.FullCtr63)
        GroupBox5.Controls.Add(Me.Label30)
        GroupBox5.Controls.Add(Me.FullCtr62)
        GroupBox5.Controls.Add(Me.Label31)
        GroupBox5.Controls.Add(Me.FullCtr61)
        GroupBox5.Controls.Add(Me.Label32)
        GroupBox5.Controls.Add(Me.FullCtr60)
        GroupBox5.Controls.Add(Me.Label22)
        GroupBox5.Controls.Add(Me.FullCtr79)
        GroupBox5.Controls.Add(Me.Label21)
        GroupBox5.Controls.Add(Me.FullCtr78)
        GroupBox5.Controls.Add(Me.Label20)
        GroupBox5.Controls.Add(Me.FullCtr77)
        GroupBox5.Controls.Add(Me.Label19)
        GroupBox5.Controls.Add(Me.FullCtr76)
        GroupBox5.Controls.Add(Me.Label18)
        GroupBox5.Controls.Add(Me.FullCtr75)
        GroupBox5.Controls.Add(Me.Label17)
        GroupBox5.Controls.Add(Me.FullCtr74)
        GroupBox5.Controls.Add(Me.Label16)
        GroupBox5.Controls.Add(Me.FullCtr73)
        GroupBox5.Controls.Add(Me.Label15)
        GroupBox5.Controls.Add(Me.FullCtr72)
        GroupBox5.Controls.Add(Me.FullCtr71)
        GroupBox5.Controls.Add(Me.Label13)
        GroupBox5.Controls.Add(Me.FullCtr70)
        GroupBox5.Location = New System.Drawing.Point(8, 1)
        GroupBox5.Name = "GroupBox5"
        GroupBox5.Size = New System.Drawing.Size(682, 457)
        GroupBox5.TabIndex = 396
        GroupBox5.TabStop = False
        '
        'Label14
        '
        Label14.AutoEllipsis = True
        Label14.Location = New System.Drawing.Point(7, 16)
        Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label14.Name = "Label14"
        Label14.Size = New System.Drawing.Size(77, 13)
        Label14.TabIndex = 10
        Label14.Tag = "21"
        Label14.Text = "Settore xx"
        '
        'Label73
        '
        Label73.AutoEllipsis = True
        Label73.Location = New System.Drawing.Point(535, 295)
        Label73.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label73.Name = "Label73"
        Label73.Size = New System.Drawing.Size(77, 13)
        Label73.TabIndex = 78
        Label73.Tag = "21"
        Label73.Text = "Settore xx"
        '
        'FullCtr10
        '
        FullCtr10.BackColor = System.Drawing.SystemColors.Window
        FullCtr10.Location = New System.Drawing.Point(88, 12)
        FullCtr10.Maximum = New Decimal(New Integer() {254, 0, 0, 0})
        FullCtr10.Name = "FullCtr10"
        FullCtr10.ReadOnly = True
        FullCtr10.ShowTextValue = Nothing
        FullCtr10.Size = New System.Drawing.Size(46, 20)
        FullCtr10.TabIndex = 257
        FullCtr10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label74
        '
        Label74.AutoEllipsis = True
        Label74.Location = New System.Drawing.Point(535, 274)
        Label74.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label74.Name = "Label74"
        Label74.Size = New System.Drawing.Size(77, 13)
        Label74.TabIndex = 77
        Label74.Tag = "21"
        Label74.Text = "Settore xx"
        '
        'FullCtr11
        '
        FullCtr11.BackColor = System.Drawing.SystemColors.Window
        FullCtr11.Location = New System.Drawing.Point(88, 33)
        FullCtr11.Maximum = New Decimal(New Integer() {254, 0, 0, 0})
        FullCtr11.Name = "FullCtr11"
        FullCtr11.ReadOnly = True
        FullCtr11.ShowTextValue = Nothing
        FullCtr11.Size = New System.Drawing.Size(46, 20)
        FullCtr11.TabIndex = 259
        FullCtr11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label75
        '
        Label75.AutoEllipsis = True
        Label75.Location = New System.Drawing.Point(535, 253)
        Label75.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label75.Name = "Label75"
        Label75.Size = New System.Drawing.Size(77, 13)
        Label75.TabIndex = 76
        Label75.Tag = "21"
        Label75.Text = "Settore xx"
        '
        'FullCtr12
        '
        FullCtr12.BackColor = System.Drawing.SystemColors.Window
        FullCtr12.Location = New System.Drawing.Point(88, 54)
        FullCtr12.Maximum = New Decimal(New Integer() {254, 0, 0, 0})
        FullCtr12.Name = "FullCtr12"
        FullCtr12.ReadOnly = True
        FullCtr12.ShowTextValue = Nothing
        FullCtr12.Size = New System.Drawing.Size(46, 20)
        FullCtr12.TabIndex = 261
        FullCtr12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label76
        '
        Label76.AutoEllipsis = True
        Label76.Location = New System.Drawing.Point(535, 232)
        Label76.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label76.Name = "Label76"
        Label76.Size = New System.Drawing.Size(77, 13)
        Label76.TabIndex = 75
        Label76.Tag = "21"
        Label76.Text = "Settore xx"
        '
        'FullCtr13
        '
        FullCtr13.BackColor = System.Drawing.SystemColors.Window
        FullCtr13.Location = New System.Drawing.Point(88, 75)
        FullCtr13.Maximum = New Decimal(New Integer() {254, 0, 0, 0})
        FullCtr13.Name = "FullCtr13"
        FullCtr13.ReadOnly = True
        FullCtr13.ShowTextValue = Nothing
        FullCtr13.Size = New System.Drawing.Size(46, 20)
        FullCtr13.TabIndex = 263
        FullCtr13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label77
        '
        Label77.AutoEllipsis = True
        Label77.Location = New System.Drawing.Point(535, 211)
        Label77.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label77.Name = "Label77"
        Label77.Size = New System.Drawing.Size(77, 13)
        Label77.TabIndex = 74
        Label77.Tag = "21"
        Label77.Text = "Settore xx"
        '
        'FullCtr14
        '
        FullCtr14.BackColor = System.Drawing.SystemColors.Window
        FullCtr14.Location = New System.Drawing.Point(88, 96)
        FullCtr14.Maximum = New Decimal(New Integer() {254, 0, 0, 0})
        FullCtr14.Name = "FullCtr14"
        FullCtr14.ReadOnly = True
        FullCtr14.ShowTextValue = Nothing
        FullCtr14.Size = New System.Drawing.Size(46, 20)
        FullCtr14.TabIndex = 265
        FullCtr14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label78
        '
        Label78.AutoEllipsis = True
        Label78.Location = New System.Drawing.Point(535, 190)
        Label78.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label78.Name = "Label78"
        Label78.Size = New System.Drawing.Size(77, 13)
        Label78.TabIndex = 73
        Label78.Tag = "21"
        Label78.Text = "Settore xx"
        '
        'FullCtr15
        '
        FullCtr15.BackColor = System.Drawing.SystemColors.Window
        FullCtr15.Location = New System.Drawing.Point(88, 117)
        FullCtr15.Maximum = New Decimal(New Integer() {254, 0, 0, 0})
        FullCtr15.Name = "FullCtr15"
        FullCtr15.ReadOnly = True
        FullCtr15.ShowTextValue = Nothing
        FullCtr15.Size = New System.Drawing.Size(46, 20)
        FullCtr15.TabIndex = 267
        FullCtr15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label79
        '
        Label79.AutoEllipsis = True
        Label79.Location = New System.Drawing.Point(535, 169)
        Label79.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label79.Name = "Label79"
        Label79.Size = New System.Drawing.Size(77, 13)
        Label79.TabIndex = 72
        Label79.Tag = "21"
        Label79.Text = "Settore xx"
        '
        'FullCtr16
        '
        FullCtr16.BackColor = System.Drawing.SystemColors.Window
        FullCtr16.Location = New System.Drawing.Point(88, 138)
        FullCtr16.Maximum = New Decimal(New Integer() {254, 0, 0, 0})
        FullCtr16.Name = "FullCtr16"
        FullCtr16.ReadOnly = True
        FullCtr16.ShowTextValue = Nothing
        FullCtr16.Size = New System.Drawing.Size(46, 20)
        FullCtr16.TabIndex = 269
        FullCtr16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label80
        '
        Label80.AutoEllipsis = True
        Label80.Location = New System.Drawing.Point(535, 148)
        Label80.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label80.Name = "Label80"
        Label80.Size = New System.Drawing.Size(77, 13)
        Label80.TabIndex = 71
        Label80.Tag = "21"
        Label80.Text = "Settore xx"
        '
        'FullCtr17
        '
        FullCtr17.BackColor = System.Drawing.SystemColors.Window
        FullCtr17.Location = New System.Drawing.Point(88, 159)
        FullCtr17.Maximum = New Decimal(New Integer() {254, 0, 0, 0})
        FullCtr17.Name = "FullCtr17"
        FullCtr17.ReadOnly = True
        FullCtr17.ShowTextValue = Nothing
        FullCtr17.Size = New System.Drawing.Size(46, 20)
        FullCtr17.TabIndex = 271
        FullCtr17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label81
        '
        Label81.AutoEllipsis = True
        Label81.Location = New System.Drawing.Point(535, 127)
        Label81.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label81.Name = "Label81"
        Label81.Size = New System.Drawing.Size(77, 13)
        Label81.TabIndex = 70
        Label81.Tag = "21"
        Label81.Text = "Settore xx"
        '
        'FullCtr18
        '
        FullCtr18.BackColor = System.Drawing.SystemColors.Window
        FullCtr18.Location = New System.Drawing.Point(88, 180)
        FullCtr18.Maximum = New Decimal(New Integer() {254, 0, 0, 0})
        FullCtr18.Name = "FullCtr18"
        FullCtr18.ReadOnly = True
        FullCtr18.ShowTextValue = Nothing
        FullCtr18.Size = New System.Drawing.Size(46, 20)
        FullCtr18.TabIndex = 273
        FullCtr18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label82
        '
        Label82.AutoEllipsis = True
        Label82.Location = New System.Drawing.Point(535, 316)
        Label82.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label82.Name = "Label82"
        Label82.Size = New System.Drawing.Size(77, 13)
        Label82.TabIndex = 79
        Label82.Tag = "21"
        Label82.Text = "Settore xx"
        '
        'FullCtr19
        '
        FullCtr19.BackColor = System.Drawing.SystemColors.Window
        FullCtr19.Location = New System.Drawing.Point(88, 201)
        FullCtr19.Maximum = New Decimal(New Integer() {254, 0, 0, 0})
        FullCtr19.Name = "FullCtr19"
        FullCtr19.ReadOnly = True
        FullCtr19.ShowTextValue = Nothing
        FullCtr19.Size = New System.Drawing.Size(46, 20)
        FullCtr19.TabIndex = 275
        FullCtr19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label63
        '
        Label63.AutoEllipsis = True
        Label63.Location = New System.Drawing.Point(350, 414)
        Label63.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label63.Name = "Label63"
        Label63.Size = New System.Drawing.Size(77, 13)
        Label63.TabIndex = 68
        Label63.Tag = "21"
        Label63.Text = "Settore xx"
        '
        'FullCtr29
        '
        FullCtr29.BackColor = System.Drawing.SystemColors.Window
        FullCtr29.Location = New System.Drawing.Point(88, 431)
        FullCtr29.Maximum = New Decimal(New Integer() {254, 0, 0, 0})
        FullCtr29.Name = "FullCtr29"
        FullCtr29.ReadOnly = True
        FullCtr29.ShowTextValue = Nothing
        FullCtr29.Size = New System.Drawing.Size(46, 20)
        FullCtr29.TabIndex = 277
        FullCtr29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label64
        '
        Label64.AutoEllipsis = True
        Label64.Location = New System.Drawing.Point(350, 393)
        Label64.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label64.Name = "Label64"
        Label64.Size = New System.Drawing.Size(77, 13)
        Label64.TabIndex = 67
        Label64.Tag = "21"
        Label64.Text = "Settore xx"
        '
        'FullCtr28
        '
        FullCtr28.BackColor = System.Drawing.SystemColors.Window
        FullCtr28.Location = New System.Drawing.Point(88, 410)
        FullCtr28.Maximum = New Decimal(New Integer() {254, 0, 0, 0})
        FullCtr28.Name = "FullCtr28"
        FullCtr28.ReadOnly = True
        FullCtr28.ShowTextValue = Nothing
        FullCtr28.Size = New System.Drawing.Size(46, 20)
        FullCtr28.TabIndex = 279
        FullCtr28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label65
        '
        Label65.AutoEllipsis = True
        Label65.Location = New System.Drawing.Point(350, 372)
        Label65.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label65.Name = "Label65"
        Label65.Size = New System.Drawing.Size(77, 13)
        Label65.TabIndex = 66
        Label65.Tag = "21"
        Label65.Text = "Settore xx"
        '
        'FullCtr27
        '
        FullCtr27.BackColor = System.Drawing.SystemColors.Window
        FullCtr27.Location = New System.Drawing.Point(88, 389)
        FullCtr27.Maximum = New Decimal(New Integer() {254, 0, 0, 0})
        FullCtr27.Name = "FullCtr27"
        FullCtr27.ReadOnly = True
        FullCtr27.ShowTextValue = Nothing
        FullCtr27.Size = New System.Drawing.Size(46, 20)
        FullCtr27.TabIndex = 281
        FullCtr27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label66
        '
        Label66.AutoEllipsis = True
        Label66.Location = New System.Drawing.Point(350, 351)
        Label66.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label66.Name = "Label66"
        Label66.Size = New System.Drawing.Size(77, 13)
        Label66.TabIndex = 65
        Label66.Tag = "21"
        Label66.Text = "Settore xx"
        '
        'FullCtr26
        '
        FullCtr26.BackColor = System.Drawing.SystemColors.Window
        FullCtr26.Location = New System.Drawing.Point(88, 368)
        FullCtr26.Maximum = New Decimal(New Integer() {254, 0, 0, 0})
        FullCtr26.Name = "FullCtr26"
        FullCtr26.ReadOnly = True
        FullCtr26.ShowTextValue = Nothing
        FullCtr26.Size = New System.Drawing.Size(46, 20)
        FullCtr26.TabIndex = 283
        FullCtr26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label67
        '
        Label67.AutoEllipsis = True
        Label67.Location = New System.Drawing.Point(350, 330)
        Label67.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label67.Name = "Label67"
        Label67.Size = New System.Drawing.Size(77, 13)
        Label67.TabIndex = 64
        Label67.Tag = "21"
        Label67.Text = "Settore xx"
        '
        'FullCtr25
        '
        FullCtr25.BackColor = System.Drawing.SystemColors.Window
        FullCtr25.Location = New System.Drawing.Point(88, 347)
        FullCtr25.Maximum = New Decimal(New Integer() {254, 0, 0, 0})
        FullCtr25.Name = "FullCtr25"
        FullCtr25.ReadOnly = True
        FullCtr25.ShowTextValue = Nothing
        FullCtr25.Size = New System.Drawing.Size(46, 20)
        FullCtr25.TabIndex = 285
        FullCtr25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label68
        '
        Label68.AutoEllipsis = True
        Label68.Location = New System.Drawing.Point(350, 309)
        Label68.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label68.Name = "Label68"
        Label68.Size = New System.Drawing.Size(77, 13)
        Label68.TabIndex = 63
        Label68.Tag = "21"
        Label68.Text = "Settore xx"
        '
        'FullCtr24
        '
        FullCtr24.BackColor = System.Drawing.SystemColors.Window
        FullCtr24.Location = New System.Drawing.Point(88, 326)
        FullCtr24.Maximum = New Decimal(New Integer() {254, 0, 0, 0})
        FullCtr24.Name = "FullCtr24"
        FullCtr24.ReadOnly = True
        FullCtr24.ShowTextValue = Nothing
        FullCtr24.Size = New System.Drawing.Size(46, 20)
        FullCtr24.TabIndex = 287
        FullCtr24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label69
        '
        Label69.AutoEllipsis = True
        Label69.Location = New System.Drawing.Point(350, 288)
        Label69.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label69.Name = "Label69"
        Label69.Size = New System.Drawing.Size(77, 13)
        Label69.TabIndex = 62
        Label69.Tag = "21"
        Label69.Text = "Settore xx"
        '
        'FullCtr23
        '
        FullCtr23.BackColor = System.Drawing.SystemColors.Window
        FullCtr23.Location = New System.Drawing.Point(88, 305)
        FullCtr23.Maximum = New Decimal(New Integer() {254, 0, 0, 0})
        FullCtr23.Name = "FullCtr23"
        FullCtr23.ReadOnly = True
        FullCtr23.ShowTextValue = Nothing
        FullCtr23.Size = New System.Drawing.Size(46, 20)
        FullCtr23.TabIndex = 289
        FullCtr23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label70
        '
        Label70.AutoEllipsis = True
        Label70.Location = New System.Drawing.Point(350, 267)
        Label70.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label70.Name = "Label70"
        Label70.Size = New System.Drawing.Size(77, 13)
        Label70.TabIndex = 61
        Label70.Tag = "21"
        Label70.Text = "Settore xx"
        '
        'FullCtr22
        '
        FullCtr22.BackColor = System.Drawing.SystemColors.Window
        FullCtr22.Location = New System.Drawing.Point(88, 284)
        FullCtr22.Maximum = New Decimal(New Integer() {254, 0, 0, 0})
        FullCtr22.Name = "FullCtr22"
        FullCtr22.ReadOnly = True
        FullCtr22.ShowTextValue = Nothing
        FullCtr22.Size = New System.Drawing.Size(46, 20)
        FullCtr22.TabIndex = 291
        FullCtr22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label71
        '
        Label71.AutoEllipsis = True
        Label71.Location = New System.Drawing.Point(350, 246)
        Label71.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label71.Name = "Label71"
        Label71.Size = New System.Drawing.Size(77, 13)
        Label71.TabIndex = 60
        Label71.Tag = "21"
        Label71.Text = "Settore xx"
        '
        'FullCtr21
        '
        FullCtr21.BackColor = System.Drawing.SystemColors.Window
        FullCtr21.Location = New System.Drawing.Point(88, 263)
        FullCtr21.Maximum = New Decimal(New Integer() {254, 0, 0, 0})
        FullCtr21.Name = "FullCtr21"
        FullCtr21.ReadOnly = True
        FullCtr21.ShowTextValue = Nothing
        FullCtr21.Size = New System.Drawing.Size(46, 20)
        FullCtr21.TabIndex = 293
        FullCtr21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label72
        '
        Label72.AutoEllipsis = True
        Label72.Location = New System.Drawing.Point(350, 435)
        Label72.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label72.Name = "Label72"
        Label72.Size = New System.Drawing.Size(77, 13)
        Label72.TabIndex = 69
        Label72.Tag = "21"
        Label72.Text = "Settore xx"
        '
        'FullCtr20
        '
        FullCtr20.BackColor = System.Drawing.SystemColors.Window
        FullCtr20.Location = New System.Drawing.Point(88, 242)
        FullCtr20.Maximum = New Decimal(New Integer() {254, 0, 0, 0})
    End Sub

End Class
