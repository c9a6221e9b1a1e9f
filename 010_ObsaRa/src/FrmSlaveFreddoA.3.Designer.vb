Partial Class FrmSlaveFreddoA
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è obbligatoria per Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Me.FullCtr72.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FullCtr71
        '
        Me.FullCtr71.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr71.Location = New System.Drawing.Point(616, 144)
        Me.FullCtr71.Maximum = New Decimal(New Integer() {254, 0, 0, 0})
        Me.FullCtr71.Name = "FullCtr71"
        Me.FullCtr71.ReadOnly = True
        Me.FullCtr71.ShowTextValue = Nothing
        Me.FullCtr71.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr71.TabIndex = 393
        Me.FullCtr71.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label13
        '
        Me.Label13.AutoEllipsis = True
        Me.Label13.Location = New System.Drawing.Point(7, 205)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(77, 13)
        Me.Label13.TabIndex = 19
        Me.Label13.Tag = "21"
        Me.Label13.Text = "Settore xx"
        '
        'FullCtr70
        '
        Me.FullCtr70.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr70.Location = New System.Drawing.Point(616, 123)
        Me.FullCtr70.Maximum = New Decimal(New Integer() {254, 0, 0, 0})
        Me.FullCtr70.Name = "FullCtr70"
        Me.FullCtr70.ReadOnly = True
        Me.FullCtr70.ShowTextValue = Nothing
        Me.FullCtr70.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr70.TabIndex = 395
        Me.FullCtr70.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tab Sequenza Spirali
        '
        Me.TabPage3.Controls.Add(Me.Label226)
        Me.TabPage3.Controls.Add(Me.Label225)
        Me.TabPage3.Controls.Add(Me.GroupBox6)
        Me.TabPage3.Controls.Add(Me.Button1)
        Me.TabPage3.Controls.Add(Me.FullCtr81s)
        Me.TabPage3.Controls.Add(Me.FullCtr80s)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(699, 466)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Tag = "22"
        Me.TabPage3.Text = "Sequenza Spirali"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Label226
        '
        Me.Label226.AutoEllipsis = True
        Me.Label226.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label226.Location = New System.Drawing.Point(491, 375)
        Me.Label226.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label226.Name = "Label226"
        Me.Label226.Size = New System.Drawing.Size(126, 24)
        Me.Label226.TabIndex = 540
        Me.Label226.Tag = "27"
        Me.Label226.Text = "Colonna 2"
        Me.Label226.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label225
        '
        Me.Label225.AutoEllipsis = True
        Me.Label225.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label225.Location = New System.Drawing.Point(107, 375)
        Me.Label225.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label225.Name = "Label225"
        Me.Label225.Size = New System.Drawing.Size(126, 24)
        Me.Label225.TabIndex = 539
        Me.Label225.Tag = "26"
        Me.Label225.Text = "Colonna 1"
        Me.Label225.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Label151)
        Me.GroupBox6.Controls.Add(Me.FullCtr70s)
        Me.GroupBox6.Controls.Add(Me.Label152)
        Me.GroupBox6.Controls.Add(Me.FullCtr71s)
        Me.GroupBox6.Controls.Add(Me.Label150)
        Me.GroupBox6.Controls.Add(Me.FullCtr72s)
        Me.GroupBox6.Controls.Add(Me.Label149)
        Me.GroupBox6.Controls.Add(Me.FullCtr73s)
        Me.GroupBox6.Controls.Add(Me.Label148)
        Me.GroupBox6.Controls.Add(Me.FullCtr74s)
        Me.GroupBox6.Controls.Add(Me.Label147)
        Me.GroupBox6.Controls.Add(Me.FullCtr75s)
        Me.GroupBox6.Controls.Add(Me.Label146)
        Me.GroupBox6.Controls.Add(Me.FullCtr76s)
        Me.GroupBox6.Controls.Add(Me.Label145)
        Me.GroupBox6.Controls.Add(Me.FullCtr77s)
        Me.GroupBox6.Controls.Add(Me.Label144)
        Me.GroupBox6.Controls.Add(Me.FullCtr78s)
        Me.GroupBox6.Controls.Add(Me.Label143)
        Me.GroupBox6.Controls.Add(Me.FullCtr79s)
        Me.GroupBox6.Controls.Add(Me.Label142)
        Me.GroupBox6.Controls.Add(Me.FullCtr60s)
        Me.GroupBox6.Controls.Add(Me.Label141)
        Me.GroupBox6.Controls.Add(Me.FullCtr61s)
        Me.GroupBox6.Controls.Add(Me.Label140)
        Me.GroupBox6.Controls.Add(Me.FullCtr62s)
        Me.GroupBox6.Controls.Add(Me.Label139)
        Me.GroupBox6.Controls.Add(Me.FullCtr63s)
        Me.GroupBox6.Controls.Add(Me.Label138)
        Me.GroupBox6.Controls.Add(Me.FullCtr64s)
        Me.GroupBox6.Controls.Add(Me.Label137)
        Me.GroupBox6.Controls.Add(Me.FullCtr65s)
        Me.GroupBox6.Controls.Add(Me.Label136)
        Me.GroupBox6.Controls.Add(Me.FullCtr66s)
        Me.GroupBox6.Controls.Add(Me.Label135)
        Me.GroupBox6.Controls.Add(Me.FullCtr67s)
        Me.GroupBox6.Controls.Add(Me.Label134)
        Me.GroupBox6.Controls.Add(Me.FullCtr68s)
        Me.GroupBox6.Controls.Add(Me.Label133)
        Me.GroupBox6.Controls.Add(Me.FullCtr69s)
        Me.GroupBox6.Controls.Add(Me.Label132)
        Me.GroupBox6.Controls.Add(Me.FullCtr50s)
        Me.GroupBox6.Controls.Add(Me.Label131)
        Me.GroupBox6.Controls.Add(Me.FullCtr51s)
        Me.GroupBox6.Controls.Add(Me.Label130)
        Me.GroupBox6.Controls.Add(Me.FullCtr52s)
        Me.GroupBox6.Controls.Add(Me.Label129)
        Me.GroupBox6.Controls.Add(Me.FullCtr53s)
        Me.GroupBox6.Controls.Add(Me.Label128)
        Me.GroupBox6.Controls.Add(Me.FullCtr54s)
        Me.GroupBox6.Controls.Add(Me.Label127)
        Me.GroupBox6.Controls.Add(Me.FullCtr55s)
        Me.GroupBox6.Controls.Add(Me.Label126)
        Me.GroupBox6.Controls.Add(Me.FullCtr56s)
        Me.GroupBox6.Controls.Add(Me.Label125)
        Me.GroupBox6.Controls.Add(Me.FullCtr57s)
        Me.GroupBox6.Controls.Add(Me.Label124)
        Me.GroupBox6.Controls.Add(Me.FullCtr58s)
        Me.GroupBox6.Controls.Add(Me.Label123)
        Me.GroupBox6.Controls.Add(Me.FullCtr59s)
        Me.GroupBox6.Controls.Add(Me.Label122)
        Me.GroupBox6.Controls.Add(Me.FullCtr40s)
        Me.GroupBox6.Controls.Add(Me.Label121)
        Me.GroupBox6.Controls.Add(Me.FullCtr41s)
        Me.GroupBox6.Controls.Add(Me.Label120)
        Me.GroupBox6.Controls.Add(Me.FullCtr42s)
        Me.GroupBox6.Controls.Add(Me.Label119)
        Me.GroupBox6.Controls.Add(Me.FullCtr43s)
        Me.GroupBox6.Controls.Add(Me.Label118)
        Me.GroupBox6.Controls.Add(Me.FullCtr44s)
        Me.GroupBox6.Controls.Add(Me.Label117)
        Me.GroupBox6.Controls.Add(Me.FullCtr45s)
        Me.GroupBox6.Controls.Add(Me.Label116)
        Me.GroupBox6.Controls.Add(Me.FullCtr46s)
        Me.GroupBox6.Controls.Add(Me.Label115)
        Me.GroupBox6.Controls.Add(Me.FullCtr47s)
        Me.GroupBox6.Controls.Add(Me.Label114)
        Me.GroupBox6.Controls.Add(Me.FullCtr48s)
        Me.GroupBox6.Controls.Add(Me.Label113)
        Me.GroupBox6.Controls.Add(Me.FullCtr49s)
        Me.GroupBox6.Controls.Add(Me.Label112)
        Me.GroupBox6.Controls.Add(Me.FullCtr30s)
        Me.GroupBox6.Controls.Add(Me.Label111)
        Me.GroupBox6.Controls.Add(Me.FullCtr31s)
        Me.GroupBox6.Controls.Add(Me.Label110)
        Me.GroupBox6.Controls.Add(Me.FullCtr32s)
        Me.GroupBox6.Controls.Add(Me.Label109)
        Me.GroupBox6.Controls.Add(Me.FullCtr33s)
        Me.GroupBox6.Controls.Add(Me.Label108)
        Me.GroupBox6.Controls.Add(Me.FullCtr34s)
        Me.GroupBox6.Controls.Add(Me.Label107)
        Me.GroupBox6.Controls.Add(Me.FullCtr35s)
        Me.GroupBox6.Controls.Add(Me.Label106)
        Me.GroupBox6.Controls.Add(Me.FullCtr36s)
        Me.GroupBox6.Controls.Add(Me.Label105)
        Me.GroupBox6.Controls.Add(Me.FullCtr37s)
        Me.GroupBox6.Controls.Add(Me.Label104)
        Me.GroupBox6.Controls.Add(Me.FullCtr38s)
        Me.GroupBox6.Controls.Add(Me.Label103)
        Me.GroupBox6.Controls.Add(Me.FullCtr39s)
        Me.GroupBox6.Controls.Add(Me.Label102)
        Me.GroupBox6.Controls.Add(Me.FullCtr20s)
        Me.GroupBox6.Controls.Add(Me.Label101)
        Me.GroupBox6.Controls.Add(Me.FullCtr21s)
        Me.GroupBox6.Controls.Add(Me.Label100)
        Me.GroupBox6.Controls.Add(Me.FullCtr22s)
        Me.GroupBox6.Controls.Add(Me.Label99)
        Me.GroupBox6.Controls.Add(Me.FullCtr23s)
        Me.GroupBox6.Controls.Add(Me.Label98)
        Me.GroupBox6.Controls.Add(Me.FullCtr24s)
        Me.GroupBox6.Controls.Add(Me.Label97)
        Me.GroupBox6.Controls.Add(Me.FullCtr25s)
        Me.GroupBox6.Controls.Add(Me.Label96)
        Me.GroupBox6.Controls.Add(Me.FullCtr26s)
        Me.GroupBox6.Controls.Add(Me.Label95)
        Me.GroupBox6.Controls.Add(Me.FullCtr27s)
        Me.GroupBox6.Controls.Add(Me.Label94)
        Me.GroupBox6.Controls.Add(Me.FullCtr28s)
        Me.GroupBox6.Controls.Add(Me.Label93)
        Me.GroupBox6.Controls.Add(Me.FullCtr29s)
        Me.GroupBox6.Controls.Add(Me.Label92)
        Me.GroupBox6.Controls.Add(Me.FullCtr19s)
        Me.GroupBox6.Controls.Add(Me.Label91)
        Me.GroupBox6.Controls.Add(Me.FullCtr18s)
        Me.GroupBox6.Controls.Add(Me.Label90)
        Me.GroupBox6.Controls.Add(Me.FullCtr17s)
        Me.GroupBox6.Controls.Add(Me.Label89)
        Me.GroupBox6.Controls.Add(Me.FullCtr16s)
        Me.GroupBox6.Controls.Add(Me.Label88)
        Me.GroupBox6.Controls.Add(Me.FullCtr15s)
        Me.GroupBox6.Controls.Add(Me.Label87)
        Me.GroupBox6.Controls.Add(Me.FullCtr14s)
        Me.GroupBox6.Controls.Add(Me.Label86)
        Me.GroupBox6.Controls.Add(Me.FullCtr13s)
        Me.GroupBox6.Controls.Add(Me.Label85)
        Me.GroupBox6.Controls.Add(Me.FullCtr12s)
        Me.GroupBox6.Controls.Add(Me.Label84)
        Me.GroupBox6.Controls.Add(Me.FullCtr11s)
        Me.GroupBox6.Controls.Add(Me.Label83)
        Me.GroupBox6.Controls.Add(Me.FullCtr10s)
        Me.GroupBox6.Location = New System.Drawing.Point(10, 2)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(676, 361)
        Me.GroupBox6.TabIndex = 536
        Me.GroupBox6.TabStop = False
        '
        'Label151
        '
        Me.Label151.AutoEllipsis = True
        Me.Label151.AutoSize = True
        Me.Label151.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label151.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label151.Location = New System.Drawing.Point(7, 23)
        Me.Label151.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(30, 24)
        Me.Label151.TabIndex = 396
        Me.Label151.Tag = ""
        Me.Label151.Text = "10"
        '
        'FullCtr70s
        '
        Me.FullCtr70s.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr70s.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FullCtr70s.Location = New System.Drawing.Point(615, 21)
        Me.FullCtr70s.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.FullCtr70s.Name = "FullCtr70s"
        Me.FullCtr70s.ShowTextValue = Nothing
        Me.FullCtr70s.Size = New System.Drawing.Size(50, 29)
        Me.FullCtr70s.TabIndex = 535
        Me.FullCtr70s.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label152
        '
        Me.Label152.AutoEllipsis = True
        Me.Label152.AutoSize = True
        Me.Label152.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label152.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label152.Location = New System.Drawing.Point(7, 320)
        Me.Label152.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(30, 24)
        Me.Label152.TabIndex = 405
        Me.Label152.Tag = ""
        Me.Label152.Text = "19"
        '
        'FullCtr71s
        '
        Me.FullCtr71s.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr71s.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FullCtr71s.Location = New System.Drawing.Point(615, 54)
        Me.FullCtr71s.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.FullCtr71s.Name = "FullCtr71s"
        Me.FullCtr71s.ShowTextValue = Nothing
        Me.FullCtr71s.Size = New System.Drawing.Size(50, 29)
        Me.FullCtr71s.TabIndex = 534
        Me.FullCtr71s.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label150
        '
        Me.Label150.AutoEllipsis = True
        Me.Label150.AutoSize = True
        Me.Label150.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label150.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label150.Location = New System.Drawing.Point(7, 56)
        Me.Label150.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(30, 24)
        Me.Label150.TabIndex = 397
        Me.Label150.Tag = ""
        Me.Label150.Text = "11"
        '
        'FullCtr72s
        '
        Me.FullCtr72s.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr72s.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FullCtr72s.Location = New System.Drawing.Point(615, 87)
        Me.FullCtr72s.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.FullCtr72s.Name = "FullCtr72s"
        Me.FullCtr72s.ShowTextValue = Nothing
        Me.FullCtr72s.Size = New System.Drawing.Size(50, 29)
        Me.FullCtr72s.TabIndex = 533
        Me.FullCtr72s.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label149
        '
        Me.Label149.AutoEllipsis = True
        Me.Label149.AutoSize = True
        Me.Label149.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label149.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label149.Location = New System.Drawing.Point(7, 89)
        Me.Label149.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(30, 24)
        Me.Label149.TabIndex = 398
        Me.Label149.Tag = ""
        Me.Label149.Text = "12"
        '
        'FullCtr73s
        '
        Me.FullCtr73s.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr73s.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FullCtr73s.Location = New System.Drawing.Point(615, 120)
        Me.FullCtr73s.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.FullCtr73s.Name = "FullCtr73s"
        Me.FullCtr73s.ShowTextValue = Nothing
        Me.FullCtr73s.Size = New System.Drawing.Size(50, 29)
        Me.FullCtr73s.TabIndex = 532
        Me.FullCtr73s.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label148
        '
        Me.Label148.AutoEllipsis = True
        Me.Label148.AutoSize = True
        Me.Label148.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label148.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label148.Location = New System.Drawing.Point(7, 122)
        Me.Label148.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(30, 24)
        Me.Label148.TabIndex = 399
        Me.Label148.Tag = ""
        Me.Label148.Text = "13"
        '
        'FullCtr74s
        '
        Me.FullCtr74s.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr74s.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FullCtr74s.Location = New System.Drawing.Point(615, 153)
        Me.FullCtr74s.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.FullCtr74s.Name = "FullCtr74s"
        Me.FullCtr74s.ShowTextValue = Nothing
        Me.FullCtr74s.Size = New System.Drawing.Size(50, 29)
        Me.FullCtr74s.TabIndex = 531
        Me.FullCtr74s.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label147
        '
        Me.Label147.AutoEllipsis = True
        Me.Label147.AutoSize = True
        Me.Label147.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label147.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label147.Location = New System.Drawing.Point(7, 155)
        Me.Label147.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(30, 24)
        Me.Label147.TabIndex = 400
        Me.Label147.Tag = ""
        Me.Label147.Text = "14"
        '
        'FullCtr75s
        '
        Me.FullCtr75s.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr75s.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FullCtr75s.Location = New System.Drawing.Point(615, 186)
        Me.FullCtr75s.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.FullCtr75s.Name = "FullCtr75s"
        Me.FullCtr75s.ShowTextValue = Nothing
        Me.FullCtr75s.Size = New System.Drawing.Size(50, 29)
        Me.FullCtr75s.TabIndex = 530
        Me.FullCtr75s.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label146
        '
        Me.Label146.AutoEllipsis = True
        Me.Label146.AutoSize = True
        Me.Label146.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label146.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label146.Location = New System.Drawing.Point(7, 188)
        Me.Label146.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(30, 24)
        Me.Label146.TabIndex = 401
        Me.Label146.Tag = ""
        Me.Label146.Text = "15"
        '
        'FullCtr76s
        '
        Me.FullCtr76s.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr76s.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FullCtr76s.Location = New System.Drawing.Point(615, 219)
        Me.FullCtr76s.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.FullCtr76s.Name = "FullCtr76s"
        Me.FullCtr76s.ShowTextValue = Nothing
        Me.FullCtr76s.Size = New System.Drawing.Size(50, 29)
        Me.FullCtr76s.TabIndex = 529
        Me.FullCtr76s.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label145
        '
        Me.Label145.AutoEllipsis = True
        Me.Label145.AutoSize = True
        Me.Label145.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label145.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label145.Location = New System.Drawing.Point(7, 221)
        Me.Label145.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(30, 24)
        Me.Label145.TabIndex = 402
        Me.Label145.Tag = ""
        Me.Label145.Text = "16"
        '
        'FullCtr77s
        '
        Me.FullCtr77s.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr77s.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FullCtr77s.Location = New System.Drawing.Point(615, 252)
        Me.FullCtr77s.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.FullCtr77s.Name = "FullCtr77s"
        Me.FullCtr77s.ShowTextValue = Nothing
        Me.FullCtr77s.Size = New System.Drawing.Size(50, 29)
        Me.FullCtr77s.TabIndex = 528
        Me.FullCtr77s.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label144
        '
        Me.Label144.AutoEllipsis = True
        Me.Label144.AutoSize = True
        Me.Label144.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label144.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label144.Location = New System.Drawing.Point(7, 254)
        Me.Label144.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(30, 24)
        Me.Label144.TabIndex = 403
        Me.Label144.Tag = ""
        Me.Label144.Text = "17"
        '
        'FullCtr78s
        '
        Me.FullCtr78s.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr78s.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FullCtr78s.Location = New System.Drawing.Point(615, 285)
        Me.FullCtr78s.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.FullCtr78s.Name = "FullCtr78s"
        Me.FullCtr78s.ShowTextValue = Nothing
        Me.FullCtr78s.Size = New System.Drawing.Size(50, 29)
        Me.FullCtr78s.TabIndex = 527
        Me.FullCtr78s.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label143
        '
        Me.Label143.AutoEllipsis = True
        Me.Label143.AutoSize = True
        Me.Label143.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label143.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label143.Location = New System.Drawing.Point(7, 287)
        Me.Label143.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(30, 24)
        Me.Label143.TabIndex = 404
        Me.Label143.Tag = ""
        Me.Label143.Text = "18"
        '
        'FullCtr79s
        '
        Me.FullCtr79s.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr79s.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FullCtr79s.Location = New System.Drawing.Point(615, 318)
        Me.FullCtr79s.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.FullCtr79s.Name = "FullCtr79s"
        Me.FullCtr79s.ShowTextValue = Nothing
        Me.FullCtr79s.Size = New System.Drawing.Size(50, 29)
        Me.FullCtr79s.TabIndex = 526
        Me.FullCtr79s.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label142
        '
        Me.Label142.AutoEllipsis = True
        Me.Label142.AutoSize = True
        Me.Label142.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label142.Location = New System.Drawing.Point(103, 320)
        Me.Label142.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(30, 24)
        Me.Label142.TabIndex = 415
        Me.Label142.Tag = ""
        Me.Label142.Text = "29"
        '
        'FullCtr60s
        '
        Me.FullCtr60s.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr60s.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FullCtr60s.Location = New System.Drawing.Point(519, 21)
        Me.FullCtr60s.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.FullCtr60s.Name = "FullCtr60s"
        Me.FullCtr60s.ShowTextValue = Nothing
        Me.FullCtr60s.Size = New System.Drawing.Size(50, 29)
        Me.FullCtr60s.TabIndex = 525
        Me.FullCtr60s.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label141
        '
        Me.Label141.AutoEllipsis = True
        Me.Label141.AutoSize = True
        Me.Label141.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label141.Location = New System.Drawing.Point(103, 23)
        Me.Label141.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(30, 24)
        Me.Label141.TabIndex = 406
        Me.Label141.Tag = ""
        Me.Label141.Text = "20"
        '
        'FullCtr61s
        '
        Me.FullCtr61s.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr61s.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FullCtr61s.Location = New System.Drawing.Point(519, 54)
        Me.FullCtr61s.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.FullCtr61s.Name = "FullCtr61s"
        Me.FullCtr61s.ShowTextValue = Nothing
        Me.FullCtr61s.Size = New System.Drawing.Size(50, 29)
        Me.FullCtr61s.TabIndex = 524
        Me.FullCtr61s.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label140
        '
        Me.Label140.AutoEllipsis = True
        Me.Label140.AutoSize = True
        Me.Label140.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label140.Location = New System.Drawing.Point(103, 56)
        Me.Label140.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(30, 24)
        Me.Label140.TabIndex = 407
        Me.Label140.Tag = ""
        Me.Label140.Text = "21"
        '
        'FullCtr62s
        '
        Me.FullCtr62s.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr62s.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FullCtr62s.Location = New System.Drawing.Point(519, 87)
        Me.FullCtr62s.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.FullCtr62s.Name = "FullCtr62s"
        Me.FullCtr62s.ShowTextValue = Nothing
        Me.FullCtr62s.Size = New System.Drawing.Size(50, 29)
        Me.FullCtr62s.TabIndex = 523
        Me.FullCtr62s.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label139
        '
        Me.Label139.AutoEllipsis = True
        Me.Label139.AutoSize = True
        Me.Label139.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label139.Location = New System.Drawing.Point(103, 89)
        Me.Label139.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(30, 24)
        Me.Label139.TabIndex = 408
        Me.Label139.Tag = ""
        Me.Label139.Text = "22"
        '
        'FullCtr63s
        '
        Me.FullCtr63s.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr63s.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FullCtr63s.Location = New System.Drawing.Point(519, 120)
        Me.FullCtr63s.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.FullCtr63s.Name = "FullCtr63s"
        Me.FullCtr63s.ShowTextValue = Nothing
        Me.FullCtr63s.Size = New System.Drawing.Size(50, 29)
        Me.FullCtr63s.TabIndex = 522
        Me.FullCtr63s.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label138
        '
        Me.Label138.AutoEllipsis = True
        Me.Label138.AutoSize = True
        Me.Label138.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label138.Location = New System.Drawing.Point(103, 122)
        Me.Label138.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(30, 24)
        Me.Label138.TabIndex = 409
        Me.Label138.Tag = ""
        Me.Label138.Text = "23"
        '
        'FullCtr64s
        '
        Me.FullCtr64s.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr64s.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FullCtr64s.Location = New System.Drawing.Point(519, 153)
        Me.FullCtr64s.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.FullCtr64s.Name = "FullCtr64s"
        Me.FullCtr64s.ShowTextValue = Nothing
        Me.FullCtr64s.Size = New System.Drawing.Size(50, 29)
        Me.FullCtr64s.TabIndex = 521
        Me.FullCtr64s.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label137
        '
        Me.Label137.AutoEllipsis = True
        Me.Label137.AutoSize = True
        Me.Label137.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label137.Location = New System.Drawing.Point(103, 155)
        Me.Label137.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(30, 24)
        Me.Label137.TabIndex = 410
        Me.Label137.Tag = ""
        Me.Label137.Text = "24"
        '
        'FullCtr65s
        '
        Me.FullCtr65s.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr65s.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FullCtr65s.Location = New System.Drawing.Point(519, 186)
        Me.FullCtr65s.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.FullCtr65s.Name = "FullCtr65s"
        Me.FullCtr65s.ShowTextValue = Nothing
        Me.FullCtr65s.Size = New System.Drawing.Size(50, 29)
        Me.FullCtr65s.TabIndex = 520
        Me.FullCtr65s.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label136
        '
        Me.Label136.AutoEllipsis = True
        Me.Label136.AutoSize = True
        Me.Label136.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label136.Location = New System.Drawing.Point(103, 188)
        Me.Label136.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(30, 24)
        Me.Label136.TabIndex = 411
        Me.Label136.Tag = ""
        Me.Label136.Text = "25"
        '
        'FullCtr66s
        '
        Me.FullCtr66s.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr66s.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FullCtr66s.Location = New System.Drawing.Point(519, 219)
        Me.FullCtr66s.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.FullCtr66s.Name = "FullCtr66s"
        Me.FullCtr66s.ShowTextValue = Nothing
        Me.FullCtr66s.Size = New System.Drawing.Size(50, 29)
        Me.FullCtr66s.TabIndex = 519
        Me.FullCtr66s.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label135
        '
        Me.Label135.AutoEllipsis = True
        Me.Label135.AutoSize = True
        Me.Label135.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label135.Location = New System.Drawing.Point(103, 221)
        Me.Label135.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(30, 24)
        Me.Label135.TabIndex = 412
        Me.Label135.Tag = ""
        Me.Label135.Text = "26"
        '
        'FullCtr67s
        '
        Me.FullCtr67s.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr67s.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FullCtr67s.Location = New System.Drawing.Point(519, 252)
        Me.FullCtr67s.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.FullCtr67s.Name = "FullCtr67s"
        Me.FullCtr67s.ShowTextValue = Nothing
        Me.FullCtr67s.Size = New System.Drawing.Size(50, 29)
        Me.FullCtr67s.TabIndex = 518
        Me.FullCtr67s.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label134
        '
        Me.Label134.AutoEllipsis = True
        Me.Label134.AutoSize = True
        Me.Label134.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label134.Location = New System.Drawing.Point(103, 254)
        Me.Label134.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(30, 24)
        Me.Label134.TabIndex = 413
        Me.Label134.Tag = ""
        Me.Label134.Text = "27"
        '
        'FullCtr68s
        '
        Me.FullCtr68s.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr68s.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FullCtr68s.Location = New System.Drawing.Point(519, 285)
        Me.FullCtr68s.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.FullCtr68s.Name = "FullCtr68s"
        Me.FullCtr68s.ShowTextValue = Nothing
        Me.FullCtr68s.Size = New System.Drawing.Size(50, 29)
        Me.FullCtr68s.TabIndex = 517
        Me.FullCtr68s.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label133
        '
        Me.Label133.AutoEllipsis = True
        Me.Label133.AutoSize = True
        Me.Label133.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label133.Location = New System.Drawing.Point(103, 287)
        Me.Label133.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(30, 24)
        Me.Label133.TabIndex = 414
        Me.Label133.Tag = ""
        Me.Label133.Text = "28"
        '
        'FullCtr69s
        '
        Me.FullCtr69s.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr69s.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FullCtr69s.Location = New System.Drawing.Point(519, 318)
        Me.FullCtr69s.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.FullCtr69s.Name = "FullCtr69s"
        Me.FullCtr69s.ShowTextValue = Nothing
        Me.FullCtr69s.Size = New System.Drawing.Size(50, 29)
        Me.FullCtr69s.TabIndex = 516
        Me.FullCtr69s.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label132
        '
        Me.Label132.AutoEllipsis = True
        Me.Label132.AutoSize = True
        Me.Label132.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label132.Location = New System.Drawing.Point(199, 320)
        Me.Label132.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(30, 24)
        Me.Label132.TabIndex = 425
        Me.Label132.Tag = ""
        Me.Label132.Text = "39"
        '
        'FullCtr50s
        '
        Me.FullCtr50s.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr50s.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FullCtr50s.Location = New System.Drawing.Point(423, 21)
        Me.FullCtr50s.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.FullCtr50s.Name = "FullCtr50s"
        Me.FullCtr50s.ShowTextValue = Nothing
        Me.FullCtr50s.Size = New System.Drawing.Size(50, 29)
        Me.FullCtr50s.TabIndex = 515
        Me.FullCtr50s.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label131
        '
        Me.Label131.AutoEllipsis = True
        Me.Label131.AutoSize = True
        Me.Label131.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label131.Location = New System.Drawing.Point(199, 23)
        Me.Label131.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(30, 24)
        Me.Label131.TabIndex = 416
        Me.Label131.Tag = ""
        Me.Label131.Text = "30"
        '
        'FullCtr51s
        '
        Me.FullCtr51s.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr51s.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FullCtr51s.Location = New System.Drawing.Point(423, 54)
        Me.FullCtr51s.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.FullCtr51s.Name = "FullCtr51s"
        Me.FullCtr51s.ShowTextValue = Nothing
        Me.FullCtr51s.Size = New System.Drawing.Size(50, 29)
        Me.FullCtr51s.TabIndex = 514
        Me.FullCtr51s.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label130
        '
        Me.Label130.AutoEllipsis = True
        Me.Label130.AutoSize = True
        Me.Label130.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label130.Location = New System.Drawing.Point(199, 56)
        Me.Label130.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(30, 24)
        Me.Label130.TabIndex = 417
        Me.Label130.Tag = ""
        Me.Label130.Text = "31"
        '
        'FullCtr52s
        '
        Me.FullCtr52s.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr52s.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FullCtr52s.Location = New System.Drawing.Point(423, 87)
        Me.FullCtr52s.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.FullCtr52s.Name = "FullCtr52s"
        Me.FullCtr52s.ShowTextValue = Nothing
        Me.FullCtr52s.Size = New System.Drawing.Size(50, 29)
        Me.FullCtr52s.TabIndex = 513
        Me.FullCtr52s.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label129
        '
        Me.Label129.AutoEllipsis = True
        Me.Label129.AutoSize = True
        Me.Label129.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label129.Location = New System.Drawing.Point(199, 89)
        Me.Label129.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(30, 24)
        Me.Label129.TabIndex = 418
        Me.Label129.Tag = ""
        Me.Label129.Text = "32"
        '
        'FullCtr53s
        '
        Me.FullCtr53s.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr53s.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FullCtr53s.Location = New System.Drawing.Point(423, 120)
        Me.FullCtr53s.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.FullCtr53s.Name = "FullCtr53s"
        Me.FullCtr53s.ShowTextValue = Nothing
        Me.FullCtr53s.Size = New System.Drawing.Size(50, 29)
        Me.FullCtr53s.TabIndex = 512
        Me.FullCtr53s.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label128
        '
        Me.Label128.AutoEllipsis = True
        Me.Label128.AutoSize = True
        Me.Label128.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label128.Location = New System.Drawing.Point(199, 122)
        Me.Label128.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(30, 24)
        Me.Label128.TabIndex = 419
        Me.Label128.Tag = ""
        Me.Label128.Text = "33"
        '
        'FullCtr54s
        '
        Me.FullCtr54s.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr54s.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FullCtr54s.Location = New System.Drawing.Point(423, 153)
        Me.FullCtr54s.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.FullCtr54s.Name = "FullCtr54s"
        Me.FullCtr54s.ShowTextValue = Nothing
        Me.FullCtr54s.Size = New System.Drawing.Size(50, 29)
        Me.FullCtr54s.TabIndex = 511
        Me.FullCtr54s.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label127
        '
        Me.Label127.AutoEllipsis = True
        Me.Label127.AutoSize = True
        Me.Label127.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label127.Location = New System.Drawing.Point(199, 155)
        Me.Label127.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(30, 24)
        Me.Label127.TabIndex = 420
        Me.Label127.Tag = ""
        Me.Label127.Text = "34"
        '
        'FullCtr55s
        '
        Me.FullCtr55s.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr55s.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FullCtr55s.Location = New System.Drawing.Point(423, 186)
        Me.FullCtr55s.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.FullCtr55s.Name = "FullCtr55s"
        Me.FullCtr55s.ShowTextValue = Nothing
        Me.FullCtr55s.Size = New System.Drawing.Size(50, 29)
        Me.FullCtr55s.TabIndex = 510
        Me.FullCtr55s.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label126
        '
        Me.Label126.AutoEllipsis = True
        Me.Label126.AutoSize = True
        Me.Label126.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label126.Location = New System.Drawing.Point(199, 188)
        Me.Label126.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(30, 24)
        Me.Label126.TabIndex = 421
        Me.Label126.Tag = ""
        Me.Label126.Text = "35"
        '
        'FullCtr56s
        '
        Me.FullCtr56s.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr56s.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FullCtr56s.Location = New System.Drawing.Point(423, 219)
        Me.FullCtr56s.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.FullCtr56s.Name = "FullCtr56s"
        Me.FullCtr56s.ShowTextValue = Nothing
        Me.FullCtr56s.Size = New System.Drawing.Size(50, 29)
        Me.FullCtr56s.TabIndex = 509
        Me.FullCtr56s.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label125
        '
        Me.Label125.AutoEllipsis = True
        Me.Label125.AutoSize = True
        Me.Label125.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label125.Location = New System.Drawing.Point(199, 221)
        Me.Label125.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(30, 24)
        Me.Label125.TabIndex = 422
        Me.Label125.Tag = ""
        Me.Label125.Text = "36"
        '
        'FullCtr57s
        '
        Me.FullCtr57s.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr57s.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FullCtr57s.Location = New System.Drawing.Point(423, 252)
        Me.FullCtr57s.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.FullCtr57s.Name = "FullCtr57s"
        Me.FullCtr57s.ShowTextValue = Nothing
        Me.FullCtr57s.Size = New System.Drawing.Size(50, 29)
        Me.FullCtr57s.TabIndex = 508
        Me.FullCtr57s.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label124
        '
        Me.Label124.AutoEllipsis = True
        Me.Label124.AutoSize = True
        Me.Label124.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label124.Location = New System.Drawing.Point(199, 254)
        Me.Label124.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(30, 24)
        Me.Label124.TabIndex = 423
        Me.Label124.Tag = ""
        Me.Label124.Text = "37"
        '
        'FullCtr58s
        '
        Me.FullCtr58s.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr58s.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FullCtr58s.Location = New System.Drawing.Point(423, 285)
    End Sub
End Class
