Partial Class FrmSlaveFreddoB
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mai trama modifica del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'FullCtr58s
        '
        Me.FullCtr58s.ShowTextValue = Nothing
        Me.FullCtr58s.Size = New System.Drawing.Size(50, 29)
        Me.FullCtr58s.TabIndex = 507
        Me.FullCtr58s.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label123
        '
        Me.Label123.AutoEllipsis = True
        Me.Label123.AutoSize = True
        Me.Label123.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label123.Location = New System.Drawing.Point(199, 287)
        Me.Label123.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(30, 24)
        Me.Label123.TabIndex = 424
        Me.Label123.Tag = ""
        Me.Label123.Text = "38"
        '
        'FullCtr59s
        '
        Me.FullCtr59s.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr59s.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FullCtr59s.Location = New System.Drawing.Point(423, 318)
        Me.FullCtr59s.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.FullCtr59s.Name = "FullCtr59s"
        Me.FullCtr59s.ShowTextValue = Nothing
        Me.FullCtr59s.Size = New System.Drawing.Size(50, 29)
        Me.FullCtr59s.TabIndex = 506
        Me.FullCtr59s.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label122
        '
        Me.Label122.AutoEllipsis = True
        Me.Label122.AutoSize = True
        Me.Label122.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label122.Location = New System.Drawing.Point(295, 320)
        Me.Label122.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(30, 24)
        Me.Label122.TabIndex = 435
        Me.Label122.Tag = ""
        Me.Label122.Text = "49"
        '
        'FullCtr40s
        '
        Me.FullCtr40s.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr40s.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FullCtr40s.Location = New System.Drawing.Point(327, 21)
        Me.FullCtr40s.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.FullCtr40s.Name = "FullCtr40s"
        Me.FullCtr40s.ShowTextValue = Nothing
        Me.FullCtr40s.Size = New System.Drawing.Size(50, 29)
        Me.FullCtr40s.TabIndex = 505
        Me.FullCtr40s.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label121
        '
        Me.Label121.AutoEllipsis = True
        Me.Label121.AutoSize = True
        Me.Label121.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label121.Location = New System.Drawing.Point(295, 23)
        Me.Label121.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(30, 24)
        Me.Label121.TabIndex = 426
        Me.Label121.Tag = ""
        Me.Label121.Text = "40"
        '
        'FullCtr41s
        '
        Me.FullCtr41s.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr41s.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FullCtr41s.Location = New System.Drawing.Point(327, 54)
        Me.FullCtr41s.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.FullCtr41s.Name = "FullCtr41s"
        Me.FullCtr41s.ShowTextValue = Nothing
        Me.FullCtr41s.Size = New System.Drawing.Size(50, 29)
        Me.FullCtr41s.TabIndex = 504
        Me.FullCtr41s.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label120
        '
        Me.Label120.AutoEllipsis = True
        Me.Label120.AutoSize = True
        Me.Label120.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label120.Location = New System.Drawing.Point(295, 56)
        Me.Label120.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(30, 24)
        Me.Label120.TabIndex = 427
        Me.Label120.Tag = ""
        Me.Label120.Text = "41"
        '
        'FullCtr42s
        '
        Me.FullCtr42s.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr42s.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FullCtr42s.Location = New System.Drawing.Point(327, 87)
        Me.FullCtr42s.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.FullCtr42s.Name = "FullCtr42s"
        Me.FullCtr42s.ShowTextValue = Nothing
        Me.FullCtr42s.Size = New System.Drawing.Size(50, 29)
        Me.FullCtr42s.TabIndex = 503
        Me.FullCtr42s.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label119
        '
        Me.Label119.AutoEllipsis = True
        Me.Label119.AutoSize = True
        Me.Label119.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label119.Location = New System.Drawing.Point(295, 89)
        Me.Label119.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(30, 24)
        Me.Label119.TabIndex = 428
        Me.Label119.Tag = ""
        Me.Label119.Text = "42"
        '
        'FullCtr43s
        '
        Me.FullCtr43s.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr43s.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FullCtr43s.Location = New System.Drawing.Point(327, 120)
        Me.FullCtr43s.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.FullCtr43s.Name = "FullCtr43s"
        Me.FullCtr43s.ShowTextValue = Nothing
        Me.FullCtr43s.Size = New System.Drawing.Size(50, 29)
        Me.FullCtr43s.TabIndex = 502
        Me.FullCtr43s.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label118
        '
        Me.Label118.AutoEllipsis = True
        Me.Label118.AutoSize = True
        Me.Label118.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label118.Location = New System.Drawing.Point(295, 122)
        Me.Label118.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(30, 24)
        Me.Label118.TabIndex = 429
        Me.Label118.Tag = ""
        Me.Label118.Text = "43"
        '
        'FullCtr44s
        '
        Me.FullCtr44s.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr44s.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FullCtr44s.Location = New System.Drawing.Point(327, 153)
        Me.FullCtr44s.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.FullCtr44s.Name = "FullCtr44s"
        Me.FullCtr44s.ShowTextValue = Nothing
        Me.FullCtr44s.Size = New System.Drawing.Size(50, 29)
        Me.FullCtr44s.TabIndex = 501
        Me.FullCtr44s.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label117
        '
        Me.Label117.AutoEllipsis = True
        Me.Label117.AutoSize = True
        Me.Label117.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label117.Location = New System.Drawing.Point(295, 155)
        Me.Label117.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(30, 24)
        Me.Label117.TabIndex = 430
        Me.Label117.Tag = ""
        Me.Label117.Text = "44"
        '
        'FullCtr45s
        '
        Me.FullCtr45s.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr45s.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FullCtr45s.Location = New System.Drawing.Point(327, 186)
        Me.FullCtr45s.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.FullCtr45s.Name = "FullCtr45s"
        Me.FullCtr45s.ShowTextValue = Nothing
        Me.FullCtr45s.Size = New System.Drawing.Size(50, 29)
        Me.FullCtr45s.TabIndex = 500
        Me.FullCtr45s.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label116
        '
        Me.Label116.AutoEllipsis = True
        Me.Label116.AutoSize = True
        Me.Label116.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label116.Location = New System.Drawing.Point(295, 188)
        Me.Label116.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(30, 24)
        Me.Label116.TabIndex = 431
        Me.Label116.Tag = ""
        Me.Label116.Text = "45"
        '
        'FullCtr46s
        '
        Me.FullCtr46s.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr46s.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FullCtr46s.Location = New System.Drawing.Point(327, 219)
        Me.FullCtr46s.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.FullCtr46s.Name = "FullCtr46s"
        Me.FullCtr46s.ShowTextValue = Nothing
        Me.FullCtr46s.Size = New System.Drawing.Size(50, 29)
        Me.FullCtr46s.TabIndex = 499
        Me.FullCtr46s.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label115
        '
        Me.Label115.AutoEllipsis = True
        Me.Label115.AutoSize = True
        Me.Label115.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label115.Location = New System.Drawing.Point(295, 221)
        Me.Label115.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(30, 24)
        Me.Label115.TabIndex = 432
        Me.Label115.Tag = ""
        Me.Label115.Text = "46"
        '
        'FullCtr47s
        '
        Me.FullCtr47s.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr47s.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FullCtr47s.Location = New System.Drawing.Point(327, 252)
        Me.FullCtr47s.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.FullCtr47s.Name = "FullCtr47s"
        Me.FullCtr47s.ShowTextValue = Nothing
        Me.FullCtr47s.Size = New System.Drawing.Size(50, 29)
        Me.FullCtr47s.TabIndex = 498
        Me.FullCtr47s.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label114
        '
        Me.Label114.AutoEllipsis = True
        Me.Label114.AutoSize = True
        Me.Label114.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label114.Location = New System.Drawing.Point(295, 254)
        Me.Label114.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(30, 24)
        Me.Label114.TabIndex = 433
        Me.Label114.Tag = ""
        Me.Label114.Text = "47"
        '
        'FullCtr48s
        '
        Me.FullCtr48s.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr48s.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FullCtr48s.Location = New System.Drawing.Point(327, 285)
        Me.FullCtr48s.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.FullCtr48s.Name = "FullCtr48s"
        Me.FullCtr48s.ShowTextValue = Nothing
        Me.FullCtr48s.Size = New System.Drawing.Size(50, 29)
        Me.FullCtr48s.TabIndex = 497
        Me.FullCtr48s.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label113
        '
        Me.Label113.AutoEllipsis = True
        Me.Label113.AutoSize = True
        Me.Label113.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label113.Location = New System.Drawing.Point(295, 287)
        Me.Label113.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(30, 24)
        Me.Label113.TabIndex = 434
        Me.Label113.Tag = ""
        Me.Label113.Text = "48"
        '
        'FullCtr49s
        '
        Me.FullCtr49s.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr49s.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FullCtr49s.Location = New System.Drawing.Point(327, 318)
        Me.FullCtr49s.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.FullCtr49s.Name = "FullCtr49s"
        Me.FullCtr49s.ShowTextValue = Nothing
        Me.FullCtr49s.Size = New System.Drawing.Size(50, 29)
        Me.FullCtr49s.TabIndex = 496
        Me.FullCtr49s.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label112
        '
        Me.Label112.AutoEllipsis = True
        Me.Label112.AutoSize = True
        Me.Label112.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label112.Location = New System.Drawing.Point(391, 320)
        Me.Label112.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(30, 24)
        Me.Label112.TabIndex = 445
        Me.Label112.Tag = ""
        Me.Label112.Text = "59"
        '
        'FullCtr30s
        '
        Me.FullCtr30s.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr30s.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FullCtr30s.Location = New System.Drawing.Point(231, 21)
        Me.FullCtr30s.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.FullCtr30s.Name = "FullCtr30s"
        Me.FullCtr30s.ShowTextValue = Nothing
        Me.FullCtr30s.Size = New System.Drawing.Size(50, 29)
        Me.FullCtr30s.TabIndex = 495
        Me.FullCtr30s.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label111
        '
        Me.Label111.AutoEllipsis = True
        Me.Label111.AutoSize = True
        Me.Label111.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label111.Location = New System.Drawing.Point(391, 23)
        Me.Label111.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(30, 24)
        Me.Label111.TabIndex = 436
        Me.Label111.Tag = ""
        Me.Label111.Text = "50"
        '
        'FullCtr31s
        '
        Me.FullCtr31s.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr31s.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FullCtr31s.Location = New System.Drawing.Point(231, 54)
        Me.FullCtr31s.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.FullCtr31s.Name = "FullCtr31s"
        Me.FullCtr31s.ShowTextValue = Nothing
        Me.FullCtr31s.Size = New System.Drawing.Size(50, 29)
        Me.FullCtr31s.TabIndex = 494
        Me.FullCtr31s.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label110
        '
        Me.Label110.AutoEllipsis = True
        Me.Label110.AutoSize = True
        Me.Label110.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label110.Location = New System.Drawing.Point(391, 56)
        Me.Label110.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(30, 24)
        Me.Label110.TabIndex = 437
        Me.Label110.Tag = ""
        Me.Label110.Text = "51"
        '
        'FullCtr32s
        '
        Me.FullCtr32s.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr32s.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FullCtr32s.Location = New System.Drawing.Point(231, 87)
        Me.FullCtr32s.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.FullCtr32s.Name = "FullCtr32s"
        Me.FullCtr32s.ShowTextValue = Nothing
        Me.FullCtr32s.Size = New System.Drawing.Size(50, 29)
        Me.FullCtr32s.TabIndex = 493
        Me.FullCtr32s.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label109
        '
        Me.Label109.AutoEllipsis = True
        Me.Label109.AutoSize = True
        Me.Label109.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label109.Location = New System.Drawing.Point(391, 89)
        Me.Label109.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(30, 24)
        Me.Label109.TabIndex = 438
        Me.Label109.Tag = ""
        Me.Label109.Text = "52"
        '
        'FullCtr33s
        '
        Me.FullCtr33s.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr33s.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FullCtr33s.Location = New System.Drawing.Point(231, 120)
        Me.FullCtr33s.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.FullCtr33s.Name = "FullCtr33s"
        Me.FullCtr33s.ShowTextValue = Nothing
        Me.FullCtr33s.Size = New System.Drawing.Size(50, 29)
        Me.FullCtr33s.TabIndex = 492
        Me.FullCtr33s.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label108
        '
        Me.Label108.AutoEllipsis = True
        Me.Label108.AutoSize = True
        Me.Label108.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label108.Location = New System.Drawing.Point(391, 122)
        Me.Label108.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(30, 24)
        Me.Label108.TabIndex = 439
        Me.Label108.Tag = ""
        Me.Label108.Text = "53"
        '
        'FullCtr34s
        '
        Me.FullCtr34s.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr34s.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FullCtr34s.Location = New System.Drawing.Point(231, 153)
        Me.FullCtr34s.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.FullCtr34s.Name = "FullCtr34s"
        Me.FullCtr34s.ShowTextValue = Nothing
        Me.FullCtr34s.Size = New System.Drawing.Size(50, 29)
        Me.FullCtr34s.TabIndex = 491
        Me.FullCtr34s.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label107
        '
        Me.Label107.AutoEllipsis = True
        Me.Label107.AutoSize = True
        Me.Label107.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label107.Location = New System.Drawing.Point(391, 155)
        Me.Label107.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(30, 24)
        Me.Label107.TabIndex = 440
        Me.Label107.Tag = ""
        Me.Label107.Text = "54"
        '
        'FullCtr35s
        '
        Me.FullCtr35s.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr35s.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FullCtr35s.Location = New System.Drawing.Point(231, 186)
        Me.FullCtr35s.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.FullCtr35s.Name = "FullCtr35s"
        Me.FullCtr35s.ShowTextValue = Nothing
        Me.FullCtr35s.Size = New System.Drawing.Size(50, 29)
        Me.FullCtr35s.TabIndex = 490
        Me.FullCtr35s.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label106
        '
        Me.Label106.AutoEllipsis = True
        Me.Label106.AutoSize = True
        Me.Label106.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label106.Location = New System.Drawing.Point(391, 188)
        Me.Label106.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(30, 24)
        Me.Label106.TabIndex = 441
        Me.Label106.Tag = ""
        Me.Label106.Text = "55"
        '
        'FullCtr36s
        '
        Me.FullCtr36s.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr36s.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FullCtr36s.Location = New System.Drawing.Point(231, 219)
        Me.FullCtr36s.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.FullCtr36s.Name = "FullCtr36s"
        Me.FullCtr36s.ShowTextValue = Nothing
        Me.FullCtr36s.Size = New System.Drawing.Size(50, 29)
        Me.FullCtr36s.TabIndex = 489
        Me.FullCtr36s.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label105
        '
        Me.Label105.AutoEllipsis = True
        Me.Label105.AutoSize = True
        Me.Label105.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label105.Location = New System.Drawing.Point(391, 221)
        Me.Label105.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(30, 24)
        Me.Label105.TabIndex = 442
        Me.Label105.Tag = ""
        Me.Label105.Text = "56"
        '
        'FullCtr37s
        '
        Me.FullCtr37s.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr37s.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FullCtr37s.Location = New System.Drawing.Point(231, 252)
        Me.FullCtr37s.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.FullCtr37s.Name = "FullCtr37s"
        Me.FullCtr37s.ShowTextValue = Nothing
        Me.FullCtr37s.Size = New System.Drawing.Size(50, 29)
        Me.FullCtr37s.TabIndex = 488
        Me.FullCtr37s.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label104
        '
        Me.Label104.AutoEllipsis = True
        Me.Label104.AutoSize = True
        Me.Label104.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label104.Location = New System.Drawing.Point(391, 254)
        Me.Label104.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(30, 24)
        Me.Label104.TabIndex = 443
        Me.Label104.Tag = ""
        Me.Label104.Text = "57"
        '
        'FullCtr38s
        '
        Me.FullCtr38s.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr38s.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FullCtr38s.Location = New System.Drawing.Point(231, 285)
        Me.FullCtr38s.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.FullCtr38s.Name = "FullCtr38s"
        Me.FullCtr38s.ShowTextValue = Nothing
        Me.FullCtr38s.Size = New System.Drawing.Size(50, 29)
        Me.FullCtr38s.TabIndex = 487
        Me.FullCtr38s.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label103
        '
        Me.Label103.AutoEllipsis = True
        Me.Label103.AutoSize = True
        Me.Label103.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label103.Location = New System.Drawing.Point(391, 287)
        Me.Label103.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(30, 24)
        Me.Label103.TabIndex = 444
        Me.Label103.Tag = ""
        Me.Label103.Text = "58"
        '
        'FullCtr39s
        '
        Me.FullCtr39s.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr39s.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FullCtr39s.Location = New System.Drawing.Point(231, 318)
        Me.FullCtr39s.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.FullCtr39s.Name = "FullCtr39s"
        Me.FullCtr39s.ShowTextValue = Nothing
        Me.FullCtr39s.Size = New System.Drawing.Size(50, 29)
        Me.FullCtr39s.TabIndex = 486
        Me.FullCtr39s.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label102
        '
        Me.Label102.AutoEllipsis = True
        Me.Label102.AutoSize = True
        Me.Label102.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label102.Location = New System.Drawing.Point(487, 320)
        Me.Label102.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(30, 24)
        Me.Label102.TabIndex = 455
        Me.Label102.Tag = ""
        Me.Label102.Text = "69"
        '
        'FullCtr20s
        '
        Me.FullCtr20s.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr20s.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FullCtr20s.Location = New System.Drawing.Point(135, 21)
        Me.FullCtr20s.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.FullCtr20s.Name = "FullCtr20s"
        Me.FullCtr20s.ShowTextValue = Nothing
        Me.FullCtr20s.Size = New System.Drawing.Size(50, 29)
        Me.FullCtr20s.TabIndex = 485
        Me.FullCtr20s.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label101
        '
        Me.Label101.AutoEllipsis = True
        Me.Label101.AutoSize = True
        Me.Label101.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label101.Location = New System.Drawing.Point(487, 23)
        Me.Label101.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(30, 24)
        Me.Label101.TabIndex = 446
        Me.Label101.Tag = ""
        Me.Label101.Text = "60"
        '
        'FullCtr21s
        '
        Me.FullCtr21s.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr21s.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FullCtr21s.Location = New System.Drawing.Point(135, 54)
        Me.FullCtr21s.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.FullCtr21s.Name = "FullCtr21s"
        Me.FullCtr21s.ShowTextValue = Nothing
        Me.FullCtr21s.Size = New System.Drawing.Size(50, 29)
        Me.FullCtr21s.TabIndex = 484
        Me.FullCtr21s.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label100
        '
        Me.Label100.AutoEllipsis = True
        Me.Label100.AutoSize = True
        Me.Label100.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label100.Location = New System.Drawing.Point(487, 56)
        Me.Label100.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(30, 24)
        Me.Label100.TabIndex = 447
        Me.Label100.Tag = ""
        Me.Label100.Text = "61"
        '
        'FullCtr22s
        '
        Me.FullCtr22s.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr22s.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FullCtr22s.Location = New System.Drawing.Point(135, 87)
        Me.FullCtr22s.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.FullCtr22s.Name = "FullCtr22s"
        Me.FullCtr22s.ShowTextValue = Nothing
        Me.FullCtr22s.Size = New System.Drawing.Size(50, 29)
        Me.FullCtr22s.TabIndex = 483
        Me.FullCtr22s.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label99
        '
        Me.Label99.AutoEllipsis = True
        Me.Label99.AutoSize = True
        Me.Label99.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label99.Location = New System.Drawing.Point(487, 89)
        Me.Label99.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(30, 24)
        Me.Label99.TabIndex = 448
        Me.Label99.Tag = ""
        Me.Label99.Text = "62"
        '
        'FullCtr23s
        '
        Me.FullCtr23s.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr23s.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FullCtr23s.Location = New System.Drawing.Point(135, 120)
        Me.FullCtr23s.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.FullCtr23s.Name = "FullCtr23s"
        Me.FullCtr23s.ShowTextValue = Nothing
        Me.FullCtr23s.Size = New System.Drawing.Size(50, 29)
        Me.FullCtr23s.TabIndex = 482
        Me.FullCtr23s.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label98
        '
        Me.Label98.AutoEllipsis = True
        Me.Label98.AutoSize = True
        Me.Label98.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label98.Location = New System.Drawing.Point(487, 122)
        Me.Label98.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(30, 24)
        Me.Label98.TabIndex = 449
        Me.Label98.Tag = ""
        Me.Label98.Text = "63"
        '
        'FullCtr24s
        '
        Me.FullCtr24s.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr24s.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FullCtr24s.Location = New System.Drawing.Point(135, 153)
        Me.FullCtr24s.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.FullCtr24s.Name = "FullCtr24s"
        Me.FullCtr24s.ShowTextValue = Nothing
        Me.FullCtr24s.Size = New System.Drawing.Size(50, 29)
        Me.FullCtr24s.TabIndex = 481
        Me.FullCtr24s.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label97
        '
        Me.Label97.AutoEllipsis = True
        Me.Label97.AutoSize = True
        Me.Label97.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label97.Location = New System.Drawing.Point(487, 155)
        Me.Label97.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(30, 24)
        Me.Label97.TabIndex = 450
        Me.Label97.Tag = ""
        Me.Label97.Text = "64"
        '
        'FullCtr25s
        '
        Me.FullCtr25s.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr25s.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FullCtr25s.Location = New System.Drawing.Point(135, 186)
        Me.FullCtr25s.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.FullCtr25s.Name = "FullCtr25s"
        Me.FullCtr25s.ShowTextValue = Nothing
        Me.FullCtr25s.Size = New System.Drawing.Size(50, 29)
        Me.FullCtr25s.TabIndex = 480
        Me.FullCtr25s.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label96
        '
        Me.Label96.AutoEllipsis = True
        Me.Label96.AutoSize = True
        Me.Label96.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label96.Location = New System.Drawing.Point(487, 188)
        Me.Label96.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(30, 24)
        Me.Label96.TabIndex = 451
        Me.Label96.Tag = ""
        Me.Label96.Text = "65"
        '
        'FullCtr26s
        '
        Me.FullCtr26s.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr26s.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FullCtr26s.Location = New System.Drawing.Point(135, 219)
        Me.FullCtr26s.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.FullCtr26s.Name = "FullCtr26s"
        Me.FullCtr26s.ShowTextValue = Nothing
        Me.FullCtr26s.Size = New System.Drawing.Size(50, 29)
        Me.FullCtr26s.TabIndex = 479
        Me.FullCtr26s.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label95
        '
        Me.Label95.AutoEllipsis = True
        Me.Label95.AutoSize = True
        Me.Label95.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label95.Location = New System.Drawing.Point(487, 221)
        Me.Label95.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(30, 24)
        Me.Label95.TabIndex = 452
        Me.Label95.Tag = ""
        Me.Label95.Text = "66"
        '
        'FullCtr27s
        '
        Me.FullCtr27s.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr27s.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FullCtr27s.Location = New System.Drawing.Point(135, 252)
        Me.FullCtr27s.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.FullCtr27s.Name = "FullCtr27s"
        Me.FullCtr27s.ShowTextValue = Nothing
        Me.FullCtr27s.Size = New System.Drawing.Size(50, 29)
        Me.FullCtr27s.TabIndex = 478
        Me.FullCtr27s.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label94
        '
        Me.Label94.AutoEllipsis = True
        Me.Label94.AutoSize = True
        Me.Label94.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label94.Location = New System.Drawing.Point(487, 254)
        Me.Label94.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(30, 24)
        Me.Label94.TabIndex = 453
        Me.Label94.Tag = ""
        Me.Label94.Text = "67"
        '
        'FullCtr28s
        '
        Me.FullCtr28s.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr28s.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FullCtr28s.Location = New System.Drawing.Point(135, 285)
        Me.FullCtr28s.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.FullCtr28s.Name = "FullCtr28s"
        Me.FullCtr28s.ShowTextValue = Nothing
        Me.FullCtr28s.Size = New System.Drawing.Size(50, 29)
        Me.FullCtr28s.TabIndex = 477
        Me.FullCtr28s.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label93
        '
        Me.Label93.AutoEllipsis = True
        Me.Label93.AutoSize = True
        Me.Label93.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label93.Location = New System.Drawing.Point(487, 287)
        Me.Label93.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(30, 24)
        Me.Label93.TabIndex = 454
        Me.Label93.Tag = ""
        Me.Label93.Text = "68"
        '
        'FullCtr29s
        '
        Me.FullCtr29s.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr29s.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FullCtr29s.Location = New System.Drawing.Point(135, 318)
        Me.FullCtr29s.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.FullCtr29s.Name = "FullCtr29s"
        Me.FullCtr29s.ShowTextValue = Nothing
        Me.FullCtr29s.Size = New System.Drawing.Size(50, 29)
        Me.FullCtr29s.TabIndex = 476
        Me.FullCtr29s.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label92
        '
        Me.Label92.AutoEllipsis = True
        Me.Label92.AutoSize = True
        Me.Label92.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label92.Location = New System.Drawing.Point(583, 320)
        Me.Label92.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(30, 24)
        Me.Label92.TabIndex = 465
        Me.Label92.Tag = ""
        Me.Label92.Text = "79"
        '
        'FullCtr19s
        '
        Me.FullCtr19s.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr19s.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FullCtr19s.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FullCtr19s.Location = New System.Drawing.Point(39, 318)
        Me.FullCtr19s.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.FullCtr19s.Name = "FullCtr19s"
        Me.FullCtr19s.ShowTextValue = Nothing
        Me.FullCtr19s.Size = New System.Drawing.Size(50, 29)
        Me.FullCtr19s.TabIndex = 475
        Me.FullCtr19s.Tag = ""
        Me.FullCtr19s.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label91
        '
        Me.Label91.AutoEllipsis = True
        Me.Label91.AutoSize = True
        Me.Label91.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label91.Location = New System.Drawing.Point(583, 23)
        Me.Label91.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(30, 24)
        Me.Label91.TabIndex = 456
        Me.Label91.Tag = ""
        Me.Label91.Text = "70"
        '
        'FullCtr18s
        '
        Me.FullCtr18s.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr18s.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FullCtr18s.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FullCtr18s.Location = New System.Drawing.Point(39, 285)
        Me.FullCtr18s.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.FullCtr18s.Name = "FullCtr18s"
        Me.FullCtr18s.ShowTextValue = Nothing
        Me.FullCtr18s.Size = New System.Drawing.Size(50, 29)
        Me.FullCtr18s.TabIndex = 474
        Me.FullCtr18s.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label90
        '
        Me.Label90.AutoEllipsis = True
        Me.Label90.AutoSize = True
        Me.Label90.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label90.Location = New System.Drawing.Point(583, 56)
        Me.Label90.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(30, 24)
        Me.Label90.TabIndex = 457
        Me.Label90.Tag = ""
        Me.Label90.Text = "71"
        '
        'FullCtr17s
        '
        Me.FullCtr17s.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr17s.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FullCtr17s.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FullCtr17s.Location = New System.Drawing.Point(39, 252)
        Me.FullCtr17s.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.FullCtr17s.Name = "FullCtr17s"
        Me.FullCtr17s.ShowTextValue = Nothing
        Me.FullCtr17s.Size = New System.Drawing.Size(50, 29)
        Me.FullCtr17s.TabIndex = 473
        Me.FullCtr17s.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label89
        '
        Me.Label89.AutoEllipsis = True
        Me.Label89.AutoSize = True
        Me.Label89.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label89.Location = New System.Drawing.Point(583, 89)
        Me.Label89.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(30, 24)
        Me.Label89.TabIndex = 458
        Me.Label89.Tag = ""
        Me.Label89.Text = "72"
        '
        'FullCtr16s
        '
        Me.FullCtr16s.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr16s.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FullCtr16s.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FullCtr16s.Location = New System.Drawing.Point(39, 219)
        Me.FullCtr16s.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.FullCtr16s.Name = "FullCtr16s"
        Me.FullCtr16s.ShowTextValue = Nothing
        Me.FullCtr16s.Size = New System.Drawing.Size(50, 29)
        Me.FullCtr16s.TabIndex = 472
        Me.FullCtr16s.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label88
        '
        Me.Label88.AutoEllipsis = True
        Me.Label88.AutoSize = True
        Me.Label88.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label88.Location = New System.Drawing.Point(583, 122)
        Me.Label88.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(30, 24)
        Me.Label88.TabIndex = 459
        Me.Label88.Tag = ""
        Me.Label88.Text = "73"
        '
        'FullCtr15s
        '
        Me.FullCtr15s.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr15s.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FullCtr15s.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FullCtr15s.Location = New System.Drawing.Point(39, 186)
        Me.FullCtr15s.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.FullCtr15s.Name = "FullCtr15s"
        Me.FullCtr15s.ShowTextValue = Nothing
        Me.FullCtr15s.Size = New System.Drawing.Size(50, 29)
        Me.FullCtr15s.TabIndex = 471
        Me.FullCtr15s.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label87
        '
        Me.Label87.AutoEllipsis = True
        Me.Label87.AutoSize = True
        Me.Label87.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label87.Location = New System.Drawing.Point(583, 155)
        Me.Label87.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(30, 24)
        Me.Label87.TabIndex = 460
        Me.Label87.Tag = ""
        Me.Label87.Text = "74"
        '
        'FullCtr14s
        '
        Me.FullCtr14s.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr14s.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FullCtr14s.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FullCtr14s.Location = New System.Drawing.Point(39, 153)
        Me.FullCtr14s.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.FullCtr14s.Name = "FullCtr14s"
        Me.FullCtr14s.ShowTextValue = Nothing
        Me.FullCtr14s.Size = New System.Drawing.Size(50, 29)
        Me.FullCtr14s.TabIndex = 470
        Me.FullCtr14s.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label86
        '
        Me.Label86.AutoEllipsis = True
        Me.Label86.AutoSize = True
        Me.Label86.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.Location = New System.Drawing.Point(583, 188)
        Me.Label86.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(30, 24)
        Me.Label86.TabIndex = 461
        Me.Label86.Tag = ""
        Me.Label86.Text = "75"
        '
        'FullCtr13s
        '
        Me.FullCtr13s.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr13s.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FullCtr13s.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FullCtr13s.Location = New System.Drawing.Point(39, 120)
        Me.FullCtr13s.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.FullCtr13s.Name = "FullCtr13s"
        Me.FullCtr13s.ShowTextValue = Nothing
        Me.FullCtr13s.Size = New System.Drawing.Size(50, 29)
        Me.FullCtr13s.TabIndex = 469
        Me.FullCtr13s.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label85
        '
        Me.Label85.AutoEllipsis = True
        Me.Label85.AutoSize = True
    End Sub

End Class
