Partial Class FrmSlaveFreddoA
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        '
        'Label183
        '
        Me.Label183.Name = "Label183"
        Me.Label183.Size = New System.Drawing.Size(77, 13)
        Me.Label183.TabIndex = 51
        Me.Label183.Tag = "21"
        Me.Label183.Text = "Settore xx"
        '
        'FullCtr32E
        '
        Me.FullCtr32E.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr32E.DecimalPlaces = 1
        Me.FullCtr32E.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.FullCtr32E.Location = New System.Drawing.Point(258, 54)
        Me.FullCtr32E.Maximum = New Decimal(New Integer() {7, 0, 0, 65536})
        Me.FullCtr32E.Name = "FullCtr32E"
        Me.FullCtr32E.ReadOnly = True
        Me.FullCtr32E.ShowTextValue = Nothing
        Me.FullCtr32E.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr32E.TabIndex = 311
        Me.FullCtr32E.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label184
        '
        Me.Label184.AutoEllipsis = True
        Me.Label184.Location = New System.Drawing.Point(350, 16)
        Me.Label184.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label184.Name = "Label184"
        Me.Label184.Size = New System.Drawing.Size(77, 13)
        Me.Label184.TabIndex = 50
        Me.Label184.Tag = "21"
        Me.Label184.Text = "Settore xx"
        '
        'FullCtr31E
        '
        Me.FullCtr31E.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr31E.DecimalPlaces = 1
        Me.FullCtr31E.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.FullCtr31E.Location = New System.Drawing.Point(258, 33)
        Me.FullCtr31E.Maximum = New Decimal(New Integer() {7, 0, 0, 65536})
        Me.FullCtr31E.Name = "FullCtr31E"
        Me.FullCtr31E.ReadOnly = True
        Me.FullCtr31E.ShowTextValue = Nothing
        Me.FullCtr31E.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr31E.TabIndex = 313
        Me.FullCtr31E.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label185
        '
        Me.Label185.AutoEllipsis = True
        Me.Label185.Location = New System.Drawing.Point(350, 205)
        Me.Label185.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label185.Name = "Label185"
        Me.Label185.Size = New System.Drawing.Size(77, 13)
        Me.Label185.TabIndex = 59
        Me.Label185.Tag = "21"
        Me.Label185.Text = "Settore xx"
        '
        'FullCtr30E
        '
        Me.FullCtr30E.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr30E.DecimalPlaces = 1
        Me.FullCtr30E.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.FullCtr30E.Location = New System.Drawing.Point(258, 12)
        Me.FullCtr30E.Maximum = New Decimal(New Integer() {7, 0, 0, 65536})
        Me.FullCtr30E.Name = "FullCtr30E"
        Me.FullCtr30E.ReadOnly = True
        Me.FullCtr30E.ShowTextValue = Nothing
        Me.FullCtr30E.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr30E.TabIndex = 315
        Me.FullCtr30E.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label186
        '
        Me.Label186.AutoEllipsis = True
        Me.Label186.Location = New System.Drawing.Point(177, 414)
        Me.Label186.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label186.Name = "Label186"
        Me.Label186.Size = New System.Drawing.Size(77, 13)
        Me.Label186.TabIndex = 48
        Me.Label186.Tag = "21"
        Me.Label186.Text = "Settore xx"
        '
        'FullCtr49E
        '
        Me.FullCtr49E.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr49E.DecimalPlaces = 1
        Me.FullCtr49E.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.FullCtr49E.Location = New System.Drawing.Point(258, 431)
        Me.FullCtr49E.Maximum = New Decimal(New Integer() {7, 0, 0, 65536})
        Me.FullCtr49E.Name = "FullCtr49E"
        Me.FullCtr49E.ReadOnly = True
        Me.FullCtr49E.ShowTextValue = Nothing
        Me.FullCtr49E.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr49E.TabIndex = 317
        Me.FullCtr49E.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label187
        '
        Me.Label187.AutoEllipsis = True
        Me.Label187.Location = New System.Drawing.Point(177, 393)
        Me.Label187.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label187.Name = "Label187"
        Me.Label187.Size = New System.Drawing.Size(77, 13)
        Me.Label187.TabIndex = 47
        Me.Label187.Tag = "21"
        Me.Label187.Text = "Settore xx"
        '
        'FullCtr48E
        '
        Me.FullCtr48E.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr48E.DecimalPlaces = 1
        Me.FullCtr48E.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.FullCtr48E.Location = New System.Drawing.Point(258, 410)
        Me.FullCtr48E.Maximum = New Decimal(New Integer() {7, 0, 0, 65536})
        Me.FullCtr48E.Name = "FullCtr48E"
        Me.FullCtr48E.ReadOnly = True
        Me.FullCtr48E.ShowTextValue = Nothing
        Me.FullCtr48E.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr48E.TabIndex = 319
        Me.FullCtr48E.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label188
        '
        Me.Label188.AutoEllipsis = True
        Me.Label188.Location = New System.Drawing.Point(177, 372)
        Me.Label188.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label188.Name = "Label188"
        Me.Label188.Size = New System.Drawing.Size(77, 13)
        Me.Label188.TabIndex = 46
        Me.Label188.Tag = "21"
        Me.Label188.Text = "Settore xx"
        '
        'FullCtr47E
        '
        Me.FullCtr47E.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr47E.DecimalPlaces = 1
        Me.FullCtr47E.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.FullCtr47E.Location = New System.Drawing.Point(258, 389)
        Me.FullCtr47E.Maximum = New Decimal(New Integer() {7, 0, 0, 65536})
        Me.FullCtr47E.Name = "FullCtr47E"
        Me.FullCtr47E.ReadOnly = True
        Me.FullCtr47E.ShowTextValue = Nothing
        Me.FullCtr47E.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr47E.TabIndex = 321
        Me.FullCtr47E.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label189
        '
        Me.Label189.AutoEllipsis = True
        Me.Label189.Location = New System.Drawing.Point(177, 351)
        Me.Label189.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label189.Name = "Label189"
        Me.Label189.Size = New System.Drawing.Size(77, 13)
        Me.Label189.TabIndex = 45
        Me.Label189.Tag = "21"
        Me.Label189.Text = "Settore xx"
        '
        'FullCtr46E
        '
        Me.FullCtr46E.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr46E.DecimalPlaces = 1
        Me.FullCtr46E.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.FullCtr46E.Location = New System.Drawing.Point(258, 368)
        Me.FullCtr46E.Maximum = New Decimal(New Integer() {7, 0, 0, 65536})
        Me.FullCtr46E.Name = "FullCtr46E"
        Me.FullCtr46E.ReadOnly = True
        Me.FullCtr46E.ShowTextValue = Nothing
        Me.FullCtr46E.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr46E.TabIndex = 323
        Me.FullCtr46E.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label190
        '
        Me.Label190.AutoEllipsis = True
        Me.Label190.Location = New System.Drawing.Point(177, 330)
        Me.Label190.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label190.Name = "Label190"
        Me.Label190.Size = New System.Drawing.Size(77, 13)
        Me.Label190.TabIndex = 44
        Me.Label190.Tag = "21"
        Me.Label190.Text = "Settore xx"
        '
        'FullCtr45E
        '
        Me.FullCtr45E.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr45E.DecimalPlaces = 1
        Me.FullCtr45E.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.FullCtr45E.Location = New System.Drawing.Point(258, 347)
        Me.FullCtr45E.Maximum = New Decimal(New Integer() {7, 0, 0, 65536})
        Me.FullCtr45E.Name = "FullCtr45E"
        Me.FullCtr45E.ReadOnly = True
        Me.FullCtr45E.ShowTextValue = Nothing
        Me.FullCtr45E.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr45E.TabIndex = 325
        Me.FullCtr45E.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label191
        '
        Me.Label191.AutoEllipsis = True
        Me.Label191.Location = New System.Drawing.Point(177, 309)
        Me.Label191.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label191.Name = "Label191"
        Me.Label191.Size = New System.Drawing.Size(77, 13)
        Me.Label191.TabIndex = 43
        Me.Label191.Tag = "21"
        Me.Label191.Text = "Settore xx"
        '
        'FullCtr44E
        '
        Me.FullCtr44E.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr44E.DecimalPlaces = 1
        Me.FullCtr44E.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.FullCtr44E.Location = New System.Drawing.Point(258, 326)
        Me.FullCtr44E.Maximum = New Decimal(New Integer() {7, 0, 0, 65536})
        Me.FullCtr44E.Name = "FullCtr44E"
        Me.FullCtr44E.ReadOnly = True
        Me.FullCtr44E.ShowTextValue = Nothing
        Me.FullCtr44E.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr44E.TabIndex = 327
        Me.FullCtr44E.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label192
        '
        Me.Label192.AutoEllipsis = True
        Me.Label192.Location = New System.Drawing.Point(177, 288)
        Me.Label192.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label192.Name = "Label192"
        Me.Label192.Size = New System.Drawing.Size(77, 13)
        Me.Label192.TabIndex = 42
        Me.Label192.Tag = "21"
        Me.Label192.Text = "Settore xx"
        '
        'FullCtr43E
        '
        Me.FullCtr43E.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr43E.DecimalPlaces = 1
        Me.FullCtr43E.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.FullCtr43E.Location = New System.Drawing.Point(258, 305)
        Me.FullCtr43E.Maximum = New Decimal(New Integer() {7, 0, 0, 65536})
        Me.FullCtr43E.Name = "FullCtr43E"
        Me.FullCtr43E.ReadOnly = True
        Me.FullCtr43E.ShowTextValue = Nothing
        Me.FullCtr43E.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr43E.TabIndex = 329
        Me.FullCtr43E.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label193
        '
        Me.Label193.AutoEllipsis = True
        Me.Label193.Location = New System.Drawing.Point(177, 267)
        Me.Label193.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label193.Name = "Label193"
        Me.Label193.Size = New System.Drawing.Size(77, 13)
        Me.Label193.TabIndex = 41
        Me.Label193.Tag = "21"
        Me.Label193.Text = "Settore xx"
        '
        'FullCtr42E
        '
        Me.FullCtr42E.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr42E.DecimalPlaces = 1
        Me.FullCtr42E.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.FullCtr42E.Location = New System.Drawing.Point(258, 284)
        Me.FullCtr42E.Maximum = New Decimal(New Integer() {7, 0, 0, 65536})
        Me.FullCtr42E.Name = "FullCtr42E"
        Me.FullCtr42E.ReadOnly = True
        Me.FullCtr42E.ShowTextValue = Nothing
        Me.FullCtr42E.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr42E.TabIndex = 331
        Me.FullCtr42E.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label194
        '
        Me.Label194.AutoEllipsis = True
        Me.Label194.Location = New System.Drawing.Point(177, 246)
        Me.Label194.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label194.Name = "Label194"
        Me.Label194.Size = New System.Drawing.Size(77, 13)
        Me.Label194.TabIndex = 40
        Me.Label194.Tag = "21"
        Me.Label194.Text = "Settore xx"
        '
        'FullCtr41E
        '
        Me.FullCtr41E.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr41E.DecimalPlaces = 1
        Me.FullCtr41E.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.FullCtr41E.Location = New System.Drawing.Point(258, 263)
        Me.FullCtr41E.Maximum = New Decimal(New Integer() {7, 0, 0, 65536})
        Me.FullCtr41E.Name = "FullCtr41E"
        Me.FullCtr41E.ReadOnly = True
        Me.FullCtr41E.ShowTextValue = Nothing
        Me.FullCtr41E.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr41E.TabIndex = 333
        Me.FullCtr41E.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label195
        '
        Me.Label195.AutoEllipsis = True
        Me.Label195.Location = New System.Drawing.Point(177, 435)
        Me.Label195.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label195.Name = "Label195"
        Me.Label195.Size = New System.Drawing.Size(77, 13)
        Me.Label195.TabIndex = 49
        Me.Label195.Tag = "21"
        Me.Label195.Text = "Settore xx"
        '
        'FullCtr40E
        '
        Me.FullCtr40E.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr40E.DecimalPlaces = 1
        Me.FullCtr40E.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.FullCtr40E.Location = New System.Drawing.Point(258, 242)
        Me.FullCtr40E.Maximum = New Decimal(New Integer() {7, 0, 0, 65536})
        Me.FullCtr40E.Name = "FullCtr40E"
        Me.FullCtr40E.ReadOnly = True
        Me.FullCtr40E.ShowTextValue = Nothing
        Me.FullCtr40E.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr40E.TabIndex = 335
        Me.FullCtr40E.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label196
        '
        Me.Label196.AutoEllipsis = True
        Me.Label196.Location = New System.Drawing.Point(177, 184)
        Me.Label196.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label196.Name = "Label196"
        Me.Label196.Size = New System.Drawing.Size(77, 13)
        Me.Label196.TabIndex = 38
        Me.Label196.Tag = "21"
        Me.Label196.Text = "Settore xx"
        '
        'FullCtr59E
        '
        Me.FullCtr59E.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr59E.DecimalPlaces = 1
        Me.FullCtr59E.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.FullCtr59E.Location = New System.Drawing.Point(431, 201)
        Me.FullCtr59E.Maximum = New Decimal(New Integer() {7, 0, 0, 65536})
        Me.FullCtr59E.Name = "FullCtr59E"
        Me.FullCtr59E.ReadOnly = True
        Me.FullCtr59E.ShowTextValue = Nothing
        Me.FullCtr59E.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr59E.TabIndex = 337
        Me.FullCtr59E.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label197
        '
        Me.Label197.AutoEllipsis = True
        Me.Label197.Location = New System.Drawing.Point(177, 163)
        Me.Label197.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label197.Name = "Label197"
        Me.Label197.Size = New System.Drawing.Size(77, 13)
        Me.Label197.TabIndex = 37
        Me.Label197.Tag = "21"
        Me.Label197.Text = "Settore xx"
        '
        'FullCtr58E
        '
        Me.FullCtr58E.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr58E.DecimalPlaces = 1
        Me.FullCtr58E.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.FullCtr58E.Location = New System.Drawing.Point(431, 180)
        Me.FullCtr58E.Maximum = New Decimal(New Integer() {7, 0, 0, 65536})
        Me.FullCtr58E.Name = "FullCtr58E"
        Me.FullCtr58E.ReadOnly = True
        Me.FullCtr58E.ShowTextValue = Nothing
        Me.FullCtr58E.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr58E.TabIndex = 339
        Me.FullCtr58E.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label198
        '
        Me.Label198.AutoEllipsis = True
        Me.Label198.Location = New System.Drawing.Point(177, 142)
        Me.Label198.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label198.Name = "Label198"
        Me.Label198.Size = New System.Drawing.Size(77, 13)
        Me.Label198.TabIndex = 36
        Me.Label198.Tag = "21"
        Me.Label198.Text = "Settore xx"
        '
        'FullCtr57E
        '
        Me.FullCtr57E.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr57E.DecimalPlaces = 1
        Me.FullCtr57E.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.FullCtr57E.Location = New System.Drawing.Point(431, 159)
        Me.FullCtr57E.Maximum = New Decimal(New Integer() {7, 0, 0, 65536})
        Me.FullCtr57E.Name = "FullCtr57E"
        Me.FullCtr57E.ReadOnly = True
        Me.FullCtr57E.ShowTextValue = Nothing
        Me.FullCtr57E.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr57E.TabIndex = 341
        Me.FullCtr57E.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label199
        '
        Me.Label199.AutoEllipsis = True
        Me.Label199.Location = New System.Drawing.Point(177, 121)
        Me.Label199.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label199.Name = "Label199"
        Me.Label199.Size = New System.Drawing.Size(77, 13)
        Me.Label199.TabIndex = 35
        Me.Label199.Tag = "21"
        Me.Label199.Text = "Settore xx"
        '
        'FullCtr56E
        '
        Me.FullCtr56E.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr56E.DecimalPlaces = 1
        Me.FullCtr56E.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.FullCtr56E.Location = New System.Drawing.Point(431, 138)
        Me.FullCtr56E.Maximum = New Decimal(New Integer() {7, 0, 0, 65536})
        Me.FullCtr56E.Name = "FullCtr56E"
        Me.FullCtr56E.ReadOnly = True
        Me.FullCtr56E.ShowTextValue = Nothing
        Me.FullCtr56E.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr56E.TabIndex = 343
        Me.FullCtr56E.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label200
        '
        Me.Label200.AutoEllipsis = True
        Me.Label200.Location = New System.Drawing.Point(177, 100)
        Me.Label200.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label200.Name = "Label200"
        Me.Label200.Size = New System.Drawing.Size(77, 13)
        Me.Label200.TabIndex = 34
        Me.Label200.Tag = "21"
        Me.Label200.Text = "Settore xx"
        '
        'FullCtr55E
        '
        Me.FullCtr55E.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr55E.DecimalPlaces = 1
        Me.FullCtr55E.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.FullCtr55E.Location = New System.Drawing.Point(431, 117)
        Me.FullCtr55E.Maximum = New Decimal(New Integer() {7, 0, 0, 65536})
        Me.FullCtr55E.Name = "FullCtr55E"
        Me.FullCtr55E.ReadOnly = True
        Me.FullCtr55E.ShowTextValue = Nothing
        Me.FullCtr55E.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr55E.TabIndex = 345
        Me.FullCtr55E.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label201
        '
        Me.Label201.AutoEllipsis = True
        Me.Label201.Location = New System.Drawing.Point(177, 79)
        Me.Label201.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label201.Name = "Label201"
        Me.Label201.Size = New System.Drawing.Size(77, 13)
        Me.Label201.TabIndex = 33
        Me.Label201.Tag = "21"
        Me.Label201.Text = "Settore xx"
        '
        'FullCtr54E
        '
        Me.FullCtr54E.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr54E.DecimalPlaces = 1
        Me.FullCtr54E.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.FullCtr54E.Location = New System.Drawing.Point(431, 96)
        Me.FullCtr54E.Maximum = New Decimal(New Integer() {7, 0, 0, 65536})
        Me.FullCtr54E.Name = "FullCtr54E"
        Me.FullCtr54E.ReadOnly = True
        Me.FullCtr54E.ShowTextValue = Nothing
        Me.FullCtr54E.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr54E.TabIndex = 347
        Me.FullCtr54E.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label202
        '
        Me.Label202.AutoEllipsis = True
        Me.Label202.Location = New System.Drawing.Point(177, 58)
        Me.Label202.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label202.Name = "Label202"
        Me.Label202.Size = New System.Drawing.Size(77, 13)
        Me.Label202.TabIndex = 32
        Me.Label202.Tag = "21"
        Me.Label202.Text = "Settore xx"
        '
        'FullCtr53E
        '
        Me.FullCtr53E.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr53E.DecimalPlaces = 1
        Me.FullCtr53E.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.FullCtr53E.Location = New System.Drawing.Point(431, 75)
        Me.FullCtr53E.Maximum = New Decimal(New Integer() {7, 0, 0, 65536})
        Me.FullCtr53E.Name = "FullCtr53E"
        Me.FullCtr53E.ReadOnly = True
        Me.FullCtr53E.ShowTextValue = Nothing
        Me.FullCtr53E.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr53E.TabIndex = 349
        Me.FullCtr53E.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label203
        '
        Me.Label203.AutoEllipsis = True
        Me.Label203.Location = New System.Drawing.Point(177, 37)
        Me.Label203.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label203.Name = "Label203"
        Me.Label203.Size = New System.Drawing.Size(77, 13)
        Me.Label203.TabIndex = 31
        Me.Label203.Tag = "21"
        Me.Label203.Text = "Settore xx"
        '
        'FullCtr52E
        '
        Me.FullCtr52E.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr52E.DecimalPlaces = 1
        Me.FullCtr52E.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.FullCtr52E.Location = New System.Drawing.Point(431, 54)
        Me.FullCtr52E.Maximum = New Decimal(New Integer() {7, 0, 0, 65536})
        Me.FullCtr52E.Name = "FullCtr52E"
        Me.FullCtr52E.ReadOnly = True
        Me.FullCtr52E.ShowTextValue = Nothing
        Me.FullCtr52E.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr52E.TabIndex = 351
        Me.FullCtr52E.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label204
        '
        Me.Label204.AutoEllipsis = True
        Me.Label204.Location = New System.Drawing.Point(177, 16)
        Me.Label204.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label204.Name = "Label204"
        Me.Label204.Size = New System.Drawing.Size(77, 13)
        Me.Label204.TabIndex = 30
        Me.Label204.Tag = "21"
        Me.Label204.Text = "Settore xx"
        '
        'FullCtr51E
        '
        Me.FullCtr51E.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr51E.DecimalPlaces = 1
        Me.FullCtr51E.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.FullCtr51E.Location = New System.Drawing.Point(431, 33)
        Me.FullCtr51E.Maximum = New Decimal(New Integer() {7, 0, 0, 65536})
        Me.FullCtr51E.Name = "FullCtr51E"
        Me.FullCtr51E.ReadOnly = True
        Me.FullCtr51E.ShowTextValue = Nothing
        Me.FullCtr51E.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr51E.TabIndex = 353
        Me.FullCtr51E.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label205
        '
        Me.Label205.AutoEllipsis = True
        Me.Label205.Location = New System.Drawing.Point(177, 205)
        Me.Label205.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label205.Name = "Label205"
        Me.Label205.Size = New System.Drawing.Size(77, 13)
        Me.Label205.TabIndex = 39
        Me.Label205.Tag = "21"
        Me.Label205.Text = "Settore xx"
        '
        'FullCtr50E
        '
        Me.FullCtr50E.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr50E.DecimalPlaces = 1
        Me.FullCtr50E.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.FullCtr50E.Location = New System.Drawing.Point(431, 12)
        Me.FullCtr50E.Maximum = New Decimal(New Integer() {7, 0, 0, 65536})
        Me.FullCtr50E.Name = "FullCtr50E"
        Me.FullCtr50E.ReadOnly = True
        Me.FullCtr50E.ShowTextValue = Nothing
        Me.FullCtr50E.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr50E.TabIndex = 355
        Me.FullCtr50E.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label206
        '
        Me.Label206.AutoEllipsis = True
        Me.Label206.Location = New System.Drawing.Point(7, 414)
        Me.Label206.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label206.Name = "Label206"
        Me.Label206.Size = New System.Drawing.Size(77, 13)
        Me.Label206.TabIndex = 28
        Me.Label206.Tag = "21"
        Me.Label206.Text = "Settore xx"
        '
        'FullCtr69E
        '
        Me.FullCtr69E.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr69E.DecimalPlaces = 1
        Me.FullCtr69E.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.FullCtr69E.Location = New System.Drawing.Point(431, 431)
        Me.FullCtr69E.Maximum = New Decimal(New Integer() {7, 0, 0, 65536})
        Me.FullCtr69E.Name = "FullCtr69E"
        Me.FullCtr69E.ReadOnly = True
        Me.FullCtr69E.ShowTextValue = Nothing
        Me.FullCtr69E.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr69E.TabIndex = 357
        Me.FullCtr69E.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label207
        '
        Me.Label207.AutoEllipsis = True
        Me.Label207.Location = New System.Drawing.Point(7, 393)
        Me.Label207.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label207.Name = "Label207"
        Me.Label207.Size = New System.Drawing.Size(77, 13)
        Me.Label207.TabIndex = 27
        Me.Label207.Tag = "21"
        Me.Label207.Text = "Settore xx"
        '
        'FullCtr68E
        '
        Me.FullCtr68E.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr68E.DecimalPlaces = 1
        Me.FullCtr68E.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.FullCtr68E.Location = New System.Drawing.Point(431, 410)
        Me.FullCtr68E.Maximum = New Decimal(New Integer() {7, 0, 0, 65536})
        Me.FullCtr68E.Name = "FullCtr68E"
        Me.FullCtr68E.ReadOnly = True
        Me.FullCtr68E.ShowTextValue = Nothing
        Me.FullCtr68E.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr68E.TabIndex = 359
        Me.FullCtr68E.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label208
        '
        Me.Label208.AutoEllipsis = True
        Me.Label208.Location = New System.Drawing.Point(7, 372)
        Me.Label208.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label208.Name = "Label208"
        Me.Label208.Size = New System.Drawing.Size(77, 13)
        Me.Label208.TabIndex = 26
        Me.Label208.Tag = "21"
        Me.Label208.Text = "Settore xx"
        '
        'FullCtr67E
        '
        Me.FullCtr67E.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr67E.DecimalPlaces = 1
        Me.FullCtr67E.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.FullCtr67E.Location = New System.Drawing.Point(431, 389)
        Me.FullCtr67E.Maximum = New Decimal(New Integer() {7, 0, 0, 65536})
        Me.FullCtr67E.Name = "FullCtr67E"
        Me.FullCtr67E.ReadOnly = True
        Me.FullCtr67E.ShowTextValue = Nothing
        Me.FullCtr67E.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr67E.TabIndex = 361
        Me.FullCtr67E.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label209
        '
        Me.Label209.AutoEllipsis = True
        Me.Label209.Location = New System.Drawing.Point(7, 351)
        Me.Label209.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label209.Name = "Label209"
        Me.Label209.Size = New System.Drawing.Size(77, 13)
        Me.Label209.TabIndex = 25
        Me.Label209.Tag = "21"
        Me.Label209.Text = "Settore xx"
        '
        'FullCtr66E
        '
        Me.FullCtr66E.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr66E.DecimalPlaces = 1
        Me.FullCtr66E.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.FullCtr66E.Location = New System.Drawing.Point(431, 368)
        Me.FullCtr66E.Maximum = New Decimal(New Integer() {7, 0, 0, 65536})
        Me.FullCtr66E.Name = "FullCtr66E"
        Me.FullCtr66E.ReadOnly = True
        Me.FullCtr66E.ShowTextValue = Nothing
        Me.FullCtr66E.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr66E.TabIndex = 363
        Me.FullCtr66E.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label210
        '
        Me.Label210.AutoEllipsis = True
        Me.Label210.Location = New System.Drawing.Point(7, 330)
        Me.Label210.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label210.Name = "Label210"
        Me.Label210.Size = New System.Drawing.Size(77, 13)
        Me.Label210.TabIndex = 24
        Me.Label210.Tag = "21"
        Me.Label210.Text = "Settore xx"
        '
        'FullCtr65E
        '
        Me.FullCtr65E.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr65E.DecimalPlaces = 1
        Me.FullCtr65E.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.FullCtr65E.Location = New System.Drawing.Point(431, 347)
        Me.FullCtr65E.Maximum = New Decimal(New Integer() {7, 0, 0, 65536})
        Me.FullCtr65E.Name = "FullCtr65E"
        Me.FullCtr65E.ReadOnly = True
        Me.FullCtr65E.ShowTextValue = Nothing
        Me.FullCtr65E.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr65E.TabIndex = 365
        Me.FullCtr65E.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label211
        '
        Me.Label211.AutoEllipsis = True
        Me.Label211.Location = New System.Drawing.Point(7, 309)
        Me.Label211.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label211.Name = "Label211"
        Me.Label211.Size = New System.Drawing.Size(77, 13)
        Me.Label211.TabIndex = 23
        Me.Label211.Tag = "21"
        Me.Label211.Text = "Settore xx"
        '
        'FullCtr64E
        '
        Me.FullCtr64E.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr64E.DecimalPlaces = 1
        Me.FullCtr64E.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.FullCtr64E.Location = New System.Drawing.Point(431, 326)
        Me.FullCtr64E.Maximum = New Decimal(New Integer() {7, 0, 0, 65536})
        Me.FullCtr64E.Name = "FullCtr64E"
        Me.FullCtr64E.ReadOnly = True
        Me.FullCtr64E.ShowTextValue = Nothing
        Me.FullCtr64E.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr64E.TabIndex = 367
        Me.FullCtr64E.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label212
        '
        Me.Label212.AutoEllipsis = True
        Me.Label212.Location = New System.Drawing.Point(7, 288)
        Me.Label212.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label212.Name = "Label212"
        Me.Label212.Size = New System.Drawing.Size(77, 13)
        Me.Label212.TabIndex = 22
        Me.Label212.Tag = "21"
        Me.Label212.Text = "Settore xx"
        '
        'FullCtr63E
        '
        Me.FullCtr63E.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr63E.DecimalPlaces = 1
        Me.FullCtr63E.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.FullCtr63E.Location = New System.Drawing.Point(431, 305)
        Me.FullCtr63E.Maximum = New Decimal(New Integer() {7, 0, 0, 65536})
        Me.FullCtr63E.Name = "FullCtr63E"
        Me.FullCtr63E.ReadOnly = True
        Me.FullCtr63E.ShowTextValue = Nothing
        Me.FullCtr63E.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr63E.TabIndex = 369
        Me.FullCtr63E.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label213
        '
        Me.Label213.AutoEllipsis = True
        Me.Label213.Location = New System.Drawing.Point(7, 267)
        Me.Label213.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label213.Name = "Label213"
        Me.Label213.Size = New System.Drawing.Size(77, 13)
        Me.Label213.TabIndex = 21
        Me.Label213.Tag = "21"
        Me.Label213.Text = "Settore xx"
        '
        'FullCtr62E
        '
        Me.FullCtr62E.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr62E.DecimalPlaces = 1
        Me.FullCtr62E.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.FullCtr62E.Location = New System.Drawing.Point(431, 284)
        Me.FullCtr62E.Maximum = New Decimal(New Integer() {7, 0, 0, 65536})
        Me.FullCtr62E.Name = "FullCtr62E"
        Me.FullCtr62E.ReadOnly = True
        Me.FullCtr62E.ShowTextValue = Nothing
        Me.FullCtr62E.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr62E.TabIndex = 371
        Me.FullCtr62E.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label214
        '
        Me.Label214.AutoEllipsis = True
        Me.Label214.Location = New System.Drawing.Point(7, 246)
        Me.Label214.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label214.Name = "Label214"
        Me.Label214.Size = New System.Drawing.Size(77, 13)
        Me.Label214.TabIndex = 20
        Me.Label214.Tag = "21"
        Me.Label214.Text = "Settore xx"
        '
        'FullCtr61E
        '
        Me.FullCtr61E.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr61E.DecimalPlaces = 1
        Me.FullCtr61E.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.FullCtr61E.Location = New System.Drawing.Point(431, 263)
        Me.FullCtr61E.Maximum = New Decimal(New Integer() {7, 0, 0, 65536})
        Me.FullCtr61E.Name = "FullCtr61E"
        Me.FullCtr61E.ReadOnly = True
        Me.FullCtr61E.ShowTextValue = Nothing
        Me.FullCtr61E.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr61E.TabIndex = 373
        Me.FullCtr61E.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label215
        '
        Me.Label215.AutoEllipsis = True
        Me.Label215.Location = New System.Drawing.Point(7, 435)
        Me.Label215.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label215.Name = "Label215"
        Me.Label215.Size = New System.Drawing.Size(77, 13)
        Me.Label215.TabIndex = 29
        Me.Label215.Tag = "21"
        Me.Label215.Text = "Settore xx"
        '
        'FullCtr60E
        '
        Me.FullCtr60E.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr60E.DecimalPlaces = 1
        Me.FullCtr60E.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.FullCtr60E.Location = New System.Drawing.Point(431, 242)
        Me.FullCtr60E.Maximum = New Decimal(New Integer() {7, 0, 0, 65536})
        Me.FullCtr60E.Name = "FullCtr60E"
        Me.FullCtr60E.ReadOnly = True
        Me.FullCtr60E.ShowTextValue = Nothing
        Me.FullCtr60E.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr60E.TabIndex = 375
        Me.FullCtr60E.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label216
        '
        Me.Label216.AutoEllipsis = True
        Me.Label216.Location = New System.Drawing.Point(7, 184)
        Me.Label216.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label216.Name = "Label216"
        Me.Label216.Size = New System.Drawing.Size(77, 13)
        Me.Label216.TabIndex = 18
        Me.Label216.Tag = "21"
        Me.Label216.Text = "Settore xx"
        '
        'FullCtr79E
        '
        Me.FullCtr79E.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr79E.DecimalPlaces = 1
        Me.FullCtr79E.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.FullCtr79E.Location = New System.Drawing.Point(616, 312)
        Me.FullCtr79E.Maximum = New Decimal(New Integer() {7, 0, 0, 65536})
        Me.FullCtr79E.Name = "FullCtr79E"
        Me.FullCtr79E.ReadOnly = True
        Me.FullCtr79E.ShowTextValue = Nothing
        Me.FullCtr79E.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr79E.TabIndex = 377
        Me.FullCtr79E.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label217
        '
        Me.Label217.AutoEllipsis = True
        Me.Label217.Location = New System.Drawing.Point(7, 163)
        Me.Label217.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label217.Name = "Label217"
        Me.Label217.Size = New System.Drawing.Size(77, 13)
        Me.Label217.TabIndex = 17
        Me.Label217.Tag = "21"
        Me.Label217.Text = "Settore xx"
        '
        'FullCtr78E
        '
        Me.FullCtr78E.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr78E.DecimalPlaces = 1
        Me.FullCtr78E.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.FullCtr78E.Location = New System.Drawing.Point(616, 291)
        Me.FullCtr78E.Maximum = New Decimal(New Integer() {7, 0, 0, 65536})
        Me.FullCtr78E.Name = "FullCtr78E"
        Me.FullCtr78E.ReadOnly = True
        Me.FullCtr78E.ShowTextValue = Nothing
        Me.FullCtr78E.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr78E.TabIndex = 379
        Me.FullCtr78E.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label218
        '
        Me.Label218.AutoEllipsis = True
        Me.Label218.Location = New System.Drawing.Point(7, 142)
        Me.Label218.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label218.Name = "Label218"
        Me.Label218.Size = New System.Drawing.Size(77, 13)
        Me.Label218.TabIndex = 16
        Me.Label218.Tag = "21"
        Me.Label218.Text = "Settore xx"
        '
        'FullCtr77E
        '
        Me.FullCtr77E.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr77E.DecimalPlaces = 1
        Me.FullCtr77E.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.FullCtr77E.Location = New System.Drawing.Point(616, 270)
        Me.FullCtr77E.Maximum = New Decimal(New Integer() {7, 0, 0, 65536})
        Me.FullCtr77E.Name = "FullCtr77E"
        Me.FullCtr77E.ReadOnly = True
        Me.FullCtr77E.ShowTextValue = Nothing
        Me.FullCtr77E.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr77E.TabIndex = 381
        Me.FullCtr77E.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label219
        '
        Me.Label219.AutoEllipsis = True
        Me.Label219.Location = New System.Drawing.Point(7, 121)
        Me.Label219.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label219.Name = "Label219"
        Me.Label219.Size = New System.Drawing.Size(77, 13)
        Me.Label219.TabIndex = 15
        Me.Label219.Tag = "21"
        Me.Label219.Text = "Settore xx"
        '
        'FullCtr76E
        '
        Me.FullCtr76E.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr76E.DecimalPlaces = 1
        Me.FullCtr76E.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.FullCtr76E.Location = New System.Drawing.Point(616, 249)
        Me.FullCtr76E.Maximum = New Decimal(New Integer() {7, 0, 0, 65536})
        Me.FullCtr76E.Name = "FullCtr76E"
        Me.FullCtr76E.ReadOnly = True
        Me.FullCtr76E.ShowTextValue = Nothing
        Me.FullCtr76E.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr76E.TabIndex = 383
        Me.FullCtr76E.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label220
        '
        Me.Label220.AutoEllipsis = True
        Me.Label220.Location = New System.Drawing.Point(7, 100)
        Me.Label220.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label220.Name = "Label220"
        Me.Label220.Size = New System.Drawing.Size(77, 13)
        Me.Label220.TabIndex = 14
        Me.Label220.Tag = "21"
        Me.Label220.Text = "Settore xx"
        '
        'FullCtr75E
        '
        Me.FullCtr75E.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr75E.DecimalPlaces = 1
        Me.FullCtr75E.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.FullCtr75E.Location = New System.Drawing.Point(616, 228)
        Me.FullCtr75E.Maximum = New Decimal(New Integer() {7, 0, 0, 65536})
        Me.FullCtr75E.Name = "FullCtr75E"
        Me.FullCtr75E.ReadOnly = True
        Me.FullCtr75E.ShowTextValue = Nothing
        Me.FullCtr75E.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr75E.TabIndex = 385
        Me.FullCtr75E.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label221
        '
        Me.Label221.AutoEllipsis = True
        Me.Label221.Location = New System.Drawing.Point(7, 79)
        Me.Label221.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label221.Name = "Label221"
        Me.Label221.Size = New System.Drawing.Size(77, 13)
        Me.Label221.TabIndex = 13
        Me.Label221.Tag = "21"
        Me.Label221.Text = "Settore xx"
        '
        'FullCtr74E
        '
        Me.FullCtr74E.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr74E.DecimalPlaces = 1
        Me.FullCtr74E.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.FullCtr74E.Location = New System.Drawing.Point(616, 207)
        Me.FullCtr74E.Maximum = New Decimal(New Integer() {7, 0, 0, 65536})
        Me.FullCtr74E.Name = "FullCtr74E"
        Me.FullCtr74E.ReadOnly = True
        Me.FullCtr74E.ShowTextValue = Nothing
        Me.FullCtr74E.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr74E.TabIndex = 387
        Me.FullCtr74E.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label222
        '
        Me.Label222.AutoEllipsis = True
        Me.Label222.Location = New System.Drawing.Point(7, 58)
        Me.Label222.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label222.Name = "Label222"
        Me.Label222.Size = New System.Drawing.Size(77, 13)
        Me.Label222.TabIndex = 12
        Me.Label222.Tag = "21"
        Me.Label222.Text = "Settore xx"
        '
        'FullCtr73E
        '
        Me.FullCtr73E.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr73E.DecimalPlaces = 1
        Me.FullCtr73E.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.FullCtr73E.Location = New System.Drawing.Point(616, 186)
        Me.FullCtr73E.Maximum = New Decimal(New Integer() {7, 0, 0, 65536})
        Me.FullCtr73E.Name = "FullCtr73E"
        Me.FullCtr73E.ReadOnly = True
        Me.FullCtr73E.ShowTextValue = Nothing
    End Sub
End Class
