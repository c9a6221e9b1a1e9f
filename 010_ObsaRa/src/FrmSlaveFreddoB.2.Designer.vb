Partial Class FrmSlaveFreddoB
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'FullCtr20
        '
        Me.FullCtr20.Name = "FullCtr20"
        Me.FullCtr20.ReadOnly = True
        Me.FullCtr20.ShowTextValue = Nothing
        Me.FullCtr20.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr20.TabIndex = 295
        Me.FullCtr20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label53
        '
        Me.Label53.AutoEllipsis = True
        Me.Label53.Location = New System.Drawing.Point(350, 184)
        Me.Label53.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(77, 13)
        Me.Label53.TabIndex = 58
        Me.Label53.Tag = "21"
        Me.Label53.Text = "Settore xx"
        '
        'FullCtr39
        '
        Me.FullCtr39.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr39.Location = New System.Drawing.Point(258, 201)
        Me.FullCtr39.Maximum = New Decimal(New Integer() {254, 0, 0, 0})
        Me.FullCtr39.Name = "FullCtr39"
        Me.FullCtr39.ReadOnly = True
        Me.FullCtr39.ShowTextValue = Nothing
        Me.FullCtr39.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr39.TabIndex = 297
        Me.FullCtr39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label54
        '
        Me.Label54.AutoEllipsis = True
        Me.Label54.Location = New System.Drawing.Point(350, 163)
        Me.Label54.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(77, 13)
        Me.Label54.TabIndex = 57
        Me.Label54.Tag = "21"
        Me.Label54.Text = "Settore xx"
        '
        'FullCtr38
        '
        Me.FullCtr38.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr38.Location = New System.Drawing.Point(258, 180)
        Me.FullCtr38.Maximum = New Decimal(New Integer() {254, 0, 0, 0})
        Me.FullCtr38.Name = "FullCtr38"
        Me.FullCtr38.ReadOnly = True
        Me.FullCtr38.ShowTextValue = Nothing
        Me.FullCtr38.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr38.TabIndex = 299
        Me.FullCtr38.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label55
        '
        Me.Label55.AutoEllipsis = True
        Me.Label55.Location = New System.Drawing.Point(350, 142)
        Me.Label55.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(77, 13)
        Me.Label55.TabIndex = 56
        Me.Label55.Tag = "21"
        Me.Label55.Text = "Settore xx"
        '
        'FullCtr37
        '
        Me.FullCtr37.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr37.Location = New System.Drawing.Point(258, 159)
        Me.FullCtr37.Maximum = New Decimal(New Integer() {254, 0, 0, 0})
        Me.FullCtr37.Name = "FullCtr37"
        Me.FullCtr37.ReadOnly = True
        Me.FullCtr37.ShowTextValue = Nothing
        Me.FullCtr37.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr37.TabIndex = 301
        Me.FullCtr37.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label56
        '
        Me.Label56.AutoEllipsis = True
        Me.Label56.Location = New System.Drawing.Point(350, 121)
        Me.Label56.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(77, 13)
        Me.Label56.TabIndex = 55
        Me.Label56.Tag = "21"
        Me.Label56.Text = "Settore xx"
        '
        'FullCtr36
        '
        Me.FullCtr36.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr36.Location = New System.Drawing.Point(258, 138)
        Me.FullCtr36.Maximum = New Decimal(New Integer() {254, 0, 0, 0})
        Me.FullCtr36.Name = "FullCtr36"
        Me.FullCtr36.ReadOnly = True
        Me.FullCtr36.ShowTextValue = Nothing
        Me.FullCtr36.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr36.TabIndex = 303
        Me.FullCtr36.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label57
        '
        Me.Label57.AutoEllipsis = True
        Me.Label57.Location = New System.Drawing.Point(350, 100)
        Me.Label57.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(77, 13)
        Me.Label57.TabIndex = 54
        Me.Label57.Tag = "21"
        Me.Label57.Text = "Settore xx"
        '
        'FullCtr35
        '
        Me.FullCtr35.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr35.Location = New System.Drawing.Point(258, 117)
        Me.FullCtr35.Maximum = New Decimal(New Integer() {254, 0, 0, 0})
        Me.FullCtr35.Name = "FullCtr35"
        Me.FullCtr35.ReadOnly = True
        Me.FullCtr35.ShowTextValue = Nothing
        Me.FullCtr35.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr35.TabIndex = 305
        Me.FullCtr35.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label58
        '
        Me.Label58.AutoEllipsis = True
        Me.Label58.Location = New System.Drawing.Point(350, 79)
        Me.Label58.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(77, 13)
        Me.Label58.TabIndex = 53
        Me.Label58.Tag = "21"
        Me.Label58.Text = "Settore xx"
        '
        'FullCtr34
        '
        Me.FullCtr34.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr34.Location = New System.Drawing.Point(258, 96)
        Me.FullCtr34.Maximum = New Decimal(New Integer() {254, 0, 0, 0})
        Me.FullCtr34.Name = "FullCtr34"
        Me.FullCtr34.ReadOnly = True
        Me.FullCtr34.ShowTextValue = Nothing
        Me.FullCtr34.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr34.TabIndex = 307
        Me.FullCtr34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label59
        '
        Me.Label59.AutoEllipsis = True
        Me.Label59.Location = New System.Drawing.Point(350, 58)
        Me.Label59.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(77, 13)
        Me.Label59.TabIndex = 52
        Me.Label59.Tag = "21"
        Me.Label59.Text = "Settore xx"
        '
        'FullCtr33
        '
        Me.FullCtr33.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr33.Location = New System.Drawing.Point(258, 75)
        Me.FullCtr33.Maximum = New Decimal(New Integer() {254, 0, 0, 0})
        Me.FullCtr33.Name = "FullCtr33"
        Me.FullCtr33.ReadOnly = True
        Me.FullCtr33.ShowTextValue = Nothing
        Me.FullCtr33.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr33.TabIndex = 309
        Me.FullCtr33.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label60
        '
        Me.Label60.AutoEllipsis = True
        Me.Label60.Location = New System.Drawing.Point(350, 37)
        Me.Label60.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(77, 13)
        Me.Label60.TabIndex = 51
        Me.Label60.Tag = "21"
        Me.Label60.Text = "Settore xx"
        '
        'FullCtr32
        '
        Me.FullCtr32.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr32.Location = New System.Drawing.Point(258, 54)
        Me.FullCtr32.Maximum = New Decimal(New Integer() {254, 0, 0, 0})
        Me.FullCtr32.Name = "FullCtr32"
        Me.FullCtr32.ReadOnly = True
        Me.FullCtr32.ShowTextValue = Nothing
        Me.FullCtr32.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr32.TabIndex = 311
        Me.FullCtr32.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label61
        '
        Me.Label61.AutoEllipsis = True
        Me.Label61.Location = New System.Drawing.Point(350, 16)
        Me.Label61.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(77, 13)
        Me.Label61.TabIndex = 50
        Me.Label61.Tag = "21"
        Me.Label61.Text = "Settore xx"
        '
        'FullCtr31
        '
        Me.FullCtr31.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr31.Location = New System.Drawing.Point(258, 33)
        Me.FullCtr31.Maximum = New Decimal(New Integer() {254, 0, 0, 0})
        Me.FullCtr31.Name = "FullCtr31"
        Me.FullCtr31.ReadOnly = True
        Me.FullCtr31.ShowTextValue = Nothing
        Me.FullCtr31.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr31.TabIndex = 313
        Me.FullCtr31.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label62
        '
        Me.Label62.AutoEllipsis = True
        Me.Label62.Location = New System.Drawing.Point(350, 205)
        Me.Label62.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(77, 13)
        Me.Label62.TabIndex = 59
        Me.Label62.Tag = "21"
        Me.Label62.Text = "Settore xx"
        '
        'FullCtr30
        '
        Me.FullCtr30.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr30.Location = New System.Drawing.Point(258, 12)
        Me.FullCtr30.Maximum = New Decimal(New Integer() {254, 0, 0, 0})
        Me.FullCtr30.Name = "FullCtr30"
        Me.FullCtr30.ReadOnly = True
        Me.FullCtr30.ShowTextValue = Nothing
        Me.FullCtr30.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr30.TabIndex = 315
        Me.FullCtr30.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label43
        '
        Me.Label43.AutoEllipsis = True
        Me.Label43.Location = New System.Drawing.Point(177, 414)
        Me.Label43.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(77, 13)
        Me.Label43.TabIndex = 48
        Me.Label43.Tag = "21"
        Me.Label43.Text = "Settore xx"
        '
        'FullCtr49
        '
        Me.FullCtr49.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr49.Location = New System.Drawing.Point(258, 431)
        Me.FullCtr49.Maximum = New Decimal(New Integer() {254, 0, 0, 0})
        Me.FullCtr49.Name = "FullCtr49"
        Me.FullCtr49.ReadOnly = True
        Me.FullCtr49.ShowTextValue = Nothing
        Me.FullCtr49.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr49.TabIndex = 317
        Me.FullCtr49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label44
        '
        Me.Label44.AutoEllipsis = True
        Me.Label44.Location = New System.Drawing.Point(177, 393)
        Me.Label44.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(77, 13)
        Me.Label44.TabIndex = 47
        Me.Label44.Tag = "21"
        Me.Label44.Text = "Settore xx"
        '
        'FullCtr48
        '
        Me.FullCtr48.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr48.Location = New System.Drawing.Point(258, 410)
        Me.FullCtr48.Maximum = New Decimal(New Integer() {254, 0, 0, 0})
        Me.FullCtr48.Name = "FullCtr48"
        Me.FullCtr48.ReadOnly = True
        Me.FullCtr48.ShowTextValue = Nothing
        Me.FullCtr48.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr48.TabIndex = 319
        Me.FullCtr48.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label45
        '
        Me.Label45.AutoEllipsis = True
        Me.Label45.Location = New System.Drawing.Point(177, 372)
        Me.Label45.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(77, 13)
        Me.Label45.TabIndex = 46
        Me.Label45.Tag = "21"
        Me.Label45.Text = "Settore xx"
        '
        'FullCtr47
        '
        Me.FullCtr47.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr47.Location = New System.Drawing.Point(258, 389)
        Me.FullCtr47.Maximum = New Decimal(New Integer() {254, 0, 0, 0})
        Me.FullCtr47.Name = "FullCtr47"
        Me.FullCtr47.ReadOnly = True
        Me.FullCtr47.ShowTextValue = Nothing
        Me.FullCtr47.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr47.TabIndex = 321
        Me.FullCtr47.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label46
        '
        Me.Label46.AutoEllipsis = True
        Me.Label46.Location = New System.Drawing.Point(177, 351)
        Me.Label46.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(77, 13)
        Me.Label46.TabIndex = 45
        Me.Label46.Tag = "21"
        Me.Label46.Text = "Settore xx"
        '
        'FullCtr46
        '
        Me.FullCtr46.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr46.Location = New System.Drawing.Point(258, 368)
        Me.FullCtr46.Maximum = New Decimal(New Integer() {254, 0, 0, 0})
        Me.FullCtr46.Name = "FullCtr46"
        Me.FullCtr46.ReadOnly = True
        Me.FullCtr46.ShowTextValue = Nothing
        Me.FullCtr46.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr46.TabIndex = 323
        Me.FullCtr46.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label47
        '
        Me.Label47.AutoEllipsis = True
        Me.Label47.Location = New System.Drawing.Point(177, 330)
        Me.Label47.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(77, 13)
        Me.Label47.TabIndex = 44
        Me.Label47.Tag = "21"
        Me.Label47.Text = "Settore xx"
        '
        'FullCtr45
        '
        Me.FullCtr45.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr45.Location = New System.Drawing.Point(258, 347)
        Me.FullCtr45.Maximum = New Decimal(New Integer() {254, 0, 0, 0})
        Me.FullCtr45.Name = "FullCtr45"
        Me.FullCtr45.ReadOnly = True
        Me.FullCtr45.ShowTextValue = Nothing
        Me.FullCtr45.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr45.TabIndex = 325
        Me.FullCtr45.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label48
        '
        Me.Label48.AutoEllipsis = True
        Me.Label48.Location = New System.Drawing.Point(177, 309)
        Me.Label48.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(77, 13)
        Me.Label48.TabIndex = 43
        Me.Label48.Tag = "21"
        Me.Label48.Text = "Settore xx"
        '
        'FullCtr44
        '
        Me.FullCtr44.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr44.Location = New System.Drawing.Point(258, 326)
        Me.FullCtr44.Maximum = New Decimal(New Integer() {254, 0, 0, 0})
        Me.FullCtr44.Name = "FullCtr44"
        Me.FullCtr44.ReadOnly = True
        Me.FullCtr44.ShowTextValue = Nothing
        Me.FullCtr44.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr44.TabIndex = 327
        Me.FullCtr44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label49
        '
        Me.Label49.AutoEllipsis = True
        Me.Label49.Location = New System.Drawing.Point(177, 288)
        Me.Label49.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(77, 13)
        Me.Label49.TabIndex = 42
        Me.Label49.Tag = "21"
        Me.Label49.Text = "Settore xx"
        '
        'FullCtr43
        '
        Me.FullCtr43.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr43.Location = New System.Drawing.Point(258, 305)
        Me.FullCtr43.Maximum = New Decimal(New Integer() {254, 0, 0, 0})
        Me.FullCtr43.Name = "FullCtr43"
        Me.FullCtr43.ReadOnly = True
        Me.FullCtr43.ShowTextValue = Nothing
        Me.FullCtr43.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr43.TabIndex = 329
        Me.FullCtr43.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label50
        '
        Me.Label50.AutoEllipsis = True
        Me.Label50.Location = New System.Drawing.Point(177, 267)
        Me.Label50.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(77, 13)
        Me.Label50.TabIndex = 41
        Me.Label50.Tag = "21"
        Me.Label50.Text = "Settore xx"
        '
        'FullCtr42
        '
        Me.FullCtr42.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr42.Location = New System.Drawing.Point(258, 284)
        Me.FullCtr42.Maximum = New Decimal(New Integer() {254, 0, 0, 0})
        Me.FullCtr42.Name = "FullCtr42"
        Me.FullCtr42.ReadOnly = True
        Me.FullCtr42.ShowTextValue = Nothing
        Me.FullCtr42.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr42.TabIndex = 331
        Me.FullCtr42.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label51
        '
        Me.Label51.AutoEllipsis = True
        Me.Label51.Location = New System.Drawing.Point(177, 246)
        Me.Label51.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(77, 13)
        Me.Label51.TabIndex = 40
        Me.Label51.Tag = "21"
        Me.Label51.Text = "Settore xx"
        '
        'FullCtr41
        '
        Me.FullCtr41.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr41.Location = New System.Drawing.Point(258, 263)
        Me.FullCtr41.Maximum = New Decimal(New Integer() {254, 0, 0, 0})
        Me.FullCtr41.Name = "FullCtr41"
        Me.FullCtr41.ReadOnly = True
        Me.FullCtr41.ShowTextValue = Nothing
        Me.FullCtr41.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr41.TabIndex = 333
        Me.FullCtr41.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label52
        '
        Me.Label52.AutoEllipsis = True
        Me.Label52.Location = New System.Drawing.Point(177, 435)
        Me.Label52.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(77, 13)
        Me.Label52.TabIndex = 49
        Me.Label52.Tag = "21"
        Me.Label52.Text = "Settore xx"
        '
        'FullCtr40
        '
        Me.FullCtr40.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr40.Location = New System.Drawing.Point(258, 242)
        Me.FullCtr40.Maximum = New Decimal(New Integer() {254, 0, 0, 0})
        Me.FullCtr40.Name = "FullCtr40"
        Me.FullCtr40.ReadOnly = True
        Me.FullCtr40.ShowTextValue = Nothing
        Me.FullCtr40.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr40.TabIndex = 335
        Me.FullCtr40.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label33
        '
        Me.Label33.AutoEllipsis = True
        Me.Label33.Location = New System.Drawing.Point(177, 184)
        Me.Label33.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(77, 13)
        Me.Label33.TabIndex = 38
        Me.Label33.Tag = "21"
        Me.Label33.Text = "Settore xx"
        '
        'FullCtr59
        '
        Me.FullCtr59.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr59.Location = New System.Drawing.Point(431, 201)
        Me.FullCtr59.Maximum = New Decimal(New Integer() {254, 0, 0, 0})
        Me.FullCtr59.Name = "FullCtr59"
        Me.FullCtr59.ReadOnly = True
        Me.FullCtr59.ShowTextValue = Nothing
        Me.FullCtr59.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr59.TabIndex = 337
        Me.FullCtr59.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label34
        '
        Me.Label34.AutoEllipsis = True
        Me.Label34.Location = New System.Drawing.Point(177, 163)
        Me.Label34.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(77, 13)
        Me.Label34.TabIndex = 37
        Me.Label34.Tag = "21"
        Me.Label34.Text = "Settore xx"
        '
        'FullCtr58
        '
        Me.FullCtr58.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr58.Location = New System.Drawing.Point(431, 180)
        Me.FullCtr58.Maximum = New Decimal(New Integer() {254, 0, 0, 0})
        Me.FullCtr58.Name = "FullCtr58"
        Me.FullCtr58.ReadOnly = True
        Me.FullCtr58.ShowTextValue = Nothing
        Me.FullCtr58.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr58.TabIndex = 339
        Me.FullCtr58.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label35
        '
        Me.Label35.AutoEllipsis = True
        Me.Label35.Location = New System.Drawing.Point(177, 142)
        Me.Label35.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(77, 13)
        Me.Label35.TabIndex = 36
        Me.Label35.Tag = "21"
        Me.Label35.Text = "Settore xx"
        '
        'FullCtr57
        '
        Me.FullCtr57.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr57.Location = New System.Drawing.Point(431, 159)
        Me.FullCtr57.Maximum = New Decimal(New Integer() {254, 0, 0, 0})
        Me.FullCtr57.Name = "FullCtr57"
        Me.FullCtr57.ReadOnly = True
        Me.FullCtr57.ShowTextValue = Nothing
        Me.FullCtr57.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr57.TabIndex = 341
        Me.FullCtr57.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label36
        '
        Me.Label36.AutoEllipsis = True
        Me.Label36.Location = New System.Drawing.Point(177, 121)
        Me.Label36.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(77, 13)
        Me.Label36.TabIndex = 35
        Me.Label36.Tag = "21"
        Me.Label36.Text = "Settore xx"
        '
        'FullCtr56
        '
        Me.FullCtr56.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr56.Location = New System.Drawing.Point(431, 138)
        Me.FullCtr56.Maximum = New Decimal(New Integer() {254, 0, 0, 0})
        Me.FullCtr56.Name = "FullCtr56"
        Me.FullCtr56.ReadOnly = True
        Me.FullCtr56.ShowTextValue = Nothing
        Me.FullCtr56.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr56.TabIndex = 343
        Me.FullCtr56.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label37
        '
        Me.Label37.AutoEllipsis = True
        Me.Label37.Location = New System.Drawing.Point(177, 100)
        Me.Label37.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(77, 13)
        Me.Label37.TabIndex = 34
        Me.Label37.Tag = "21"
        Me.Label37.Text = "Settore xx"
        '
        'FullCtr55
        '
        Me.FullCtr55.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr55.Location = New System.Drawing.Point(431, 117)
        Me.FullCtr55.Maximum = New Decimal(New Integer() {254, 0, 0, 0})
        Me.FullCtr55.Name = "FullCtr55"
        Me.FullCtr55.ReadOnly = True
        Me.FullCtr55.ShowTextValue = Nothing
        Me.FullCtr55.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr55.TabIndex = 345
        Me.FullCtr55.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label38
        '
        Me.Label38.AutoEllipsis = True
        Me.Label38.Location = New System.Drawing.Point(177, 79)
        Me.Label38.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(77, 13)
        Me.Label38.TabIndex = 33
        Me.Label38.Tag = "21"
        Me.Label38.Text = "Settore xx"
        '
        'FullCtr54
        '
        Me.FullCtr54.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr54.Location = New System.Drawing.Point(431, 96)
        Me.FullCtr54.Maximum = New Decimal(New Integer() {254, 0, 0, 0})
        Me.FullCtr54.Name = "FullCtr54"
        Me.FullCtr54.ReadOnly = True
        Me.FullCtr54.ShowTextValue = Nothing
        Me.FullCtr54.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr54.TabIndex = 347
        Me.FullCtr54.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label39
        '
        Me.Label39.AutoEllipsis = True
        Me.Label39.Location = New System.Drawing.Point(177, 58)
        Me.Label39.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(77, 13)
        Me.Label39.TabIndex = 32
        Me.Label39.Tag = "21"
        Me.Label39.Text = "Settore xx"
        '
        'FullCtr53
        '
        Me.FullCtr53.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr53.Location = New System.Drawing.Point(431, 75)
        Me.FullCtr53.Maximum = New Decimal(New Integer() {254, 0, 0, 0})
        Me.FullCtr53.Name = "FullCtr53"
        Me.FullCtr53.ReadOnly = True
        Me.FullCtr53.ShowTextValue = Nothing
        Me.FullCtr53.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr53.TabIndex = 349
        Me.FullCtr53.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label40
        '
        Me.Label40.AutoEllipsis = True
        Me.Label40.Location = New System.Drawing.Point(177, 37)
        Me.Label40.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(77, 13)
        Me.Label40.TabIndex = 31
        Me.Label40.Tag = "21"
        Me.Label40.Text = "Settore xx"
        '
        'FullCtr52
        '
        Me.FullCtr52.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr52.Location = New System.Drawing.Point(431, 54)
        Me.FullCtr52.Maximum = New Decimal(New Integer() {254, 0, 0, 0})
        Me.FullCtr52.Name = "FullCtr52"
        Me.FullCtr52.ReadOnly = True
        Me.FullCtr52.ShowTextValue = Nothing
        Me.FullCtr52.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr52.TabIndex = 351
        Me.FullCtr52.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label41
        '
        Me.Label41.AutoEllipsis = True
        Me.Label41.Location = New System.Drawing.Point(177, 16)
        Me.Label41.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(77, 13)
        Me.Label41.TabIndex = 30
        Me.Label41.Tag = "21"
        Me.Label41.Text = "Settore xx"
        '
        'FullCtr51
        '
        Me.FullCtr51.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr51.Location = New System.Drawing.Point(431, 33)
        Me.FullCtr51.Maximum = New Decimal(New Integer() {254, 0, 0, 0})
        Me.FullCtr51.Name = "FullCtr51"
        Me.FullCtr51.ReadOnly = True
        Me.FullCtr51.ShowTextValue = Nothing
        Me.FullCtr51.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr51.TabIndex = 353
        Me.FullCtr51.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label42
        '
        Me.Label42.AutoEllipsis = True
        Me.Label42.Location = New System.Drawing.Point(177, 205)
        Me.Label42.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(77, 13)
        Me.Label42.TabIndex = 39
        Me.Label42.Tag = "21"
        Me.Label42.Text = "Settore xx"
        '
        'FullCtr50
        '
        Me.FullCtr50.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr50.Location = New System.Drawing.Point(431, 12)
        Me.FullCtr50.Maximum = New Decimal(New Integer() {254, 0, 0, 0})
        Me.FullCtr50.Name = "FullCtr50"
        Me.FullCtr50.ReadOnly = True
        Me.FullCtr50.ShowTextValue = Nothing
        Me.FullCtr50.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr50.TabIndex = 355
        Me.FullCtr50.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label23
        '
        Me.Label23.AutoEllipsis = True
        Me.Label23.Location = New System.Drawing.Point(7, 414)
        Me.Label23.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(77, 13)
        Me.Label23.TabIndex = 28
        Me.Label23.Tag = "21"
        Me.Label23.Text = "Settore xx"
        '
        'FullCtr69
        '
        Me.FullCtr69.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr69.Location = New System.Drawing.Point(431, 431)
        Me.FullCtr69.Maximum = New Decimal(New Integer() {254, 0, 0, 0})
        Me.FullCtr69.Name = "FullCtr69"
        Me.FullCtr69.ReadOnly = True
        Me.FullCtr69.ShowTextValue = Nothing
        Me.FullCtr69.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr69.TabIndex = 357
        Me.FullCtr69.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label24
        '
        Me.Label24.AutoEllipsis = True
        Me.Label24.Location = New System.Drawing.Point(7, 393)
        Me.Label24.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(77, 13)
        Me.Label24.TabIndex = 27
        Me.Label24.Tag = "21"
        Me.Label24.Text = "Settore xx"
        '
        'FullCtr68
        '
        Me.FullCtr68.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr68.Location = New System.Drawing.Point(431, 410)
        Me.FullCtr68.Maximum = New Decimal(New Integer() {254, 0, 0, 0})
        Me.FullCtr68.Name = "FullCtr68"
        Me.FullCtr68.ReadOnly = True
        Me.FullCtr68.ShowTextValue = Nothing
        Me.FullCtr68.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr68.TabIndex = 359
        Me.FullCtr68.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label25
        '
        Me.Label25.AutoEllipsis = True
        Me.Label25.Location = New System.Drawing.Point(7, 372)
        Me.Label25.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(77, 13)
        Me.Label25.TabIndex = 26
        Me.Label25.Tag = "21"
        Me.Label25.Text = "Settore xx"
        '
        'FullCtr67
        '
        Me.FullCtr67.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr67.Location = New System.Drawing.Point(431, 389)
        Me.FullCtr67.Maximum = New Decimal(New Integer() {254, 0, 0, 0})
        Me.FullCtr67.Name = "FullCtr67"
        Me.FullCtr67.ReadOnly = True
        Me.FullCtr67.ShowTextValue = Nothing
        Me.FullCtr67.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr67.TabIndex = 361
        Me.FullCtr67.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label26
        '
        Me.Label26.AutoEllipsis = True
        Me.Label26.Location = New System.Drawing.Point(7, 351)
        Me.Label26.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(77, 13)
        Me.Label26.TabIndex = 25
        Me.Label26.Tag = "21"
        Me.Label26.Text = "Settore xx"
        '
        'FullCtr66
        '
        Me.FullCtr66.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr66.Location = New System.Drawing.Point(431, 368)
        Me.FullCtr66.Maximum = New Decimal(New Integer() {254, 0, 0, 0})
        Me.FullCtr66.Name = "FullCtr66"
        Me.FullCtr66.ReadOnly = True
        Me.FullCtr66.ShowTextValue = Nothing
        Me.FullCtr66.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr66.TabIndex = 363
        Me.FullCtr66.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label27
        '
        Me.Label27.AutoEllipsis = True
        Me.Label27.Location = New System.Drawing.Point(7, 330)
        Me.Label27.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(77, 13)
        Me.Label27.TabIndex = 24
        Me.Label27.Tag = "21"
        Me.Label27.Text = "Settore xx"
        '
        'FullCtr65
        '
        Me.FullCtr65.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr65.Location = New System.Drawing.Point(431, 347)
        Me.FullCtr65.Maximum = New Decimal(New Integer() {254, 0, 0, 0})
        Me.FullCtr65.Name = "FullCtr65"
        Me.FullCtr65.ReadOnly = True
        Me.FullCtr65.ShowTextValue = Nothing
        Me.FullCtr65.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr65.TabIndex = 365
        Me.FullCtr65.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label28
        '
        Me.Label28.AutoEllipsis = True
        Me.Label28.Location = New System.Drawing.Point(7, 309)
        Me.Label28.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(77, 13)
        Me.Label28.TabIndex = 23
        Me.Label28.Tag = "21"
        Me.Label28.Text = "Settore xx"
        '
        'FullCtr64
        '
        Me.FullCtr64.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr64.Location = New System.Drawing.Point(431, 326)
        Me.FullCtr64.Maximum = New Decimal(New Integer() {254, 0, 0, 0})
        Me.FullCtr64.Name = "FullCtr64"
        Me.FullCtr64.ReadOnly = True
        Me.FullCtr64.ShowTextValue = Nothing
        Me.FullCtr64.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr64.TabIndex = 367
        Me.FullCtr64.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label29
        '
        Me.Label29.AutoEllipsis = True
        Me.Label29.Location = New System.Drawing.Point(7, 288)
        Me.Label29.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(77, 13)
        Me.Label29.TabIndex = 22
        Me.Label29.Tag = "21"
        Me.Label29.Text = "Settore xx"
        '
        'FullCtr63
        '
        Me.FullCtr63.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr63.Location = New System.Drawing.Point(431, 305)
        Me.FullCtr63.Maximum = New Decimal(New Integer() {254, 0, 0, 0})
        Me.FullCtr63.Name = "FullCtr63"
        Me.FullCtr63.ReadOnly = True
        Me.FullCtr63.ShowTextValue = Nothing
        Me.FullCtr63.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr63.TabIndex = 369
        Me.FullCtr63.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label30
        '
        Me.Label30.AutoEllipsis = True
        Me.Label30.Location = New System.Drawing.Point(7, 267)
        Me.Label30.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(77, 13)
        Me.Label30.TabIndex = 21
        Me.Label30.Tag = "21"
        Me.Label30.Text = "Settore xx"
        '
        'FullCtr62
        '
        Me.FullCtr62.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr62.Location = New System.Drawing.Point(431, 284)
        Me.FullCtr62.Maximum = New Decimal(New Integer() {254, 0, 0, 0})
        Me.FullCtr62.Name = "FullCtr62"
        Me.FullCtr62.ReadOnly = True
        Me.FullCtr62.ShowTextValue = Nothing
        Me.FullCtr62.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr62.TabIndex = 371
        Me.FullCtr62.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label31
        '
        Me.Label31.AutoEllipsis = True
        Me.Label31.Location = New System.Drawing.Point(7, 246)
        Me.Label31.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(77, 13)
        Me.Label31.TabIndex = 20
        Me.Label31.Tag = "21"
        Me.Label31.Text = "Settore xx"
        '
        'FullCtr61
        '
        Me.FullCtr61.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr61.Location = New System.Drawing.Point(431, 263)
        Me.FullCtr61.Maximum = New Decimal(New Integer() {254, 0, 0, 0})
        Me.FullCtr61.Name = "FullCtr61"
        Me.FullCtr61.ReadOnly = True
        Me.FullCtr61.ShowTextValue = Nothing
        Me.FullCtr61.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr61.TabIndex = 373
        Me.FullCtr61.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label32
        '
        Me.Label32.AutoEllipsis = True
        Me.Label32.Location = New System.Drawing.Point(7, 435)
        Me.Label32.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(77, 13)
        Me.Label32.TabIndex = 29
        Me.Label32.Tag = "21"
        Me.Label32.Text = "Settore xx"
        '
        'FullCtr60
        '
        Me.FullCtr60.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr60.Location = New System.Drawing.Point(431, 242)
        Me.FullCtr60.Maximum = New Decimal(New Integer() {254, 0, 0, 0})
        Me.FullCtr60.Name = "FullCtr60"
        Me.FullCtr60.ReadOnly = True
        Me.FullCtr60.ShowTextValue = Nothing
        Me.FullCtr60.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr60.TabIndex = 375
        Me.FullCtr60.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label22
        '
        Me.Label22.AutoEllipsis = True
        Me.Label22.Location = New System.Drawing.Point(7, 184)
        Me.Label22.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(77, 13)
        Me.Label22.TabIndex = 18
        Me.Label22.Tag = "21"
        Me.Label22.Text = "Settore xx"
        '
        'FullCtr79
        '
        Me.FullCtr79.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr79.Location = New System.Drawing.Point(616, 312)
        Me.FullCtr79.Maximum = New Decimal(New Integer() {254, 0, 0, 0})
        Me.FullCtr79.Name = "FullCtr79"
        Me.FullCtr79.ReadOnly = True
        Me.FullCtr79.ShowTextValue = Nothing
        Me.FullCtr79.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr79.TabIndex = 377
        Me.FullCtr79.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label21
        '
        Me.Label21.AutoEllipsis = True
        Me.Label21.Location = New System.Drawing.Point(7, 163)
        Me.Label21.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(77, 13)
        Me.Label21.TabIndex = 17
        Me.Label21.Tag = "21"
        Me.Label21.Text = "Settore xx"
        '
        'FullCtr78
        '
        Me.FullCtr78.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr78.Location = New System.Drawing.Point(616, 291)
        Me.FullCtr78.Maximum = New Decimal(New Integer() {254, 0, 0, 0})
        Me.FullCtr78.Name = "FullCtr78"
        Me.FullCtr78.ReadOnly = True
        Me.FullCtr78.ShowTextValue = Nothing
        Me.FullCtr78.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr78.TabIndex = 379
        Me.FullCtr78.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label20
        '
        Me.Label20.AutoEllipsis = True
        Me.Label20.Location = New System.Drawing.Point(7, 142)
        Me.Label20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(77, 13)
        Me.Label20.TabIndex = 16
        Me.Label20.Tag = "21"
        Me.Label20.Text = "Settore xx"
        '
        'FullCtr77
        '
        Me.FullCtr77.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr77.Location = New System.Drawing.Point(616, 270)
        Me.FullCtr77.Maximum = New Decimal(New Integer() {254, 0, 0, 0})
        Me.FullCtr77.Name = "FullCtr77"
        Me.FullCtr77.ReadOnly = True
        Me.FullCtr77.ShowTextValue = Nothing
        Me.FullCtr77.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr77.TabIndex = 381
        Me.FullCtr77.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label19
        '
        Me.Label19.AutoEllipsis = True
        Me.Label19.Location = New System.Drawing.Point(7, 121)
        Me.Label19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(77, 13)
        Me.Label19.TabIndex = 15
        Me.Label19.Tag = "21"
        Me.Label19.Text = "Settore xx"
        '
        'FullCtr76
        '
        Me.FullCtr76.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr76.Location = New System.Drawing.Point(616, 249)
        Me.FullCtr76.Maximum = New Decimal(New Integer() {254, 0, 0, 0})
        Me.FullCtr76.Name = "FullCtr76"
        Me.FullCtr76.ReadOnly = True
        Me.FullCtr76.ShowTextValue = Nothing
        Me.FullCtr76.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr76.TabIndex = 383
        Me.FullCtr76.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label18
        '
        Me.Label18.AutoEllipsis = True
        Me.Label18.Location = New System.Drawing.Point(7, 100)
        Me.Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(77, 13)
        Me.Label18.TabIndex = 14
        Me.Label18.Tag = "21"
        Me.Label18.Text = "Settore xx"
        '
        'FullCtr75
        '
        Me.FullCtr75.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr75.Location = New System.Drawing.Point(616, 228)
        Me.FullCtr75.Maximum = New Decimal(New Integer() {254, 0, 0, 0})
        Me.FullCtr75.Name = "FullCtr75"
        Me.FullCtr75.ReadOnly = True
        Me.FullCtr75.ShowTextValue = Nothing
        Me.FullCtr75.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr75.TabIndex = 385
        Me.FullCtr75.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label17
        '
        Me.Label17.AutoEllipsis = True
        Me.Label17.Location = New System.Drawing.Point(7, 79)
        Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(77, 13)
        Me.Label17.TabIndex = 13
        Me.Label17.Tag = "21"
        Me.Label17.Text = "Settore xx"
        '
        'FullCtr74
        '
        Me.FullCtr74.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr74.Location = New System.Drawing.Point(616, 207)
        Me.FullCtr74.Maximum = New Decimal(New Integer() {254, 0, 0, 0})
        Me.FullCtr74.Name = "FullCtr74"
        Me.FullCtr74.ReadOnly = True
        Me.FullCtr74.ShowTextValue = Nothing
        Me.FullCtr74.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr74.TabIndex = 387
        Me.FullCtr74.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label16
        '
        Me.Label16.AutoEllipsis = True
        Me.Label16.Location = New System.Drawing.Point(7, 58)
        Me.Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(77, 13)
        Me.Label16.TabIndex = 12
        Me.Label16.Tag = "21"
        Me.Label16.Text = "Settore xx"
        '
        'FullCtr73
        '
        Me.FullCtr73.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr73.Location = New System.Drawing.Point(616, 186)
        Me.FullCtr73.Maximum = New Decimal(New Integer() {254, 0, 0, 0})
        Me.FullCtr73.Name = "FullCtr73"
        Me.FullCtr73.ReadOnly = True
        Me.FullCtr73.ShowTextValue = Nothing
        Me.FullCtr73.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr73.TabIndex = 389
        Me.FullCtr73.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label15
        '
        Me.Label15.AutoEllipsis = True
        Me.Label15.Location = New System.Drawing.Point(7, 37)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(77, 13)
        Me.Label15.TabIndex = 11
        Me.Label15.Tag = "21"
        Me.Label15.Text = "Settore xx"
        '
        'FullCtr72
        '
        Me.FullCtr72.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr72.Location = New System.Drawing.Point(616, 165)
        Me.FullCtr72.Maximum = New Decimal(New Integer() {254, 0, 0, 0})
        Me.FullCtr72.Name = "FullCtr72"
        Me.FullCtr72.ReadOnly = True
        Me.FullCtr72.ShowTextValue = Nothing
        Me.FullCtr72.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr72.TabIndex = 391
        Me.FullCtr72.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FullCtr71
        '
        Me.FullCtr71.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr71.Location = New System.Drawing.Point(616, 144)
    End Sub
End Class
