Partial Class FrmMenuRidotto
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()

        'CheckBox367
        '
        Me.CheckBox367.UseVisualStyleBackColor = True
        '
        'CheckBox368
        '
        Me.CheckBox368.AccessibleDescription = "44"
        Me.CheckBox368.AccessibleName = "1"
        Me.CheckBox368.AutoSize = True
        Me.CheckBox368.Location = New System.Drawing.Point(22, 45)
        Me.CheckBox368.Name = "CheckBox368"
        Me.CheckBox368.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox368.TabIndex = 83
        Me.CheckBox368.Tag = " "
        Me.CheckBox368.Text = " "
        Me.CheckBox368.UseVisualStyleBackColor = True
        '
        'CheckBox369
        '
        Me.CheckBox369.AccessibleDescription = "46"
        Me.CheckBox369.AccessibleName = "1"
        Me.CheckBox369.AutoSize = True
        Me.CheckBox369.Location = New System.Drawing.Point(331, 45)
        Me.CheckBox369.Name = "CheckBox369"
        Me.CheckBox369.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox369.TabIndex = 99
        Me.CheckBox369.Tag = " "
        Me.CheckBox369.Text = " "
        Me.CheckBox369.UseVisualStyleBackColor = True
        '
        'CheckBox370
        '
        Me.CheckBox370.AccessibleDescription = "46"
        Me.CheckBox370.AccessibleName = "0"
        Me.CheckBox370.AutoSize = True
        Me.CheckBox370.Location = New System.Drawing.Point(331, 22)
        Me.CheckBox370.Name = "CheckBox370"
        Me.CheckBox370.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox370.TabIndex = 84
        Me.CheckBox370.Tag = " "
        Me.CheckBox370.Text = " "
        Me.CheckBox370.UseVisualStyleBackColor = True
        '
        'CheckBox371
        '
        Me.CheckBox371.AccessibleDescription = "46"
        Me.CheckBox371.AccessibleName = "2"
        Me.CheckBox371.AutoSize = True
        Me.CheckBox371.Location = New System.Drawing.Point(331, 68)
        Me.CheckBox371.Name = "CheckBox371"
        Me.CheckBox371.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox371.TabIndex = 98
        Me.CheckBox371.Tag = " "
        Me.CheckBox371.Text = " "
        Me.CheckBox371.UseVisualStyleBackColor = True
        '
        'CheckBox372
        '
        Me.CheckBox372.AccessibleDescription = "45"
        Me.CheckBox372.AccessibleName = "7"
        Me.CheckBox372.AutoSize = True
        Me.CheckBox372.Location = New System.Drawing.Point(22, 367)
        Me.CheckBox372.Name = "CheckBox372"
        Me.CheckBox372.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox372.TabIndex = 85
        Me.CheckBox372.Tag = " "
        Me.CheckBox372.Text = " "
        Me.CheckBox372.UseVisualStyleBackColor = True
        '
        'CheckBox373
        '
        Me.CheckBox373.AccessibleDescription = "46"
        Me.CheckBox373.AccessibleName = "3"
        Me.CheckBox373.AutoSize = True
        Me.CheckBox373.Location = New System.Drawing.Point(331, 91)
        Me.CheckBox373.Name = "CheckBox373"
        Me.CheckBox373.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox373.TabIndex = 97
        Me.CheckBox373.Tag = " "
        Me.CheckBox373.Text = " "
        Me.CheckBox373.UseVisualStyleBackColor = True
        '
        'CheckBox374
        '
        Me.CheckBox374.AccessibleDescription = "45"
        Me.CheckBox374.AccessibleName = "6"
        Me.CheckBox374.AutoSize = True
        Me.CheckBox374.Location = New System.Drawing.Point(22, 344)
        Me.CheckBox374.Name = "CheckBox374"
        Me.CheckBox374.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox374.TabIndex = 86
        Me.CheckBox374.Tag = " "
        Me.CheckBox374.Text = " "
        Me.CheckBox374.UseVisualStyleBackColor = True
        '
        'CheckBox375
        '
        Me.CheckBox375.AccessibleDescription = "46"
        Me.CheckBox375.AccessibleName = "4"
        Me.CheckBox375.AutoSize = True
        Me.CheckBox375.Location = New System.Drawing.Point(331, 114)
        Me.CheckBox375.Name = "CheckBox375"
        Me.CheckBox375.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox375.TabIndex = 96
        Me.CheckBox375.Tag = " "
        Me.CheckBox375.Text = " "
        Me.CheckBox375.UseVisualStyleBackColor = True
        '
        'CheckBox376
        '
        Me.CheckBox376.AccessibleDescription = "45"
        Me.CheckBox376.AccessibleName = "5"
        Me.CheckBox376.AutoSize = True
        Me.CheckBox376.Location = New System.Drawing.Point(22, 321)
        Me.CheckBox376.Name = "CheckBox376"
        Me.CheckBox376.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox376.TabIndex = 87
        Me.CheckBox376.Tag = " "
        Me.CheckBox376.Text = " "
        Me.CheckBox376.UseVisualStyleBackColor = True
        '
        'CheckBox377
        '
        Me.CheckBox377.AccessibleDescription = "46"
        Me.CheckBox377.AccessibleName = "5"
        Me.CheckBox377.AutoSize = True
        Me.CheckBox377.Location = New System.Drawing.Point(331, 137)
        Me.CheckBox377.Name = "CheckBox377"
        Me.CheckBox377.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox377.TabIndex = 95
        Me.CheckBox377.Tag = " "
        Me.CheckBox377.Text = " "
        Me.CheckBox377.UseVisualStyleBackColor = True
        '
        'CheckBox378
        '
        Me.CheckBox378.AccessibleDescription = "45"
        Me.CheckBox378.AccessibleName = "4"
        Me.CheckBox378.AutoSize = True
        Me.CheckBox378.Location = New System.Drawing.Point(22, 298)
        Me.CheckBox378.Name = "CheckBox378"
        Me.CheckBox378.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox378.TabIndex = 88
        Me.CheckBox378.Tag = " "
        Me.CheckBox378.Text = " "
        Me.CheckBox378.UseVisualStyleBackColor = True
        '
        'CheckBox379
        '
        Me.CheckBox379.AccessibleDescription = "46"
        Me.CheckBox379.AccessibleName = "6"
        Me.CheckBox379.AutoSize = True
        Me.CheckBox379.Location = New System.Drawing.Point(331, 160)
        Me.CheckBox379.Name = "CheckBox379"
        Me.CheckBox379.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox379.TabIndex = 94
        Me.CheckBox379.Tag = " "
        Me.CheckBox379.Text = " "
        Me.CheckBox379.UseVisualStyleBackColor = True
        '
        'CheckBox380
        '
        Me.CheckBox380.AccessibleDescription = "45"
        Me.CheckBox380.AccessibleName = "3"
        Me.CheckBox380.AutoSize = True
        Me.CheckBox380.Location = New System.Drawing.Point(22, 275)
        Me.CheckBox380.Name = "CheckBox380"
        Me.CheckBox380.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox380.TabIndex = 89
        Me.CheckBox380.Tag = " "
        Me.CheckBox380.Text = " "
        Me.CheckBox380.UseVisualStyleBackColor = True
        '
        'CheckBox381
        '
        Me.CheckBox381.AccessibleDescription = "46"
        Me.CheckBox381.AccessibleName = "7"
        Me.CheckBox381.AutoSize = True
        Me.CheckBox381.Location = New System.Drawing.Point(331, 183)
        Me.CheckBox381.Name = "CheckBox381"
        Me.CheckBox381.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox381.TabIndex = 93
        Me.CheckBox381.Tag = " "
        Me.CheckBox381.Text = " "
        Me.CheckBox381.UseVisualStyleBackColor = True
        '
        'CheckBox382
        '
        Me.CheckBox382.AccessibleDescription = "45"
        Me.CheckBox382.AccessibleName = "2"
        Me.CheckBox382.AutoSize = True
        Me.CheckBox382.Location = New System.Drawing.Point(22, 252)
        Me.CheckBox382.Name = "CheckBox382"
        Me.CheckBox382.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox382.TabIndex = 90
        Me.CheckBox382.Tag = " "
        Me.CheckBox382.Text = " "
        Me.CheckBox382.UseVisualStyleBackColor = True
        '
        'CheckBox383
        '
        Me.CheckBox383.AccessibleDescription = "47"
        Me.CheckBox383.AccessibleName = "0"
        Me.CheckBox383.AutoSize = True
        Me.CheckBox383.Location = New System.Drawing.Point(331, 206)
        Me.CheckBox383.Name = "CheckBox383"
        Me.CheckBox383.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox383.TabIndex = 92
        Me.CheckBox383.Tag = " "
        Me.CheckBox383.Text = " "
        Me.CheckBox383.UseVisualStyleBackColor = True
        '
        'CheckBox384
        '
        Me.CheckBox384.AccessibleDescription = "45"
        Me.CheckBox384.AccessibleName = "1"
        Me.CheckBox384.AutoSize = True
        Me.CheckBox384.Location = New System.Drawing.Point(22, 229)
        Me.CheckBox384.Name = "CheckBox384"
        Me.CheckBox384.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox384.TabIndex = 91
        Me.CheckBox384.Tag = " "
        Me.CheckBox384.Text = " "
        Me.CheckBox384.UseVisualStyleBackColor = True
        '
        'TabPage13
        '
        Me.TabPage13.Controls.Add(Me.GroupBox13)
        Me.TabPage13.Location = New System.Drawing.Point(4, 40)
        Me.TabPage13.Name = "TabPage13"
        Me.TabPage13.Size = New System.Drawing.Size(865, 526)
        Me.TabPage13.TabIndex = 12
        Me.TabPage13.Tag = "14"
        Me.TabPage13.Text = "TabPage13"
        Me.TabPage13.UseVisualStyleBackColor = True
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.CheckBox385)
        Me.GroupBox13.Controls.Add(Me.CheckBox386)
        Me.GroupBox13.Controls.Add(Me.CheckBox387)
        Me.GroupBox13.Controls.Add(Me.CheckBox388)
        Me.GroupBox13.Controls.Add(Me.CheckBox389)
        Me.GroupBox13.Controls.Add(Me.CheckBox390)
        Me.GroupBox13.Controls.Add(Me.CheckBox391)
        Me.GroupBox13.Controls.Add(Me.CheckBox392)
        Me.GroupBox13.Controls.Add(Me.CheckBox393)
        Me.GroupBox13.Controls.Add(Me.CheckBox394)
        Me.GroupBox13.Controls.Add(Me.CheckBox395)
        Me.GroupBox13.Controls.Add(Me.CheckBox396)
        Me.GroupBox13.Controls.Add(Me.CheckBox397)
        Me.GroupBox13.Controls.Add(Me.CheckBox398)
        Me.GroupBox13.Controls.Add(Me.CheckBox399)
        Me.GroupBox13.Controls.Add(Me.CheckBox400)
        Me.GroupBox13.Controls.Add(Me.CheckBox401)
        Me.GroupBox13.Controls.Add(Me.CheckBox402)
        Me.GroupBox13.Controls.Add(Me.CheckBox403)
        Me.GroupBox13.Controls.Add(Me.CheckBox404)
        Me.GroupBox13.Controls.Add(Me.CheckBox405)
        Me.GroupBox13.Controls.Add(Me.CheckBox406)
        Me.GroupBox13.Controls.Add(Me.CheckBox407)
        Me.GroupBox13.Controls.Add(Me.CheckBox408)
        Me.GroupBox13.Controls.Add(Me.CheckBox409)
        Me.GroupBox13.Controls.Add(Me.CheckBox410)
        Me.GroupBox13.Controls.Add(Me.CheckBox411)
        Me.GroupBox13.Controls.Add(Me.CheckBox412)
        Me.GroupBox13.Controls.Add(Me.CheckBox413)
        Me.GroupBox13.Controls.Add(Me.CheckBox414)
        Me.GroupBox13.Controls.Add(Me.CheckBox415)
        Me.GroupBox13.Controls.Add(Me.CheckBox416)
        Me.GroupBox13.Location = New System.Drawing.Point(66, 55)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(643, 399)
        Me.GroupBox13.TabIndex = 120
        Me.GroupBox13.TabStop = False
        '
        'CheckBox385
        '
        Me.CheckBox385.AccessibleDescription = "48"
        Me.CheckBox385.AccessibleName = "0"
        Me.CheckBox385.AutoSize = True
        Me.CheckBox385.Location = New System.Drawing.Point(22, 22)
        Me.CheckBox385.Name = "CheckBox385"
        Me.CheckBox385.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox385.TabIndex = 100
        Me.CheckBox385.Tag = " "
        Me.CheckBox385.Text = " "
        Me.CheckBox385.UseVisualStyleBackColor = True
        '
        'CheckBox386
        '
        Me.CheckBox386.AccessibleDescription = "51"
        Me.CheckBox386.AccessibleName = "6"
        Me.CheckBox386.AutoSize = True
        Me.CheckBox386.Location = New System.Drawing.Point(331, 344)
        Me.CheckBox386.Name = "CheckBox386"
        Me.CheckBox386.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox386.TabIndex = 107
        Me.CheckBox386.Tag = " "
        Me.CheckBox386.Text = " "
        Me.CheckBox386.UseVisualStyleBackColor = True
        '
        'CheckBox387
        '
        Me.CheckBox387.AccessibleDescription = "49"
        Me.CheckBox387.AccessibleName = "0"
        Me.CheckBox387.AutoSize = True
        Me.CheckBox387.Location = New System.Drawing.Point(22, 206)
        Me.CheckBox387.Name = "CheckBox387"
        Me.CheckBox387.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox387.TabIndex = 76
        Me.CheckBox387.Tag = " "
        Me.CheckBox387.Text = " "
        Me.CheckBox387.UseVisualStyleBackColor = True
        '
        'CheckBox388
        '
        Me.CheckBox388.AccessibleDescription = "51"
        Me.CheckBox388.AccessibleName = "7"
        Me.CheckBox388.AutoSize = True
        Me.CheckBox388.Location = New System.Drawing.Point(331, 367)
        Me.CheckBox388.Name = "CheckBox388"
        Me.CheckBox388.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox388.TabIndex = 106
        Me.CheckBox388.Tag = " "
        Me.CheckBox388.Text = " "
        Me.CheckBox388.UseVisualStyleBackColor = True
        '
        'CheckBox389
        '
        Me.CheckBox389.AccessibleDescription = "48"
        Me.CheckBox389.AccessibleName = "7"
        Me.CheckBox389.AutoSize = True
        Me.CheckBox389.Location = New System.Drawing.Point(22, 183)
        Me.CheckBox389.Name = "CheckBox389"
        Me.CheckBox389.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox389.TabIndex = 77
        Me.CheckBox389.Tag = " "
        Me.CheckBox389.Text = " "
        Me.CheckBox389.UseVisualStyleBackColor = True
        '
        'CheckBox390
        '
        Me.CheckBox390.AccessibleDescription = "51"
        Me.CheckBox390.AccessibleName = "5"
        Me.CheckBox390.AutoSize = True
        Me.CheckBox390.Location = New System.Drawing.Point(331, 321)
        Me.CheckBox390.Name = "CheckBox390"
        Me.CheckBox390.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox390.TabIndex = 105
        Me.CheckBox390.Tag = " "
        Me.CheckBox390.Text = " "
        Me.CheckBox390.UseVisualStyleBackColor = True
        '
        'CheckBox391
        '
        Me.CheckBox391.AccessibleDescription = "48"
        Me.CheckBox391.AccessibleName = "6"
        Me.CheckBox391.AutoSize = True
        Me.CheckBox391.Location = New System.Drawing.Point(22, 160)
        Me.CheckBox391.Name = "CheckBox391"
        Me.CheckBox391.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox391.TabIndex = 78
        Me.CheckBox391.Tag = " "
        Me.CheckBox391.Text = " "
        Me.CheckBox391.UseVisualStyleBackColor = True
        '
        'CheckBox392
        '
        Me.CheckBox392.AccessibleDescription = "51"
        Me.CheckBox392.AccessibleName = "1"
        Me.CheckBox392.AutoSize = True
        Me.CheckBox392.Location = New System.Drawing.Point(331, 229)
        Me.CheckBox392.Name = "CheckBox392"
        Me.CheckBox392.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox392.TabIndex = 104
        Me.CheckBox392.Tag = " "
        Me.CheckBox392.Text = " "
        Me.CheckBox392.UseVisualStyleBackColor = True
        '
        'CheckBox393
        '
        Me.CheckBox393.AccessibleDescription = "48"
        Me.CheckBox393.AccessibleName = "5"
        Me.CheckBox393.AutoSize = True
        Me.CheckBox393.Location = New System.Drawing.Point(22, 137)
        Me.CheckBox393.Name = "CheckBox393"
        Me.CheckBox393.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox393.TabIndex = 79
        Me.CheckBox393.Tag = " "
        Me.CheckBox393.Text = " "
        Me.CheckBox393.UseVisualStyleBackColor = True
        '
        'CheckBox394
        '
        Me.CheckBox394.AccessibleDescription = "51"
        Me.CheckBox394.AccessibleName = "2"
        Me.CheckBox394.AutoSize = True
        Me.CheckBox394.Location = New System.Drawing.Point(331, 252)
        Me.CheckBox394.Name = "CheckBox394"
        Me.CheckBox394.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox394.TabIndex = 103
        Me.CheckBox394.Tag = " "
        Me.CheckBox394.Text = " "
        Me.CheckBox394.UseVisualStyleBackColor = True
        '
        'CheckBox395
        '
        Me.CheckBox395.AccessibleDescription = "48"
        Me.CheckBox395.AccessibleName = "4"
        Me.CheckBox395.AutoSize = True
        Me.CheckBox395.Location = New System.Drawing.Point(22, 114)
        Me.CheckBox395.Name = "CheckBox395"
        Me.CheckBox395.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox395.TabIndex = 80
        Me.CheckBox395.Tag = " "
        Me.CheckBox395.Text = " "
        Me.CheckBox395.UseVisualStyleBackColor = True
        '
        'CheckBox396
        '
        Me.CheckBox396.AccessibleDescription = "51"
        Me.CheckBox396.AccessibleName = "3"
        Me.CheckBox396.AutoSize = True
        Me.CheckBox396.Location = New System.Drawing.Point(331, 275)
        Me.CheckBox396.Name = "CheckBox396"
        Me.CheckBox396.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox396.TabIndex = 102
        Me.CheckBox396.Tag = " "
        Me.CheckBox396.Text = " "
        Me.CheckBox396.UseVisualStyleBackColor = True
        '
        'CheckBox397
        '
        Me.CheckBox397.AccessibleDescription = "48"
        Me.CheckBox397.AccessibleName = "3"
        Me.CheckBox397.AutoSize = True
        Me.CheckBox397.Location = New System.Drawing.Point(22, 91)
        Me.CheckBox397.Name = "CheckBox397"
        Me.CheckBox397.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox397.TabIndex = 81
        Me.CheckBox397.Tag = " "
        Me.CheckBox397.Text = " "
        Me.CheckBox397.UseVisualStyleBackColor = True
        '
        'CheckBox398
        '
        Me.CheckBox398.AccessibleDescription = "51"
        Me.CheckBox398.AccessibleName = "4"
        Me.CheckBox398.AutoSize = True
        Me.CheckBox398.Location = New System.Drawing.Point(331, 298)
        Me.CheckBox398.Name = "CheckBox398"
        Me.CheckBox398.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox398.TabIndex = 101
        Me.CheckBox398.Tag = " "
        Me.CheckBox398.Text = " "
        Me.CheckBox398.UseVisualStyleBackColor = True
        '
        'CheckBox399
        '
        Me.CheckBox399.AccessibleDescription = "48"
        Me.CheckBox399.AccessibleName = "2"
        Me.CheckBox399.AutoSize = True
        Me.CheckBox399.Location = New System.Drawing.Point(22, 68)
        Me.CheckBox399.Name = "CheckBox399"
        Me.CheckBox399.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox399.TabIndex = 82
        Me.CheckBox399.Tag = " "
        Me.CheckBox399.Text = " "
        Me.CheckBox399.UseVisualStyleBackColor = True
        '
        'CheckBox400
        '
        Me.CheckBox400.AccessibleDescription = "48"
        Me.CheckBox400.AccessibleName = "1"
        Me.CheckBox400.AutoSize = True
        Me.CheckBox400.Location = New System.Drawing.Point(22, 45)
        Me.CheckBox400.Name = "CheckBox400"
        Me.CheckBox400.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox400.TabIndex = 83
        Me.CheckBox400.Tag = " "
        Me.CheckBox400.Text = " "
        Me.CheckBox400.UseVisualStyleBackColor = True
        '
        'CheckBox401
        '
        Me.CheckBox401.AccessibleDescription = "50"
        Me.CheckBox401.AccessibleName = "1"
        Me.CheckBox401.AutoSize = True
        Me.CheckBox401.Location = New System.Drawing.Point(331, 45)
        Me.CheckBox401.Name = "CheckBox401"
        Me.CheckBox401.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox401.TabIndex = 99
        Me.CheckBox401.Tag = " "
        Me.CheckBox401.Text = " "
        Me.CheckBox401.UseVisualStyleBackColor = True
        '
        'CheckBox402
        '
        Me.CheckBox402.AccessibleDescription = "50"
        Me.CheckBox402.AccessibleName = "0"
        Me.CheckBox402.AutoSize = True
        Me.CheckBox402.Location = New System.Drawing.Point(331, 22)
        Me.CheckBox402.Name = "CheckBox402"
        Me.CheckBox402.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox402.TabIndex = 84
        Me.CheckBox402.Tag = " "
        Me.CheckBox402.Text = " "
        Me.CheckBox402.UseVisualStyleBackColor = True
        '
        'CheckBox403
        '
        Me.CheckBox403.AccessibleDescription = "50"
        Me.CheckBox403.AccessibleName = "2"
        Me.CheckBox403.AutoSize = True
        Me.CheckBox403.Location = New System.Drawing.Point(331, 68)
        Me.CheckBox403.Name = "CheckBox403"
        Me.CheckBox403.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox403.TabIndex = 98
        Me.CheckBox403.Tag = " "
        Me.CheckBox403.Text = " "
        Me.CheckBox403.UseVisualStyleBackColor = True
        '
        'CheckBox404
        '
        Me.CheckBox404.AccessibleDescription = "49"
        Me.CheckBox404.AccessibleName = "7"
        Me.CheckBox404.AutoSize = True
        Me.CheckBox404.Location = New System.Drawing.Point(22, 367)
        Me.CheckBox404.Name = "CheckBox404"
        Me.CheckBox404.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox404.TabIndex = 85
        Me.CheckBox404.Tag = " "
        Me.CheckBox404.Text = " "
        Me.CheckBox404.UseVisualStyleBackColor = True
        '
        'CheckBox405
        '
        Me.CheckBox405.AccessibleDescription = "50"
        Me.CheckBox405.AccessibleName = "3"
        Me.CheckBox405.AutoSize = True
        Me.CheckBox405.Location = New System.Drawing.Point(331, 91)
        Me.CheckBox405.Name = "CheckBox405"
        Me.CheckBox405.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox405.TabIndex = 97
        Me.CheckBox405.Tag = " "
        Me.CheckBox405.Text = " "
        Me.CheckBox405.UseVisualStyleBackColor = True
        '
        'CheckBox406
        '
        Me.CheckBox406.AccessibleDescription = "49"
        Me.CheckBox406.AccessibleName = "6"
        Me.CheckBox406.AutoSize = True
        Me.CheckBox406.Location = New System.Drawing.Point(22, 344)
        Me.CheckBox406.Name = "CheckBox406"
        Me.CheckBox406.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox406.TabIndex = 86
        Me.CheckBox406.Tag = " "
        Me.CheckBox406.Text = " "
        Me.CheckBox406.UseVisualStyleBackColor = True
        '
        'CheckBox407
        '
        Me.CheckBox407.AccessibleDescription = "50"
        Me.CheckBox407.AccessibleName = "4"
        Me.CheckBox407.AutoSize = True
        Me.CheckBox407.Location = New System.Drawing.Point(331, 114)
        Me.CheckBox407.Name = "CheckBox407"
        Me.CheckBox407.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox407.TabIndex = 96
        Me.CheckBox407.Tag = " "
        Me.CheckBox407.Text = " "
        Me.CheckBox407.UseVisualStyleBackColor = True
        '
        'CheckBox408
        '
        Me.CheckBox408.AccessibleDescription = "49"
        Me.CheckBox408.AccessibleName = "5"
        Me.CheckBox408.AutoSize = True
        Me.CheckBox408.Location = New System.Drawing.Point(22, 321)
        Me.CheckBox408.Name = "CheckBox408"
        Me.CheckBox408.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox408.TabIndex = 87
        Me.CheckBox408.Tag = " "
        Me.CheckBox408.Text = " "
        Me.CheckBox408.UseVisualStyleBackColor = True
        '
        'CheckBox409
        '
        Me.CheckBox409.AccessibleDescription = "50"
        Me.CheckBox409.AccessibleName = "5"
        Me.CheckBox409.AutoSize = True
        Me.CheckBox409.Location = New System.Drawing.Point(331, 137)
        Me.CheckBox409.Name = "CheckBox409"
        Me.CheckBox409.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox409.TabIndex = 95
        Me.CheckBox409.Tag = " "
        Me.CheckBox409.Text = " "
        Me.CheckBox409.UseVisualStyleBackColor = True
        '
        'CheckBox410
        '
        Me.CheckBox410.AccessibleDescription = "49"
        Me.CheckBox410.AccessibleName = "4"
        Me.CheckBox410.AutoSize = True
        Me.CheckBox410.Location = New System.Drawing.Point(22, 298)
        Me.CheckBox410.Name = "CheckBox410"
        Me.CheckBox410.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox410.TabIndex = 88
        Me.CheckBox410.Tag = " "
        Me.CheckBox410.Text = " "
        Me.CheckBox410.UseVisualStyleBackColor = True
        '
        'CheckBox411
        '
        Me.CheckBox411.AccessibleDescription = "50"
        Me.CheckBox411.AccessibleName = "6"
        Me.CheckBox411.AutoSize = True
        Me.CheckBox411.Location = New System.Drawing.Point(331, 160)
        Me.CheckBox411.Name = "CheckBox411"
        Me.CheckBox411.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox411.TabIndex = 94
        Me.CheckBox411.Tag = " "
        Me.CheckBox411.Text = " "
        Me.CheckBox411.UseVisualStyleBackColor = True
        '
        'CheckBox412
        '
        Me.CheckBox412.AccessibleDescription = "49"
        Me.CheckBox412.AccessibleName = "3"
        Me.CheckBox412.AutoSize = True
        Me.CheckBox412.Location = New System.Drawing.Point(22, 275)
        Me.CheckBox412.Name = "CheckBox412"
        Me.CheckBox412.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox412.TabIndex = 89
        Me.CheckBox412.Tag = " "
        Me.CheckBox412.Text = " "
        Me.CheckBox412.UseVisualStyleBackColor = True
        '
        'CheckBox413
        '
        Me.CheckBox413.AccessibleDescription = "50"
        Me.CheckBox413.AccessibleName = "7"
        Me.CheckBox413.AutoSize = True
        Me.CheckBox413.Location = New System.Drawing.Point(331, 183)
        Me.CheckBox413.Name = "CheckBox413"
        Me.CheckBox413.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox413.TabIndex = 93
        Me.CheckBox413.Tag = " "
        Me.CheckBox413.Text = " "
        Me.CheckBox413.UseVisualStyleBackColor = True
        '
        'CheckBox414
        '
        Me.CheckBox414.AccessibleDescription = "49"
        Me.CheckBox414.AccessibleName = "2"
        Me.CheckBox414.AutoSize = True
        Me.CheckBox414.Location = New System.Drawing.Point(22, 252)
        Me.CheckBox414.Name = "CheckBox414"
        Me.CheckBox414.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox414.TabIndex = 90
        Me.CheckBox414.Tag = " "
        Me.CheckBox414.Text = " "
        Me.CheckBox414.UseVisualStyleBackColor = True
        '
        'CheckBox415
        '
        Me.CheckBox415.AccessibleDescription = "51"
        Me.CheckBox415.AccessibleName = "0"
        Me.CheckBox415.AutoSize = True
        Me.CheckBox415.Location = New System.Drawing.Point(331, 206)
        Me.CheckBox415.Name = "CheckBox415"
        Me.CheckBox415.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox415.TabIndex = 92
        Me.CheckBox415.Tag = " "
        Me.CheckBox415.Text = " "
        Me.CheckBox415.UseVisualStyleBackColor = True
        '
        'CheckBox416
        '
        Me.CheckBox416.AccessibleDescription = "49"
        Me.CheckBox416.AccessibleName = "1"
        Me.CheckBox416.AutoSize = True
        Me.CheckBox416.Location = New System.Drawing.Point(22, 229)
        Me.CheckBox416.Name = "CheckBox416"
        Me.CheckBox416.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox416.TabIndex = 91
        Me.CheckBox416.Tag = " "
        Me.CheckBox416.Text = " "
        Me.CheckBox416.UseVisualStyleBackColor = True
        '
        'TabPage14
        '
        Me.TabPage14.Controls.Add(Me.GroupBox14)
        Me.TabPage14.Location = New System.Drawing.Point(4, 40)
        Me.TabPage14.Name = "TabPage14"
        Me.TabPage14.Size = New System.Drawing.Size(865, 526)
        Me.TabPage14.TabIndex = 13
        Me.TabPage14.Tag = "15"
        Me.TabPage14.Text = "TabPage14"
        Me.TabPage14.UseVisualStyleBackColor = True
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.CheckBox417)
        Me.GroupBox14.Controls.Add(Me.CheckBox418)
        Me.GroupBox14.Controls.Add(Me.CheckBox419)
        Me.GroupBox14.Controls.Add(Me.CheckBox420)
        Me.GroupBox14.Controls.Add(Me.CheckBox421)
        Me.GroupBox14.Controls.Add(Me.CheckBox422)
        Me.GroupBox14.Controls.Add(Me.CheckBox423)
        Me.GroupBox14.Controls.Add(Me.CheckBox424)
        Me.GroupBox14.Controls.Add(Me.CheckBox425)
        Me.GroupBox14.Controls.Add(Me.CheckBox426)
        Me.GroupBox14.Controls.Add(Me.CheckBox427)
        Me.GroupBox14.Controls.Add(Me.CheckBox428)
        Me.GroupBox14.Controls.Add(Me.CheckBox429)
        Me.GroupBox14.Controls.Add(Me.CheckBox430)
        Me.GroupBox14.Controls.Add(Me.CheckBox431)
        Me.GroupBox14.Controls.Add(Me.CheckBox432)
        Me.GroupBox14.Controls.Add(Me.CheckBox433)
        Me.GroupBox14.Controls.Add(Me.CheckBox434)
        Me.GroupBox14.Controls.Add(Me.CheckBox435)
        Me.GroupBox14.Controls.Add(Me.CheckBox436)
        Me.GroupBox14.Controls.Add(Me.CheckBox437)
        Me.GroupBox14.Controls.Add(Me.CheckBox438)
        Me.GroupBox14.Controls.Add(Me.CheckBox439)
        Me.GroupBox14.Controls.Add(Me.CheckBox440)
        Me.GroupBox14.Controls.Add(Me.CheckBox441)
        Me.GroupBox14.Controls.Add(Me.CheckBox442)
        Me.GroupBox14.Controls.Add(Me.CheckBox443)
        Me.GroupBox14.Controls.Add(Me.CheckBox444)
        Me.GroupBox14.Controls.Add(Me.CheckBox445)
        Me.GroupBox14.Controls.Add(Me.CheckBox446)
        Me.GroupBox14.Controls.Add(Me.CheckBox447)
        Me.GroupBox14.Controls.Add(Me.CheckBox448)
        Me.GroupBox14.Location = New System.Drawing.Point(66, 55)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(643, 399)
        Me.GroupBox14.TabIndex = 121
        Me.GroupBox14.TabStop = False
        '
        'CheckBox417
        '
        Me.CheckBox417.AccessibleDescription = "52"
        Me.CheckBox417.AccessibleName = "0"
        Me.CheckBox417.AutoSize = True
        Me.CheckBox417.Location = New System.Drawing.Point(22, 22)
        Me.CheckBox417.Name = "CheckBox417"
        Me.CheckBox417.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox417.TabIndex = 100
        Me.CheckBox417.Tag = " "
        Me.CheckBox417.Text = " "
        Me.CheckBox417.UseVisualStyleBackColor = True
        '
        'CheckBox418
        '
        Me.CheckBox418.AccessibleDescription = "55"
        Me.CheckBox418.AccessibleName = "6"
        Me.CheckBox418.AutoSize = True
        Me.CheckBox418.Location = New System.Drawing.Point(331, 344)
        Me.CheckBox418.Name = "CheckBox418"
        Me.CheckBox418.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox418.TabIndex = 107
        Me.CheckBox418.Tag = " "
        Me.CheckBox418.Text = " "
        Me.CheckBox418.UseVisualStyleBackColor = True
        '
        'CheckBox419
        '
        Me.CheckBox419.AccessibleDescription = "53"
        Me.CheckBox419.AccessibleName = "0"
        Me.CheckBox419.AutoSize = True
        Me.CheckBox419.Location = New System.Drawing.Point(22, 206)
        Me.CheckBox419.Name = "CheckBox419"
        Me.CheckBox419.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox419.TabIndex = 76
        Me.CheckBox419.Tag = " "
        Me.CheckBox419.Text = " "
        Me.CheckBox419.UseVisualStyleBackColor = True
        '
        'CheckBox420
        '
        Me.CheckBox420.AccessibleDescription = "55"
        Me.CheckBox420.AccessibleName = "7"
        Me.CheckBox420.AutoSize = True
        Me.CheckBox420.Location = New System.Drawing.Point(331, 367)
        Me.CheckBox420.Name = "CheckBox420"
        Me.CheckBox420.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox420.TabIndex = 106
        Me.CheckBox420.Tag = " "
        Me.CheckBox420.Text = " "
        Me.CheckBox420.UseVisualStyleBackColor = True
        '
        'CheckBox421
        '
        Me.CheckBox421.AccessibleDescription = "52"
        Me.CheckBox421.AccessibleName = "7"
        Me.CheckBox421.AutoSize = True
        Me.CheckBox421.Location = New System.Drawing.Point(22, 183)
        Me.CheckBox421.Name = "CheckBox421"
        Me.CheckBox421.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox421.TabIndex = 77
        Me.CheckBox421.Tag = " "
        Me.CheckBox421.Text = " "
        Me.CheckBox421.UseVisualStyleBackColor = True
        '
        'CheckBox422
        '
        Me.CheckBox422.AccessibleDescription = "55"
        Me.CheckBox422.AccessibleName = "5"
        Me.CheckBox422.AutoSize = True
        Me.CheckBox422.Location = New System.Drawing.Point(331, 321)
        Me.CheckBox422.Name = "CheckBox422"
        Me.CheckBox422.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox422.TabIndex = 105
        Me.CheckBox422.Tag = " "
        Me.CheckBox422.Text = " "
        Me.CheckBox422.UseVisualStyleBackColor = True
        '
        'CheckBox423
        '
        Me.CheckBox423.AccessibleDescription = "52"
        Me.CheckBox423.AccessibleName = "6"
        Me.CheckBox423.AutoSize = True
        Me.CheckBox423.Location = New System.Drawing.Point(22, 160)
        Me.CheckBox423.Name = "CheckBox423"
        Me.CheckBox423.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox423.TabIndex = 78
        Me.CheckBox423.Tag = " "
        Me.CheckBox423.Text = " "
        Me.CheckBox423.UseVisualStyleBackColor = True
        '
        'CheckBox424
        '
        Me.CheckBox424.AccessibleDescription = "55"
        Me.CheckBox424.AccessibleName = "1"
        Me.CheckBox424.AutoSize = True
        Me.CheckBox424.Location = New System.Drawing.Point(331, 229)
        Me.CheckBox424.Name = "CheckBox424"
        Me.CheckBox424.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox424.TabIndex = 104
        Me.CheckBox424.Tag = " "
        Me.CheckBox424.Text = " "
        Me.CheckBox424.UseVisualStyleBackColor = True
        '
        'CheckBox425
        '
        Me.CheckBox425.AccessibleDescription = "52"
        Me.CheckBox425.AccessibleName = "5"
        Me.CheckBox425.AutoSize = True
        Me.CheckBox425.Location = New System.Drawing.Point(22, 137)
        Me.CheckBox425.Name = "CheckBox425"
        Me.CheckBox425.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox425.TabIndex = 79
        Me.CheckBox425.Tag = " "
        Me.CheckBox425.Text = " "
        Me.CheckBox425.UseVisualStyleBackColor = True
        '
        'CheckBox426
        '
        Me.CheckBox426.AccessibleDescription = "55"
        Me.CheckBox426.AccessibleName = "2"
        Me.CheckBox426.AutoSize = True
        Me.CheckBox426.Location = New System.Drawing.Point(331, 252)
        Me.CheckBox426.Name = "CheckBox426"
        Me.CheckBox426.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox426.TabIndex = 103
        Me.CheckBox426.Tag = " "
        Me.CheckBox426.Text = " "
        Me.CheckBox426.UseVisualStyleBackColor = True
        '
        'CheckBox427
        '
        Me.CheckBox427.AccessibleDescription = "52"
        Me.CheckBox427.AccessibleName = "4"
        Me.CheckBox427.AutoSize = True
        Me.CheckBox427.Location = New System.Drawing.Point(22, 114)
        Me.CheckBox427.Name = "CheckBox427"
        Me.CheckBox427.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox427.TabIndex = 80
        Me.CheckBox427.Tag = " "
        Me.CheckBox427.Text = " "
        Me.CheckBox427.UseVisualStyleBackColor = True
        '
        'CheckBox428
        '
        Me.CheckBox428.AccessibleDescription = "55"
        Me.CheckBox428.AccessibleName = "3"
        Me.CheckBox428.AutoSize = True
        Me.CheckBox428.Location = New System.Drawing.Point(331, 275)
        Me.CheckBox428.Name = "CheckBox428"
        Me.CheckBox428.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox428.TabIndex = 102
        Me.CheckBox428.Tag = " "
        Me.CheckBox428.Text = " "
        Me.CheckBox428.UseVisualStyleBackColor = True
        '
        'CheckBox429
        '
        Me.CheckBox429.AccessibleDescription = "52"
        Me.CheckBox429.AccessibleName = "3"
        Me.CheckBox429.AutoSize = True
        Me.CheckBox429.Location = New System.Drawing.Point(22, 91)
        Me.CheckBox429.Name = "CheckBox429"
        Me.CheckBox429.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox429.TabIndex = 81
        Me.CheckBox429.Tag = " "
        Me.CheckBox429.Text = " "
        Me.CheckBox429.UseVisualStyleBackColor = True
        '
        'CheckBox430
        '
        Me.CheckBox430.AccessibleDescription = "55"
        Me.CheckBox430.AccessibleName = "4"
        Me.CheckBox430.AutoSize = True
        Me.CheckBox430.Location = New System.Drawing.Point(331, 298)
        Me.CheckBox430.Name = "CheckBox430"
        Me.CheckBox430.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox430.TabIndex = 101
        Me.CheckBox430.Tag = " "
        Me.CheckBox430.Text = " "
        Me.CheckBox430.UseVisualStyleBackColor = True
        '
        'CheckBox431
        '
        Me.CheckBox431.AccessibleDescription = "52"
        Me.CheckBox431.AccessibleName = "2"
        Me.CheckBox431.AutoSize = True
        Me.CheckBox431.Location = New System.Drawing.Point(22, 68)
        Me.CheckBox431.Name = "CheckBox431"
        Me.CheckBox431.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox431.TabIndex = 82
        Me.CheckBox431.Tag = " "
        Me.CheckBox431.Text = " "
        Me.CheckBox431.UseVisualStyleBackColor = True
        '
        'CheckBox432
        '
        Me.CheckBox432.AccessibleDescription = "52"
        Me.CheckBox432.AccessibleName = "1"
        Me.CheckBox432.AutoSize = True
        Me.CheckBox432.Location = New System.Drawing.Point(22, 45)
        Me.CheckBox432.Name = "CheckBox432"
        Me.CheckBox432.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox432.TabIndex = 83
        Me.CheckBox432.Tag = " "
        Me.CheckBox432.Text = " "
        Me.CheckBox432.UseVisualStyleBackColor = True
        '
        'CheckBox433
        '
        Me.CheckBox433.AccessibleDescription = "54"
        Me.CheckBox433.AccessibleName = "1"
        Me.CheckBox433.AutoSize = True
        Me.CheckBox433.Location = New System.Drawing.Point(331, 45)
        Me.CheckBox433.Name = "CheckBox433"
        Me.CheckBox433.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox433.TabIndex = 99
        Me.CheckBox433.Tag = " "
        Me.CheckBox433.Text = " "
        Me.CheckBox433.UseVisualStyleBackColor = True
        '
        'CheckBox434
        '
        Me.CheckBox434.AccessibleDescription = "54"
        Me.CheckBox434.AccessibleName = "0"
        Me.CheckBox434.AutoSize = True
        Me.CheckBox434.Location = New System.Drawing.Point(331, 22)
        Me.CheckBox434.Name = "CheckBox434"
        Me.CheckBox434.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox434.TabIndex = 84
        Me.CheckBox434.Tag = " "
        Me.CheckBox434.Text = " "
        Me.CheckBox434.UseVisualStyleBackColor = True
        '
        'CheckBox435
        '
        Me.CheckBox435.AccessibleDescription = "54"
        Me.CheckBox435.AccessibleName = "2"
        Me.CheckBox435.AutoSize = True
        Me.CheckBox435.Location = New System.Drawing.Point(331, 68)
        Me.CheckBox435.Name = "CheckBox435"
        Me.CheckBox435.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox435.TabIndex = 98
        Me.CheckBox435.Tag = " "
        Me.CheckBox435.Text = " "
        Me.CheckBox435.UseVisualStyleBackColor = True
        '
        'CheckBox436
        '
        Me.CheckBox436.AccessibleDescription = "53"
        Me.CheckBox436.AccessibleName = "7"
        Me.CheckBox436.AutoSize = True
        Me.CheckBox436.Location = New System.Drawing.Point(22, 367)
        Me.CheckBox436.Name = "CheckBox436"
        Me.CheckBox436.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox436.TabIndex = 85
        Me.CheckBox436.Tag = " "
        Me.CheckBox436.Text = " "
        Me.CheckBox436.UseVisualStyleBackColor = True
        '
        'CheckBox437
        '
        Me.CheckBox437.AccessibleDescription = "54"
        Me.CheckBox437.AccessibleName = "3"
        Me.CheckBox437.AutoSize = True
        Me.CheckBox437.Location = New System.Drawing.Point(331, 91)
        Me.CheckBox437.Name = "CheckBox437"
        Me.CheckBox437.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox437.TabIndex = 97
        Me.CheckBox437.Tag = " "
        Me.CheckBox437.Text = " "
        Me.CheckBox437.UseVisualStyleBackColor = True
        '
        'CheckBox438
        '
        Me.CheckBox438.AccessibleDescription = "53"
        Me.CheckBox438.AccessibleName = "6"
        Me.CheckBox438.AutoSize = True
        Me.CheckBox438.Location = New System.Drawing.Point(22, 344)
        Me.CheckBox438.Name = "CheckBox438"
        Me.CheckBox438.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox438.TabIndex = 86
        Me.CheckBox438.Tag = " "
        Me.CheckBox438.Text = " "
        Me.CheckBox438.UseVisualStyleBackColor = True
        '
        'CheckBox439
        '
        Me.CheckBox439.AccessibleDescription = "54"
        Me.CheckBox439.AccessibleName = "4"
        Me.CheckBox439.AutoSize = True
        Me.CheckBox439.Location = New System.Drawing.Point(331, 114)
        Me.CheckBox439.Name = "CheckBox439"
        Me.CheckBox439.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox439.TabIndex = 96
        Me.CheckBox439.Tag = " "
        Me.CheckBox439.Text = " "
        Me.CheckBox439.UseVisualStyleBackColor = True
        '
        'CheckBox440
        '
        Me.CheckBox440.AccessibleDescription = "53"
        Me.CheckBox440.AccessibleName = "5"
        Me.CheckBox440.AutoSize = True
        Me.CheckBox440.Location = New System.Drawing.Point(22, 321)
        Me.CheckBox440.Name = "CheckBox440"
        Me.CheckBox440.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox440.TabIndex = 87
        Me.CheckBox440.Tag = " "
        Me.CheckBox440.Text = " "
        Me.CheckBox440.UseVisualStyleBackColor = True
        '
        'CheckBox441
        '
        Me.CheckBox441.AccessibleDescription = "54"
        Me.CheckBox441.AccessibleName = "5"
        Me.CheckBox441.AutoSize = True
        Me.CheckBox441.Location = New System.Drawing.Point(331, 137)
        Me.CheckBox441.Name = "CheckBox441"
        Me.CheckBox441.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox441.TabIndex = 95
        Me.CheckBox441.Tag = " "
        Me.CheckBox441.Text = " "
        Me.CheckBox441.UseVisualStyleBackColor = True
        '
        'CheckBox442
        '
        Me.CheckBox442.AccessibleDescription = "53"
        Me.CheckBox442.AccessibleName = "4"
        Me.CheckBox442.AutoSize = True
        Me.CheckBox442.Location = New System.Drawing.Point(22, 298)
        Me.CheckBox442.Name = "CheckBox442"
        Me.CheckBox442.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox442.TabIndex = 88
        Me.CheckBox442.Tag = " "
        Me.CheckBox442.Text = " "
        Me.CheckBox442.UseVisualStyleBackColor = True
        '
        'CheckBox443
        '
        Me.CheckBox443.AccessibleDescription = "54"
        Me.CheckBox443.AccessibleName = "6"
        Me.CheckBox443.AutoSize = True
        Me.CheckBox443.Location = New System.Drawing.Point(331, 160)
        Me.CheckBox443.Name = "CheckBox443"
        Me.CheckBox443.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox443.TabIndex = 94
        Me.CheckBox443.Tag = " "
        Me.CheckBox443.Text = " "
        Me.CheckBox443.UseVisualStyleBackColor = True
        '
        'CheckBox444
        '
        Me.CheckBox444.AccessibleDescription = "53"
        Me.CheckBox444.AccessibleName = "3"
        Me.CheckBox444.AutoSize = True
        Me.CheckBox444.Location = New System.Drawing.Point(22, 275)
        Me.CheckBox444.Name = "CheckBox444"
        Me.CheckBox444.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox444.TabIndex = 89
        Me.CheckBox444.Tag = " "
        Me.CheckBox444.Text = " "
        Me.CheckBox444.UseVisualStyleBackColor = True
        '
        'CheckBox445
        '
        Me.CheckBox445.AccessibleDescription = "54"
        Me.CheckBox445.AccessibleName = "7"
        Me.CheckBox445.AutoSize = True
        Me.CheckBox445.Location = New System.Drawing.Point(331, 183)
        Me.CheckBox445.Name = "CheckBox445"
        Me.CheckBox445.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox445.TabIndex = 93
        Me.CheckBox445.Tag = " "
        Me.CheckBox445.Text = " "
        Me.CheckBox445.UseVisualStyleBackColor = True
        '
        'CheckBox446
        '
        Me.CheckBox446.AccessibleDescription = "53"
        Me.CheckBox446.AccessibleName = "2"
        Me.CheckBox446.AutoSize = True
        Me.CheckBox446.Location = New System.Drawing.Point(22, 252)
        Me.CheckBox446.Name = "CheckBox446"
        Me.CheckBox446.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox446.TabIndex = 90
        Me.CheckBox446.Tag = " "
        Me.CheckBox446.Text = " "
        Me.CheckBox446.UseVisualStyleBackColor = True
        '
        'CheckBox447
        '
        Me.CheckBox447.AccessibleDescription = "55"
        Me.CheckBox447.AccessibleName = "0"
        Me.CheckBox447.AutoSize = True
        Me.CheckBox447.Location = New System.Drawing.Point(331, 206)
        Me.CheckBox447.Name = "CheckBox447"
        Me.CheckBox447.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox447.TabIndex = 92
        Me.CheckBox447.Tag = " "
        Me.CheckBox447.Text = " "
        Me.CheckBox447.UseVisualStyleBackColor = True
        '
        'CheckBox448
        '
        Me.CheckBox448.AccessibleDescription = "53"
        Me.CheckBox448.AccessibleName = "1"
        Me.CheckBox448.AutoSize = True
        Me.CheckBox448.Location = New System.Drawing.Point(22, 229)
        Me.CheckBox448.Name = "CheckBox448"
        Me.CheckBox448.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox448.TabIndex = 91
        Me.CheckBox448.Tag = " "
        Me.CheckBox448.Text = " "
        Me.CheckBox448.UseVisualStyleBackColor = True
        '
        'TabPage15
        '
        Me.TabPage15.Controls.Add(Me.GroupBox15)
        Me.TabPage15.Location = New System.Drawing.Point(4, 40)
        Me.TabPage15.Name = "TabPage15"
        Me.TabPage15.Size = New System.Drawing.Size(865, 526)
        Me.TabPage15.TabIndex = 14
        Me.TabPage15.Tag = "16"
        Me.TabPage15.Text = "TabPage15"
        Me.TabPage15.UseVisualStyleBackColor = True
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.CheckBox449)
        Me.GroupBox15.Controls.Add(Me.CheckBox450)
        Me.GroupBox15.Controls.Add(Me.CheckBox451)
        Me.GroupBox15.Controls.Add(Me.CheckBox452)
        Me.GroupBox15.Controls.Add(Me.CheckBox453)
        Me.GroupBox15.Controls.Add(Me.CheckBox454)
        Me.GroupBox15.Controls.Add(Me.CheckBox455)
        Me.GroupBox15.Controls.Add(Me.CheckBox456)
        Me.GroupBox15.Controls.Add(Me.CheckBox457)
        Me.GroupBox15.Controls.Add(Me.CheckBox458)
        Me.GroupBox15.Controls.Add(Me.CheckBox459)
        Me.GroupBox15.Controls.Add(Me.CheckBox460)
        Me.GroupBox15.Controls.Add(Me.CheckBox461)
        Me.GroupBox15.Controls.Add(Me.CheckBox462)
        Me.GroupBox15.Controls.Add(Me.CheckBox463)
        Me.GroupBox15.Controls.Add(Me.CheckBox464)
        Me.GroupBox15.Controls.Add(Me.CheckBox465)
        Me.GroupBox15.Controls.Add(Me.CheckBox466)
        Me.GroupBox15.Controls.Add(Me.CheckBox467)
        Me.GroupBox15.Controls.Add(Me.CheckBox468)
        Me.GroupBox15.Controls.Add(Me.CheckBox469)
        Me.GroupBox15.Controls.Add(Me.CheckBox470)
        Me.GroupBox15.Controls.Add(Me.CheckBox471)
        Me.GroupBox15.Controls.Add(Me.CheckBox472)
        Me.GroupBox15.Controls.Add(Me.CheckBox473)
        Me.GroupBox15.Controls.Add(Me.CheckBox474)
        Me.GroupBox15.Controls.Add(Me.CheckBox475)
        Me.GroupBox15.Controls.Add(Me.CheckBox476)
        Me.GroupBox15.Controls.Add(Me.CheckBox477)
        Me.GroupBox15.Controls.Add(Me.CheckBox478)
        Me.GroupBox15.Controls.Add(Me.CheckBox479)
        Me.GroupBox15.Controls.Add(Me.CheckBox480)
        Me.GroupBox15.Location = New System.Drawing.Point(66, 55)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(643, 399)
        Me.GroupBox15.TabIndex = 122
        Me.GroupBox15.TabStop = False
        '
        'CheckBox449
        '
        Me.CheckBox449.AccessibleDescription = "56"
        Me.CheckBox449.AccessibleName = "0"
        Me.CheckBox449.AutoSize = True
        Me.CheckBox449.Location = New System.Drawing.Point(22, 22)
        Me.CheckBox449.Name = "CheckBox449"
        Me.CheckBox449.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox449.TabIndex = 100
        Me.CheckBox449.Tag = " "
        Me.CheckBox449.Text = " "
        Me.CheckBox449.UseVisualStyleBackColor = True
        '
        'CheckBox450
        '
        Me.CheckBox450.AccessibleDescription = "59"
        Me.CheckBox450.AccessibleName = "6"
        Me.CheckBox450.AutoSize = True
        Me.CheckBox450.Location = New System.Drawing.Point(331, 344)
        Me.CheckBox450.Name = "CheckBox450"
        Me.CheckBox450.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox450.TabIndex = 107
        Me.CheckBox450.Tag = " "
        Me.CheckBox450.Text = " "
        Me.CheckBox450.UseVisualStyleBackColor = True
        '
        'CheckBox451
        '
        Me.CheckBox451.AccessibleDescription = "57"
        Me.CheckBox451.AccessibleName = "0"
        Me.CheckBox451.AutoSize = True
        Me.CheckBox451.Location = New System.Drawing.Point(22, 206)
        Me.CheckBox451.Name = "CheckBox451"
        Me.CheckBox451.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox451.TabIndex = 76
        Me.CheckBox451.Tag = " "
        Me.CheckBox451.Text = " "
        Me.CheckBox451.UseVisualStyleBackColor = True
        '
        'CheckBox452
        '
        Me.CheckBox452.AccessibleDescription = "59"
        Me.CheckBox452.AccessibleName = "7"
        Me.CheckBox452.AutoSize = True
        Me.CheckBox452.Location = New System.Drawing.Point(331, 367)
        Me.CheckBox452.Name = "CheckBox452"
        Me.CheckBox452.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox452.TabIndex = 106
        Me.CheckBox452.Tag = " "
        Me.CheckBox452.Text = " "
        Me.CheckBox452.UseVisualStyleBackColor = True
        '
        'CheckBox453
        '
        Me.CheckBox453.AccessibleDescription = "56"
        Me.CheckBox453.AccessibleName = "7"
        Me.CheckBox453.AutoSize = True
        Me.CheckBox453.Location = New System.Drawing.Point(22, 183)
        Me.CheckBox453.Name = "CheckBox453"
        Me.CheckBox453.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox453.TabIndex = 77
        Me.CheckBox453.Tag = " "
        Me.CheckBox453.Text = " "
        Me.CheckBox453.UseVisualStyleBackColor = True
        '
        'CheckBox454
        '
        Me.CheckBox454.AccessibleDescription = "59"
        Me.CheckBox454.AccessibleName = "5"
        Me.CheckBox454.AutoSize = True
        Me.CheckBox454.Location = New System.Drawing.Point(331, 321)
    End Sub

End Class
