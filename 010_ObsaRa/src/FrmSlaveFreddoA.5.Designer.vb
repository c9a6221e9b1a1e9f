Partial Class FrmSlaveFreddoA
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmSlaveFreddoA))
        '
        'FullCtr13s
        '
        Me.FullCtr13s.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label85
        '
        Me.Label85.AutoEllipsis = True
        Me.Label85.AutoSize = True
        Me.Label85.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.Location = New System.Drawing.Point(583, 221)
        Me.Label85.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(30, 24)
        Me.Label85.TabIndex = 462
        Me.Label85.Tag = ""
        Me.Label85.Text = "76"
        '
        'FullCtr12s
        '
        Me.FullCtr12s.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr12s.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FullCtr12s.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FullCtr12s.Location = New System.Drawing.Point(39, 87)
        Me.FullCtr12s.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.FullCtr12s.Name = "FullCtr12s"
        Me.FullCtr12s.ShowTextValue = Nothing
        Me.FullCtr12s.Size = New System.Drawing.Size(50, 29)
        Me.FullCtr12s.TabIndex = 468
        Me.FullCtr12s.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label84
        '
        Me.Label84.AutoEllipsis = True
        Me.Label84.AutoSize = True
        Me.Label84.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.Location = New System.Drawing.Point(583, 254)
        Me.Label84.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(30, 24)
        Me.Label84.TabIndex = 463
        Me.Label84.Tag = ""
        Me.Label84.Text = "77"
        '
        'FullCtr11s
        '
        Me.FullCtr11s.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr11s.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FullCtr11s.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FullCtr11s.Location = New System.Drawing.Point(39, 54)
        Me.FullCtr11s.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.FullCtr11s.Name = "FullCtr11s"
        Me.FullCtr11s.ShowTextValue = Nothing
        Me.FullCtr11s.Size = New System.Drawing.Size(50, 29)
        Me.FullCtr11s.TabIndex = 467
        Me.FullCtr11s.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label83
        '
        Me.Label83.AutoEllipsis = True
        Me.Label83.AutoSize = True
        Me.Label83.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.Location = New System.Drawing.Point(583, 287)
        Me.Label83.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(30, 24)
        Me.Label83.TabIndex = 464
        Me.Label83.Tag = ""
        Me.Label83.Text = "78"
        '
        'FullCtr10s
        '
        Me.FullCtr10s.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr10s.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FullCtr10s.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FullCtr10s.Location = New System.Drawing.Point(39, 21)
        Me.FullCtr10s.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.FullCtr10s.Name = "FullCtr10s"
        Me.FullCtr10s.ShowTextValue = Nothing
        Me.FullCtr10s.Size = New System.Drawing.Size(50, 29)
        Me.FullCtr10s.TabIndex = 466
        Me.FullCtr10s.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button1
        '
        Me.Button1.BackgroundImage = CType(resources.GetObject("Button1.BackgroundImage"), System.Drawing.Image)
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Black
        Me.Button1.Location = New System.Drawing.Point(311, 385)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(84, 59)
        Me.Button1.TabIndex = 213
        Me.Button1.Text = "RESET"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button1.UseVisualStyleBackColor = True
        '
        'FullCtr81s
        '
        Me.FullCtr81s.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr81s.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FullCtr81s.Location = New System.Drawing.Point(529, 400)
        Me.FullCtr81s.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.FullCtr81s.Name = "FullCtr81s"
        Me.FullCtr81s.ShowTextValue = Nothing
        Me.FullCtr81s.Size = New System.Drawing.Size(50, 29)
        Me.FullCtr81s.TabIndex = 538
        Me.FullCtr81s.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FullCtr80s
        '
        Me.FullCtr80s.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr80s.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FullCtr80s.Location = New System.Drawing.Point(145, 400)
        Me.FullCtr80s.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.FullCtr80s.Name = "FullCtr80s"
        Me.FullCtr80s.ShowTextValue = Nothing
        Me.FullCtr80s.Size = New System.Drawing.Size(50, 29)
        Me.FullCtr80s.TabIndex = 537
        Me.FullCtr80s.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.GroupBox7)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(699, 466)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Tag = "25"
        Me.TabPage4.Text = "Extratempi settore"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Label155)
        Me.GroupBox7.Controls.Add(Me.Label156)
        Me.GroupBox7.Controls.Add(Me.FullCtr10E)
        Me.GroupBox7.Controls.Add(Me.Label157)
        Me.GroupBox7.Controls.Add(Me.FullCtr11E)
        Me.GroupBox7.Controls.Add(Me.Label158)
        Me.GroupBox7.Controls.Add(Me.FullCtr12E)
        Me.GroupBox7.Controls.Add(Me.Label159)
        Me.GroupBox7.Controls.Add(Me.FullCtr13E)
        Me.GroupBox7.Controls.Add(Me.Label160)
        Me.GroupBox7.Controls.Add(Me.FullCtr14E)
        Me.GroupBox7.Controls.Add(Me.Label161)
        Me.GroupBox7.Controls.Add(Me.FullCtr15E)
        Me.GroupBox7.Controls.Add(Me.Label162)
        Me.GroupBox7.Controls.Add(Me.FullCtr16E)
        Me.GroupBox7.Controls.Add(Me.Label163)
        Me.GroupBox7.Controls.Add(Me.FullCtr17E)
        Me.GroupBox7.Controls.Add(Me.Label164)
        Me.GroupBox7.Controls.Add(Me.FullCtr18E)
        Me.GroupBox7.Controls.Add(Me.Label165)
        Me.GroupBox7.Controls.Add(Me.FullCtr19E)
        Me.GroupBox7.Controls.Add(Me.Label166)
        Me.GroupBox7.Controls.Add(Me.FullCtr29E)
        Me.GroupBox7.Controls.Add(Me.Label167)
        Me.GroupBox7.Controls.Add(Me.FullCtr28E)
        Me.GroupBox7.Controls.Add(Me.Label168)
        Me.GroupBox7.Controls.Add(Me.FullCtr27E)
        Me.GroupBox7.Controls.Add(Me.Label169)
        Me.GroupBox7.Controls.Add(Me.FullCtr26E)
        Me.GroupBox7.Controls.Add(Me.Label170)
        Me.GroupBox7.Controls.Add(Me.FullCtr25E)
        Me.GroupBox7.Controls.Add(Me.Label171)
        Me.GroupBox7.Controls.Add(Me.FullCtr24E)
        Me.GroupBox7.Controls.Add(Me.Label172)
        Me.GroupBox7.Controls.Add(Me.FullCtr23E)
        Me.GroupBox7.Controls.Add(Me.Label173)
        Me.GroupBox7.Controls.Add(Me.FullCtr22E)
        Me.GroupBox7.Controls.Add(Me.Label174)
        Me.GroupBox7.Controls.Add(Me.FullCtr21E)
        Me.GroupBox7.Controls.Add(Me.Label175)
        Me.GroupBox7.Controls.Add(Me.FullCtr20E)
        Me.GroupBox7.Controls.Add(Me.Label176)
        Me.GroupBox7.Controls.Add(Me.FullCtr39E)
        Me.GroupBox7.Controls.Add(Me.Label177)
        Me.GroupBox7.Controls.Add(Me.FullCtr38E)
        Me.GroupBox7.Controls.Add(Me.Label178)
        Me.GroupBox7.Controls.Add(Me.FullCtr37E)
        Me.GroupBox7.Controls.Add(Me.Label179)
        Me.GroupBox7.Controls.Add(Me.FullCtr36E)
        Me.GroupBox7.Controls.Add(Me.Label180)
        Me.GroupBox7.Controls.Add(Me.FullCtr35E)
        Me.GroupBox7.Controls.Add(Me.Label181)
        Me.GroupBox7.Controls.Add(Me.FullCtr34E)
        Me.GroupBox7.Controls.Add(Me.Label182)
        Me.GroupBox7.Controls.Add(Me.FullCtr33E)
        Me.GroupBox7.Controls.Add(Me.Label183)
        Me.GroupBox7.Controls.Add(Me.FullCtr32E)
        Me.GroupBox7.Controls.Add(Me.Label184)
        Me.GroupBox7.Controls.Add(Me.FullCtr31E)
        Me.GroupBox7.Controls.Add(Me.Label185)
        Me.GroupBox7.Controls.Add(Me.FullCtr30E)
        Me.GroupBox7.Controls.Add(Me.Label186)
        Me.GroupBox7.Controls.Add(Me.FullCtr49E)
        Me.GroupBox7.Controls.Add(Me.Label187)
        Me.GroupBox7.Controls.Add(Me.FullCtr48E)
        Me.GroupBox7.Controls.Add(Me.Label188)
        Me.GroupBox7.Controls.Add(Me.FullCtr47E)
        Me.GroupBox7.Controls.Add(Me.Label189)
        Me.GroupBox7.Controls.Add(Me.FullCtr46E)
        Me.GroupBox7.Controls.Add(Me.Label190)
        Me.GroupBox7.Controls.Add(Me.FullCtr45E)
        Me.GroupBox7.Controls.Add(Me.Label191)
        Me.GroupBox7.Controls.Add(Me.FullCtr44E)
        Me.GroupBox7.Controls.Add(Me.Label192)
        Me.GroupBox7.Controls.Add(Me.FullCtr43E)
        Me.GroupBox7.Controls.Add(Me.Label193)
        Me.GroupBox7.Controls.Add(Me.FullCtr42E)
        Me.GroupBox7.Controls.Add(Me.Label194)
        Me.GroupBox7.Controls.Add(Me.FullCtr41E)
        Me.GroupBox7.Controls.Add(Me.Label195)
        Me.GroupBox7.Controls.Add(Me.FullCtr40E)
        Me.GroupBox7.Controls.Add(Me.Label196)
        Me.GroupBox7.Controls.Add(Me.FullCtr59E)
        Me.GroupBox7.Controls.Add(Me.Label197)
        Me.GroupBox7.Controls.Add(Me.FullCtr58E)
        Me.GroupBox7.Controls.Add(Me.Label198)
        Me.GroupBox7.Controls.Add(Me.FullCtr57E)
        Me.GroupBox7.Controls.Add(Me.Label199)
        Me.GroupBox7.Controls.Add(Me.FullCtr56E)
        Me.GroupBox7.Controls.Add(Me.Label200)
        Me.GroupBox7.Controls.Add(Me.FullCtr55E)
        Me.GroupBox7.Controls.Add(Me.Label201)
        Me.GroupBox7.Controls.Add(Me.FullCtr54E)
        Me.GroupBox7.Controls.Add(Me.Label202)
        Me.GroupBox7.Controls.Add(Me.FullCtr53E)
        Me.GroupBox7.Controls.Add(Me.Label203)
        Me.GroupBox7.Controls.Add(Me.FullCtr52E)
        Me.GroupBox7.Controls.Add(Me.Label204)
        Me.GroupBox7.Controls.Add(Me.FullCtr51E)
        Me.GroupBox7.Controls.Add(Me.Label205)
        Me.GroupBox7.Controls.Add(Me.FullCtr50E)
        Me.GroupBox7.Controls.Add(Me.Label206)
        Me.GroupBox7.Controls.Add(Me.FullCtr69E)
        Me.GroupBox7.Controls.Add(Me.Label207)
        Me.GroupBox7.Controls.Add(Me.FullCtr68E)
        Me.GroupBox7.Controls.Add(Me.Label208)
        Me.GroupBox7.Controls.Add(Me.FullCtr67E)
        Me.GroupBox7.Controls.Add(Me.Label209)
        Me.GroupBox7.Controls.Add(Me.FullCtr66E)
        Me.GroupBox7.Controls.Add(Me.Label210)
        Me.GroupBox7.Controls.Add(Me.FullCtr65E)
        Me.GroupBox7.Controls.Add(Me.Label211)
        Me.GroupBox7.Controls.Add(Me.FullCtr64E)
        Me.GroupBox7.Controls.Add(Me.Label212)
        Me.GroupBox7.Controls.Add(Me.FullCtr63E)
        Me.GroupBox7.Controls.Add(Me.Label213)
        Me.GroupBox7.Controls.Add(Me.FullCtr62E)
        Me.GroupBox7.Controls.Add(Me.Label214)
        Me.GroupBox7.Controls.Add(Me.FullCtr61E)
        Me.GroupBox7.Controls.Add(Me.Label215)
        Me.GroupBox7.Controls.Add(Me.FullCtr60E)
        Me.GroupBox7.Controls.Add(Me.Label216)
        Me.GroupBox7.Controls.Add(Me.FullCtr79E)
        Me.GroupBox7.Controls.Add(Me.Label217)
        Me.GroupBox7.Controls.Add(Me.FullCtr78E)
        Me.GroupBox7.Controls.Add(Me.Label218)
        Me.GroupBox7.Controls.Add(Me.FullCtr77E)
        Me.GroupBox7.Controls.Add(Me.Label219)
        Me.GroupBox7.Controls.Add(Me.FullCtr76E)
        Me.GroupBox7.Controls.Add(Me.Label220)
        Me.GroupBox7.Controls.Add(Me.FullCtr75E)
        Me.GroupBox7.Controls.Add(Me.Label221)
        Me.GroupBox7.Controls.Add(Me.FullCtr74E)
        Me.GroupBox7.Controls.Add(Me.Label222)
        Me.GroupBox7.Controls.Add(Me.FullCtr73E)
        Me.GroupBox7.Controls.Add(Me.Label223)
        Me.GroupBox7.Controls.Add(Me.FullCtr72E)
        Me.GroupBox7.Controls.Add(Me.FullCtr71E)
        Me.GroupBox7.Controls.Add(Me.Label224)
        Me.GroupBox7.Controls.Add(Me.FullCtr70E)
        Me.GroupBox7.Location = New System.Drawing.Point(8, 1)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(682, 457)
        Me.GroupBox7.TabIndex = 397
        Me.GroupBox7.TabStop = False
        '
        'Label155
        '
        Me.Label155.AutoEllipsis = True
        Me.Label155.Location = New System.Drawing.Point(7, 16)
        Me.Label155.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(77, 13)
        Me.Label155.TabIndex = 10
        Me.Label155.Tag = "21"
        Me.Label155.Text = "Settore xx"
        '
        'Label156
        '
        Me.Label156.AutoEllipsis = True
        Me.Label156.Location = New System.Drawing.Point(535, 295)
        Me.Label156.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(77, 13)
        Me.Label156.TabIndex = 78
        Me.Label156.Tag = "21"
        Me.Label156.Text = "Settore xx"
        '
        'FullCtr10E
        '
        Me.FullCtr10E.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr10E.DecimalPlaces = 1
        Me.FullCtr10E.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.FullCtr10E.Location = New System.Drawing.Point(88, 12)
        Me.FullCtr10E.Maximum = New Decimal(New Integer() {7, 0, 0, 65536})
        Me.FullCtr10E.Name = "FullCtr10E"
        Me.FullCtr10E.ReadOnly = True
        Me.FullCtr10E.ShowTextValue = Nothing
        Me.FullCtr10E.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr10E.TabIndex = 257
        Me.FullCtr10E.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label157
        '
        Me.Label157.AutoEllipsis = True
        Me.Label157.Location = New System.Drawing.Point(535, 274)
        Me.Label157.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(77, 13)
        Me.Label157.TabIndex = 77
        Me.Label157.Tag = "21"
        Me.Label157.Text = "Settore xx"
        '
        'FullCtr11E
        '
        Me.FullCtr11E.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr11E.DecimalPlaces = 1
        Me.FullCtr11E.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.FullCtr11E.Location = New System.Drawing.Point(88, 33)
        Me.FullCtr11E.Maximum = New Decimal(New Integer() {7, 0, 0, 65536})
        Me.FullCtr11E.Name = "FullCtr11E"
        Me.FullCtr11E.ReadOnly = True
        Me.FullCtr11E.ShowTextValue = Nothing
        Me.FullCtr11E.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr11E.TabIndex = 259
        Me.FullCtr11E.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label158
        '
        Me.Label158.AutoEllipsis = True
        Me.Label158.Location = New System.Drawing.Point(535, 253)
        Me.Label158.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(77, 13)
        Me.Label158.TabIndex = 76
        Me.Label158.Tag = "21"
        Me.Label158.Text = "Settore xx"
        '
        'FullCtr12E
        '
        Me.FullCtr12E.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr12E.DecimalPlaces = 1
        Me.FullCtr12E.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.FullCtr12E.Location = New System.Drawing.Point(88, 54)
        Me.FullCtr12E.Maximum = New Decimal(New Integer() {7, 0, 0, 65536})
        Me.FullCtr12E.Name = "FullCtr12E"
        Me.FullCtr12E.ReadOnly = True
        Me.FullCtr12E.ShowTextValue = Nothing
        Me.FullCtr12E.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr12E.TabIndex = 261
        Me.FullCtr12E.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label159
        '
        Me.Label159.AutoEllipsis = True
        Me.Label159.Location = New System.Drawing.Point(535, 232)
        Me.Label159.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(77, 13)
        Me.Label159.TabIndex = 75
        Me.Label159.Tag = "21"
        Me.Label159.Text = "Settore xx"
        '
        'FullCtr13E
        '
        Me.FullCtr13E.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr13E.DecimalPlaces = 1
        Me.FullCtr13E.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.FullCtr13E.Location = New System.Drawing.Point(88, 75)
        Me.FullCtr13E.Maximum = New Decimal(New Integer() {7, 0, 0, 65536})
        Me.FullCtr13E.Name = "FullCtr13E"
        Me.FullCtr13E.ReadOnly = True
        Me.FullCtr13E.ShowTextValue = Nothing
        Me.FullCtr13E.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr13E.TabIndex = 263
        Me.FullCtr13E.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label160
        '
        Me.Label160.AutoEllipsis = True
        Me.Label160.Location = New System.Drawing.Point(535, 211)
        Me.Label160.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(77, 13)
        Me.Label160.TabIndex = 74
        Me.Label160.Tag = "21"
        Me.Label160.Text = "Settore xx"
        '
        'FullCtr14E
        '
        Me.FullCtr14E.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr14E.DecimalPlaces = 1
        Me.FullCtr14E.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.FullCtr14E.Location = New System.Drawing.Point(88, 96)
        Me.FullCtr14E.Maximum = New Decimal(New Integer() {7, 0, 0, 65536})
        Me.FullCtr14E.Name = "FullCtr14E"
        Me.FullCtr14E.ReadOnly = True
        Me.FullCtr14E.ShowTextValue = Nothing
        Me.FullCtr14E.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr14E.TabIndex = 265
        Me.FullCtr14E.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label161
        '
        Me.Label161.AutoEllipsis = True
        Me.Label161.Location = New System.Drawing.Point(535, 190)
        Me.Label161.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(77, 13)
        Me.Label161.TabIndex = 73
        Me.Label161.Tag = "21"
        Me.Label161.Text = "Settore xx"
        '
        'FullCtr15E
        '
        Me.FullCtr15E.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr15E.DecimalPlaces = 1
        Me.FullCtr15E.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.FullCtr15E.Location = New System.Drawing.Point(88, 117)
        Me.FullCtr15E.Maximum = New Decimal(New Integer() {7, 0, 0, 65536})
        Me.FullCtr15E.Name = "FullCtr15E"
        Me.FullCtr15E.ReadOnly = True
        Me.FullCtr15E.ShowTextValue = Nothing
        Me.FullCtr15E.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr15E.TabIndex = 267
        Me.FullCtr15E.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label162
        '
        Me.Label162.AutoEllipsis = True
        Me.Label162.Location = New System.Drawing.Point(535, 169)
        Me.Label162.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(77, 13)
        Me.Label162.TabIndex = 72
        Me.Label162.Tag = "21"
        Me.Label162.Text = "Settore xx"
        '
        'FullCtr16E
        '
        Me.FullCtr16E.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr16E.DecimalPlaces = 1
        Me.FullCtr16E.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.FullCtr16E.Location = New System.Drawing.Point(88, 138)
        Me.FullCtr16E.Maximum = New Decimal(New Integer() {7, 0, 0, 65536})
        Me.FullCtr16E.Name = "FullCtr16E"
        Me.FullCtr16E.ReadOnly = True
        Me.FullCtr16E.ShowTextValue = Nothing
        Me.FullCtr16E.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr16E.TabIndex = 269
        Me.FullCtr16E.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label163
        '
        Me.Label163.AutoEllipsis = True
        Me.Label163.Location = New System.Drawing.Point(535, 148)
        Me.Label163.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(77, 13)
        Me.Label163.TabIndex = 71
        Me.Label163.Tag = "21"
        Me.Label163.Text = "Settore xx"
        '
        'FullCtr17E
        '
        Me.FullCtr17E.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr17E.DecimalPlaces = 1
        Me.FullCtr17E.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.FullCtr17E.Location = New System.Drawing.Point(88, 159)
        Me.FullCtr17E.Maximum = New Decimal(New Integer() {7, 0, 0, 65536})
        Me.FullCtr17E.Name = "FullCtr17E"
        Me.FullCtr17E.ReadOnly = True
        Me.FullCtr17E.ShowTextValue = Nothing
        Me.FullCtr17E.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr17E.TabIndex = 271
        Me.FullCtr17E.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label164
        '
        Me.Label164.AutoEllipsis = True
        Me.Label164.Location = New System.Drawing.Point(535, 127)
        Me.Label164.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(77, 13)
        Me.Label164.TabIndex = 70
        Me.Label164.Tag = "21"
        Me.Label164.Text = "Settore xx"
        '
        'FullCtr18E
        '
        Me.FullCtr18E.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr18E.DecimalPlaces = 1
        Me.FullCtr18E.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.FullCtr18E.Location = New System.Drawing.Point(88, 180)
        Me.FullCtr18E.Maximum = New Decimal(New Integer() {7, 0, 0, 65536})
        Me.FullCtr18E.Name = "FullCtr18E"
        Me.FullCtr18E.ReadOnly = True
        Me.FullCtr18E.ShowTextValue = Nothing
        Me.FullCtr18E.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr18E.TabIndex = 273
        Me.FullCtr18E.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label165
        '
        Me.Label165.AutoEllipsis = True
        Me.Label165.Location = New System.Drawing.Point(535, 316)
        Me.Label165.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(77, 13)
        Me.Label165.TabIndex = 79
        Me.Label165.Tag = "21"
        Me.Label165.Text = "Settore xx"
        '
        'FullCtr19E
        '
        Me.FullCtr19E.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr19E.DecimalPlaces = 1
        Me.FullCtr19E.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.FullCtr19E.Location = New System.Drawing.Point(88, 201)
        Me.FullCtr19E.Maximum = New Decimal(New Integer() {7, 0, 0, 65536})
        Me.FullCtr19E.Name = "FullCtr19E"
        Me.FullCtr19E.ReadOnly = True
        Me.FullCtr19E.ShowTextValue = Nothing
        Me.FullCtr19E.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr19E.TabIndex = 275
        Me.FullCtr19E.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label166
        '
        Me.Label166.AutoEllipsis = True
        Me.Label166.Location = New System.Drawing.Point(350, 414)
        Me.Label166.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(77, 13)
        Me.Label166.TabIndex = 68
        Me.Label166.Tag = "21"
        Me.Label166.Text = "Settore xx"
        '
        'FullCtr29E
        '
        Me.FullCtr29E.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr29E.DecimalPlaces = 1
        Me.FullCtr29E.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.FullCtr29E.Location = New System.Drawing.Point(88, 431)
        Me.FullCtr29E.Maximum = New Decimal(New Integer() {7, 0, 0, 65536})
        Me.FullCtr29E.Name = "FullCtr29E"
        Me.FullCtr29E.ReadOnly = True
        Me.FullCtr29E.ShowTextValue = Nothing
        Me.FullCtr29E.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr29E.TabIndex = 277
        Me.FullCtr29E.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label167
        '
        Me.Label167.AutoEllipsis = True
        Me.Label167.Location = New System.Drawing.Point(350, 393)
        Me.Label167.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(77, 13)
        Me.Label167.TabIndex = 67
        Me.Label167.Tag = "21"
        Me.Label167.Text = "Settore xx"
        '
        'FullCtr28E
        '
        Me.FullCtr28E.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr28E.DecimalPlaces = 1
        Me.FullCtr28E.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.FullCtr28E.Location = New System.Drawing.Point(88, 410)
        Me.FullCtr28E.Maximum = New Decimal(New Integer() {7, 0, 0, 65536})
        Me.FullCtr28E.Name = "FullCtr28E"
        Me.FullCtr28E.ReadOnly = True
        Me.FullCtr28E.ShowTextValue = Nothing
        Me.FullCtr28E.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr28E.TabIndex = 279
        Me.FullCtr28E.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label168
        '
        Me.Label168.AutoEllipsis = True
        Me.Label168.Location = New System.Drawing.Point(350, 372)
        Me.Label168.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(77, 13)
        Me.Label168.TabIndex = 66
        Me.Label168.Tag = "21"
        Me.Label168.Text = "Settore xx"
        '
        'FullCtr27E
        '
        Me.FullCtr27E.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr27E.DecimalPlaces = 1
        Me.FullCtr27E.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.FullCtr27E.Location = New System.Drawing.Point(88, 389)
        Me.FullCtr27E.Maximum = New Decimal(New Integer() {7, 0, 0, 65536})
        Me.FullCtr27E.Name = "FullCtr27E"
        Me.FullCtr27E.ReadOnly = True
        Me.FullCtr27E.ShowTextValue = Nothing
        Me.FullCtr27E.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr27E.TabIndex = 281
        Me.FullCtr27E.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label169
        '
        Me.Label169.AutoEllipsis = True
        Me.Label169.Location = New System.Drawing.Point(350, 351)
        Me.Label169.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(77, 13)
        Me.Label169.TabIndex = 65
        Me.Label169.Tag = "21"
        Me.Label169.Text = "Settore xx"
        '
        'FullCtr26E
        '
        Me.FullCtr26E.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr26E.DecimalPlaces = 1
        Me.FullCtr26E.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.FullCtr26E.Location = New System.Drawing.Point(88, 368)
        Me.FullCtr26E.Maximum = New Decimal(New Integer() {7, 0, 0, 65536})
        Me.FullCtr26E.Name = "FullCtr26E"
        Me.FullCtr26E.ReadOnly = True
        Me.FullCtr26E.ShowTextValue = Nothing
        Me.FullCtr26E.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr26E.TabIndex = 283
        Me.FullCtr26E.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label170
        '
        Me.Label170.AutoEllipsis = True
        Me.Label170.Location = New System.Drawing.Point(350, 330)
        Me.Label170.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(77, 13)
        Me.Label170.TabIndex = 64
        Me.Label170.Tag = "21"
        Me.Label170.Text = "Settore xx"
        '
        'FullCtr25E
        '
        Me.FullCtr25E.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr25E.DecimalPlaces = 1
        Me.FullCtr25E.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.FullCtr25E.Location = New System.Drawing.Point(88, 347)
        Me.FullCtr25E.Maximum = New Decimal(New Integer() {7, 0, 0, 65536})
        Me.FullCtr25E.Name = "FullCtr25E"
        Me.FullCtr25E.ReadOnly = True
        Me.FullCtr25E.ShowTextValue = Nothing
        Me.FullCtr25E.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr25E.TabIndex = 285
        Me.FullCtr25E.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label171
        '
        Me.Label171.AutoEllipsis = True
        Me.Label171.Location = New System.Drawing.Point(350, 309)
        Me.Label171.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(77, 13)
        Me.Label171.TabIndex = 63
        Me.Label171.Tag = "21"
        Me.Label171.Text = "Settore xx"
        '
        'FullCtr24E
        '
        Me.FullCtr24E.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr24E.DecimalPlaces = 1
        Me.FullCtr24E.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.FullCtr24E.Location = New System.Drawing.Point(88, 326)
        Me.FullCtr24E.Maximum = New Decimal(New Integer() {7, 0, 0, 65536})
        Me.FullCtr24E.Name = "FullCtr24E"
        Me.FullCtr24E.ReadOnly = True
        Me.FullCtr24E.ShowTextValue = Nothing
        Me.FullCtr24E.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr24E.TabIndex = 287
        Me.FullCtr24E.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label172
        '
        Me.Label172.AutoEllipsis = True
        Me.Label172.Location = New System.Drawing.Point(350, 288)
        Me.Label172.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(77, 13)
        Me.Label172.TabIndex = 62
        Me.Label172.Tag = "21"
        Me.Label172.Text = "Settore xx"
        '
        'FullCtr23E
        '
        Me.FullCtr23E.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr23E.DecimalPlaces = 1
        Me.FullCtr23E.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.FullCtr23E.Location = New System.Drawing.Point(88, 305)
        Me.FullCtr23E.Maximum = New Decimal(New Integer() {7, 0, 0, 65536})
        Me.FullCtr23E.Name = "FullCtr23E"
        Me.FullCtr23E.ReadOnly = True
        Me.FullCtr23E.ShowTextValue = Nothing
        Me.FullCtr23E.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr23E.TabIndex = 289
        Me.FullCtr23E.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label173
        '
        Me.Label173.AutoEllipsis = True
        Me.Label173.Location = New System.Drawing.Point(350, 267)
        Me.Label173.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label173.Name = "Label173"
        Me.Label173.Size = New System.Drawing.Size(77, 13)
        Me.Label173.TabIndex = 61
        Me.Label173.Tag = "21"
        Me.Label173.Text = "Settore xx"
        '
        'FullCtr22E
        '
        Me.FullCtr22E.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr22E.DecimalPlaces = 1
        Me.FullCtr22E.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.FullCtr22E.Location = New System.Drawing.Point(88, 284)
        Me.FullCtr22E.Maximum = New Decimal(New Integer() {7, 0, 0, 65536})
        Me.FullCtr22E.Name = "FullCtr22E"
        Me.FullCtr22E.ReadOnly = True
        Me.FullCtr22E.ShowTextValue = Nothing
        Me.FullCtr22E.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr22E.TabIndex = 291
        Me.FullCtr22E.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label174
        '
        Me.Label174.AutoEllipsis = True
        Me.Label174.Location = New System.Drawing.Point(350, 246)
        Me.Label174.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(77, 13)
        Me.Label174.TabIndex = 60
        Me.Label174.Tag = "21"
        Me.Label174.Text = "Settore xx"
        '
        'FullCtr21E
        '
        Me.FullCtr21E.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr21E.DecimalPlaces = 1
        Me.FullCtr21E.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.FullCtr21E.Location = New System.Drawing.Point(88, 263)
        Me.FullCtr21E.Maximum = New Decimal(New Integer() {7, 0, 0, 65536})
        Me.FullCtr21E.Name = "FullCtr21E"
        Me.FullCtr21E.ReadOnly = True
        Me.FullCtr21E.ShowTextValue = Nothing
        Me.FullCtr21E.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr21E.TabIndex = 293
        Me.FullCtr21E.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label175
        '
        Me.Label175.AutoEllipsis = True
        Me.Label175.Location = New System.Drawing.Point(350, 435)
        Me.Label175.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label175.Name = "Label175"
        Me.Label175.Size = New System.Drawing.Size(77, 13)
        Me.Label175.TabIndex = 69
        Me.Label175.Tag = "21"
        Me.Label175.Text = "Settore xx"
        '
        'FullCtr20E
        '
        Me.FullCtr20E.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr20E.DecimalPlaces = 1
        Me.FullCtr20E.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.FullCtr20E.Location = New System.Drawing.Point(88, 242)
        Me.FullCtr20E.Maximum = New Decimal(New Integer() {7, 0, 0, 65536})
        Me.FullCtr20E.Name = "FullCtr20E"
        Me.FullCtr20E.ReadOnly = True
        Me.FullCtr20E.ShowTextValue = Nothing
        Me.FullCtr20E.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr20E.TabIndex = 295
        Me.FullCtr20E.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label176
        '
        Me.Label176.AutoEllipsis = True
        Me.Label176.Location = New System.Drawing.Point(350, 184)
        Me.Label176.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label176.Name = "Label176"
        Me.Label176.Size = New System.Drawing.Size(77, 13)
        Me.Label176.TabIndex = 58
        Me.Label176.Tag = "21"
        Me.Label176.Text = "Settore xx"
        '
        'FullCtr39E
        '
        Me.FullCtr39E.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr39E.DecimalPlaces = 1
        Me.FullCtr39E.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.FullCtr39E.Location = New System.Drawing.Point(258, 201)
        Me.FullCtr39E.Maximum = New Decimal(New Integer() {7, 0, 0, 65536})
        Me.FullCtr39E.Name = "FullCtr39E"
        Me.FullCtr39E.ReadOnly = True
        Me.FullCtr39E.ShowTextValue = Nothing
        Me.FullCtr39E.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr39E.TabIndex = 297
        Me.FullCtr39E.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label177
        '
        Me.Label177.AutoEllipsis = True
        Me.Label177.Location = New System.Drawing.Point(350, 163)
        Me.Label177.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label177.Name = "Label177"
        Me.Label177.Size = New System.Drawing.Size(77, 13)
        Me.Label177.TabIndex = 57
        Me.Label177.Tag = "21"
        Me.Label177.Text = "Settore xx"
        '
        'FullCtr38E
        '
        Me.FullCtr38E.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr38E.DecimalPlaces = 1
        Me.FullCtr38E.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.FullCtr38E.Location = New System.Drawing.Point(258, 180)
        Me.FullCtr38E.Maximum = New Decimal(New Integer() {7, 0, 0, 65536})
        Me.FullCtr38E.Name = "FullCtr38E"
        Me.FullCtr38E.ReadOnly = True
        Me.FullCtr38E.ShowTextValue = Nothing
        Me.FullCtr38E.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr38E.TabIndex = 299
        Me.FullCtr38E.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label178
        '
        Me.Label178.AutoEllipsis = True
        Me.Label178.Location = New System.Drawing.Point(350, 142)
        Me.Label178.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label178.Name = "Label178"
        Me.Label178.Size = New System.Drawing.Size(77, 13)
        Me.Label178.TabIndex = 56
        Me.Label178.Tag = "21"
        Me.Label178.Text = "Settore xx"
        '
        'FullCtr37E
        '
        Me.FullCtr37E.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr37E.DecimalPlaces = 1
        Me.FullCtr37E.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.FullCtr37E.Location = New System.Drawing.Point(258, 159)
        Me.FullCtr37E.Maximum = New Decimal(New Integer() {7, 0, 0, 65536})
        Me.FullCtr37E.Name = "FullCtr37E"
        Me.FullCtr37E.ReadOnly = True
        Me.FullCtr37E.ShowTextValue = Nothing
        Me.FullCtr37E.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr37E.TabIndex = 301
        Me.FullCtr37E.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label179
        '
        Me.Label179.AutoEllipsis = True
        Me.Label179.Location = New System.Drawing.Point(350, 121)
        Me.Label179.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label179.Name = "Label179"
        Me.Label179.Size = New System.Drawing.Size(77, 13)
        Me.Label179.TabIndex = 55
        Me.Label179.Tag = "21"
        Me.Label179.Text = "Settore xx"
        '
        'FullCtr36E
        '
        Me.FullCtr36E.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr36E.DecimalPlaces = 1
        Me.FullCtr36E.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.FullCtr36E.Location = New System.Drawing.Point(258, 138)
        Me.FullCtr36E.Maximum = New Decimal(New Integer() {7, 0, 0, 65536})
        Me.FullCtr36E.Name = "FullCtr36E"
        Me.FullCtr36E.ReadOnly = True
        Me.FullCtr36E.ShowTextValue = Nothing
        Me.FullCtr36E.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr36E.TabIndex = 303
        Me.FullCtr36E.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label180
        '
        Me.Label180.AutoEllipsis = True
        Me.Label180.Location = New System.Drawing.Point(350, 100)
        Me.Label180.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label180.Name = "Label180"
        Me.Label180.Size = New System.Drawing.Size(77, 13)
        Me.Label180.TabIndex = 54
        Me.Label180.Tag = "21"
        Me.Label180.Text = "Settore xx"
        '
        'FullCtr35E
        '
        Me.FullCtr35E.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr35E.DecimalPlaces = 1
        Me.FullCtr35E.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.FullCtr35E.Location = New System.Drawing.Point(258, 117)
        Me.FullCtr35E.Maximum = New Decimal(New Integer() {7, 0, 0, 65536})
        Me.FullCtr35E.Name = "FullCtr35E"
        Me.FullCtr35E.ReadOnly = True
        Me.FullCtr35E.ShowTextValue = Nothing
        Me.FullCtr35E.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr35E.TabIndex = 305
        Me.FullCtr35E.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label181
        '
        Me.Label181.AutoEllipsis = True
        Me.Label181.Location = New System.Drawing.Point(350, 79)
        Me.Label181.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label181.Name = "Label181"
        Me.Label181.Size = New System.Drawing.Size(77, 13)
        Me.Label181.TabIndex = 53
        Me.Label181.Tag = "21"
        Me.Label181.Text = "Settore xx"
        '
        'FullCtr34E
        '
        Me.FullCtr34E.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr34E.DecimalPlaces = 1
        Me.FullCtr34E.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.FullCtr34E.Location = New System.Drawing.Point(258, 96)
        Me.FullCtr34E.Maximum = New Decimal(New Integer() {7, 0, 0, 65536})
        Me.FullCtr34E.Name = "FullCtr34E"
        Me.FullCtr34E.ReadOnly = True
        Me.FullCtr34E.ShowTextValue = Nothing
        Me.FullCtr34E.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr34E.TabIndex = 307
        Me.FullCtr34E.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label182
        '
        Me.Label182.AutoEllipsis = True
        Me.Label182.Location = New System.Drawing.Point(350, 58)
        Me.Label182.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label182.Name = "Label182"
        Me.Label182.Size = New System.Drawing.Size(77, 13)
        Me.Label182.TabIndex = 52
        Me.Label182.Tag = "21"
        Me.Label182.Text = "Settore xx"
        '
        'FullCtr33E
        '
        Me.FullCtr33E.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr33E.DecimalPlaces = 1
        Me.FullCtr33E.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.FullCtr33E.Location = New System.Drawing.Point(258, 75)
        Me.FullCtr33E.Maximum = New Decimal(New Integer() {7, 0, 0, 65536})
        Me.FullCtr33E.Name = "FullCtr33E"
        Me.FullCtr33E.ReadOnly = True
        Me.FullCtr33E.ShowTextValue = Nothing
        Me.FullCtr33E.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr33E.TabIndex = 309
        Me.FullCtr33E.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label183
        '
        Me.Label183.AutoEllipsis = True
        Me.Label183.Location = New System.Drawing.Point(350, 37)
        Me.Label183.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
    End Sub

End Class
