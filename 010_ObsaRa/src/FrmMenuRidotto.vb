Partial Public Class FrmMenuRidotto
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart7()
        '
        'CheckBox454
        '
        Me.CheckBox454.Name = "CheckBox454"
        Me.CheckBox454.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox454.TabIndex = 105
        Me.CheckBox454.Tag = " "
        Me.CheckBox454.Text = " "
        Me.CheckBox454.UseVisualStyleBackColor = True
        '
        'CheckBox455
        '
        Me.CheckBox455.AccessibleDescription = "56"
        Me.CheckBox455.AccessibleName = "6"
        Me.CheckBox455.AutoSize = True
        Me.CheckBox455.Location = New System.Drawing.Point(22, 160)
        Me.CheckBox455.Name = "CheckBox455"
        Me.CheckBox455.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox455.TabIndex = 78
        Me.CheckBox455.Tag = " "
        Me.CheckBox455.Text = " "
        Me.CheckBox455.UseVisualStyleBackColor = True
        '
        'CheckBox456
        '
        Me.CheckBox456.AccessibleDescription = "59"
        Me.CheckBox456.AccessibleName = "1"
        Me.CheckBox456.AutoSize = True
        Me.CheckBox456.Location = New System.Drawing.Point(331, 229)
        Me.CheckBox456.Name = "CheckBox456"
        Me.CheckBox456.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox456.TabIndex = 104
        Me.CheckBox456.Tag = " "
        Me.CheckBox456.Text = " "
        Me.CheckBox456.UseVisualStyleBackColor = True
        '
        'CheckBox457
        '
        Me.CheckBox457.AccessibleDescription = "56"
        Me.CheckBox457.AccessibleName = "5"
        Me.CheckBox457.AutoSize = True
        Me.CheckBox457.Location = New System.Drawing.Point(22, 137)
        Me.CheckBox457.Name = "CheckBox457"
        Me.CheckBox457.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox457.TabIndex = 79
        Me.CheckBox457.Tag = " "
        Me.CheckBox457.Text = " "
        Me.CheckBox457.UseVisualStyleBackColor = True
        '
        'CheckBox458
        '
        Me.CheckBox458.AccessibleDescription = "59"
        Me.CheckBox458.AccessibleName = "2"
        Me.CheckBox458.AutoSize = True
        Me.CheckBox458.Location = New System.Drawing.Point(331, 252)
        Me.CheckBox458.Name = "CheckBox458"
        Me.CheckBox458.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox458.TabIndex = 103
        Me.CheckBox458.Tag = " "
        Me.CheckBox458.Text = " "
        Me.CheckBox458.UseVisualStyleBackColor = True
        '
        'CheckBox459
        '
        Me.CheckBox459.AccessibleDescription = "56"
        Me.CheckBox459.AccessibleName = "4"
        Me.CheckBox459.AutoSize = True
        Me.CheckBox459.Location = New System.Drawing.Point(22, 114)
        Me.CheckBox459.Name = "CheckBox459"
        Me.CheckBox459.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox459.TabIndex = 80
        Me.CheckBox459.Tag = " "
        Me.CheckBox459.Text = " "
        Me.CheckBox459.UseVisualStyleBackColor = True
        '
        'CheckBox460
        '
        Me.CheckBox460.AccessibleDescription = "59"
        Me.CheckBox460.AccessibleName = "3"
        Me.CheckBox460.AutoSize = True
        Me.CheckBox460.Location = New System.Drawing.Point(331, 275)
        Me.CheckBox460.Name = "CheckBox460"
        Me.CheckBox460.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox460.TabIndex = 102
        Me.CheckBox460.Tag = " "
        Me.CheckBox460.Text = " "
        Me.CheckBox460.UseVisualStyleBackColor = True
        '
        'CheckBox461
        '
        Me.CheckBox461.AccessibleDescription = "56"
        Me.CheckBox461.AccessibleName = "3"
        Me.CheckBox461.AutoSize = True
        Me.CheckBox461.Location = New System.Drawing.Point(22, 91)
        Me.CheckBox461.Name = "CheckBox461"
        Me.CheckBox461.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox461.TabIndex = 81
        Me.CheckBox461.Tag = " "
        Me.CheckBox461.Text = " "
        Me.CheckBox461.UseVisualStyleBackColor = True
        '
        'CheckBox462
        '
        Me.CheckBox462.AccessibleDescription = "59"
        Me.CheckBox462.AccessibleName = "4"
        Me.CheckBox462.AutoSize = True
        Me.CheckBox462.Location = New System.Drawing.Point(331, 298)
        Me.CheckBox462.Name = "CheckBox462"
        Me.CheckBox462.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox462.TabIndex = 101
        Me.CheckBox462.Tag = " "
        Me.CheckBox462.Text = " "
        Me.CheckBox462.UseVisualStyleBackColor = True
        '
        'CheckBox463
        '
        Me.CheckBox463.AccessibleDescription = "56"
        Me.CheckBox463.AccessibleName = "2"
        Me.CheckBox463.AutoSize = True
        Me.CheckBox463.Location = New System.Drawing.Point(22, 68)
        Me.CheckBox463.Name = "CheckBox463"
        Me.CheckBox463.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox463.TabIndex = 82
        Me.CheckBox463.Tag = " "
        Me.CheckBox463.Text = " "
        Me.CheckBox463.UseVisualStyleBackColor = True
        '
        'CheckBox464
        '
        Me.CheckBox464.AccessibleDescription = "56"
        Me.CheckBox464.AccessibleName = "1"
        Me.CheckBox464.AutoSize = True
        Me.CheckBox464.Location = New System.Drawing.Point(22, 45)
        Me.CheckBox464.Name = "CheckBox464"
        Me.CheckBox464.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox464.TabIndex = 83
        Me.CheckBox464.Tag = " "
        Me.CheckBox464.Text = " "
        Me.CheckBox464.UseVisualStyleBackColor = True
        '
        'CheckBox465
        '
        Me.CheckBox465.AccessibleDescription = "58"
        Me.CheckBox465.AccessibleName = "1"
        Me.CheckBox465.AutoSize = True
        Me.CheckBox465.Location = New System.Drawing.Point(331, 45)
        Me.CheckBox465.Name = "CheckBox465"
        Me.CheckBox465.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox465.TabIndex = 99
        Me.CheckBox465.Tag = " "
        Me.CheckBox465.Text = " "
        Me.CheckBox465.UseVisualStyleBackColor = True
        '
        'CheckBox466
        '
        Me.CheckBox466.AccessibleDescription = "58"
        Me.CheckBox466.AccessibleName = "0"
        Me.CheckBox466.AutoSize = True
        Me.CheckBox466.Location = New System.Drawing.Point(331, 22)
        Me.CheckBox466.Name = "CheckBox466"
        Me.CheckBox466.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox466.TabIndex = 84
        Me.CheckBox466.Tag = " "
        Me.CheckBox466.Text = " "
        Me.CheckBox466.UseVisualStyleBackColor = True
        '
        'CheckBox467
        '
        Me.CheckBox467.AccessibleDescription = "58"
        Me.CheckBox467.AccessibleName = "2"
        Me.CheckBox467.AutoSize = True
        Me.CheckBox467.Location = New System.Drawing.Point(331, 68)
        Me.CheckBox467.Name = "CheckBox467"
        Me.CheckBox467.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox467.TabIndex = 98
        Me.CheckBox467.Tag = " "
        Me.CheckBox467.Text = " "
        Me.CheckBox467.UseVisualStyleBackColor = True
        '
        'CheckBox468
        '
        Me.CheckBox468.AccessibleDescription = "57"
        Me.CheckBox468.AccessibleName = "7"
        Me.CheckBox468.AutoSize = True
        Me.CheckBox468.Location = New System.Drawing.Point(22, 367)
        Me.CheckBox468.Name = "CheckBox468"
        Me.CheckBox468.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox468.TabIndex = 85
        Me.CheckBox468.Tag = " "
        Me.CheckBox468.Text = " "
        Me.CheckBox468.UseVisualStyleBackColor = True
        '
        'CheckBox469
        '
        Me.CheckBox469.AccessibleDescription = "58"
        Me.CheckBox469.AccessibleName = "3"
        Me.CheckBox469.AutoSize = True
        Me.CheckBox469.Location = New System.Drawing.Point(331, 91)
        Me.CheckBox469.Name = "CheckBox469"
        Me.CheckBox469.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox469.TabIndex = 97
        Me.CheckBox469.Tag = " "
        Me.CheckBox469.Text = " "
        Me.CheckBox469.UseVisualStyleBackColor = True
        '
        'CheckBox470
        '
        Me.CheckBox470.AccessibleDescription = "57"
        Me.CheckBox470.AccessibleName = "6"
        Me.CheckBox470.AutoSize = True
        Me.CheckBox470.Location = New System.Drawing.Point(22, 344)
        Me.CheckBox470.Name = "CheckBox470"
        Me.CheckBox470.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox470.TabIndex = 86
        Me.CheckBox470.Tag = " "
        Me.CheckBox470.Text = " "
        Me.CheckBox470.UseVisualStyleBackColor = True
        '
        'CheckBox471
        '
        Me.CheckBox471.AccessibleDescription = "58"
        Me.CheckBox471.AccessibleName = "4"
        Me.CheckBox471.AutoSize = True
        Me.CheckBox471.Location = New System.Drawing.Point(331, 114)
        Me.CheckBox471.Name = "CheckBox471"
        Me.CheckBox471.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox471.TabIndex = 96
        Me.CheckBox471.Tag = " "
        Me.CheckBox471.Text = " "
        Me.CheckBox471.UseVisualStyleBackColor = True
        '
        'CheckBox472
        '
        Me.CheckBox472.AccessibleDescription = "57"
        Me.CheckBox472.AccessibleName = "5"
        Me.CheckBox472.AutoSize = True
        Me.CheckBox472.Location = New System.Drawing.Point(22, 321)
        Me.CheckBox472.Name = "CheckBox472"
        Me.CheckBox472.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox472.TabIndex = 87
        Me.CheckBox472.Tag = " "
        Me.CheckBox472.Text = " "
        Me.CheckBox472.UseVisualStyleBackColor = True
        '
        'CheckBox473
        '
        Me.CheckBox473.AccessibleDescription = "58"
        Me.CheckBox473.AccessibleName = "5"
        Me.CheckBox473.AutoSize = True
        Me.CheckBox473.Location = New System.Drawing.Point(331, 137)
        Me.CheckBox473.Name = "CheckBox473"
        Me.CheckBox473.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox473.TabIndex = 95
        Me.CheckBox473.Tag = " "
        Me.CheckBox473.Text = " "
        Me.CheckBox473.UseVisualStyleBackColor = True
        '
        'CheckBox474
        '
        Me.CheckBox474.AccessibleDescription = "57"
        Me.CheckBox474.AccessibleName = "4"
        Me.CheckBox474.AutoSize = True
        Me.CheckBox474.Location = New System.Drawing.Point(22, 298)
        Me.CheckBox474.Name = "CheckBox474"
        Me.CheckBox474.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox474.TabIndex = 88
        Me.CheckBox474.Tag = " "
        Me.CheckBox474.Text = " "
        Me.CheckBox474.UseVisualStyleBackColor = True
        '
        'CheckBox475
        '
        Me.CheckBox475.AccessibleDescription = "58"
        Me.CheckBox475.AccessibleName = "6"
        Me.CheckBox475.AutoSize = True
        Me.CheckBox475.Location = New System.Drawing.Point(331, 160)
        Me.CheckBox475.Name = "CheckBox475"
        Me.CheckBox475.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox475.TabIndex = 94
        Me.CheckBox475.Tag = " "
        Me.CheckBox475.Text = " "
        Me.CheckBox475.UseVisualStyleBackColor = True
        '
        'CheckBox476
        '
        Me.CheckBox476.AccessibleDescription = "57"
        Me.CheckBox476.AccessibleName = "3"
        Me.CheckBox476.AutoSize = True
        Me.CheckBox476.Location = New System.Drawing.Point(22, 275)
        Me.CheckBox476.Name = "CheckBox476"
        Me.CheckBox476.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox476.TabIndex = 89
        Me.CheckBox476.Tag = " "
        Me.CheckBox476.Text = " "
        Me.CheckBox476.UseVisualStyleBackColor = True
        '
        'CheckBox477
        '
        Me.CheckBox477.AccessibleDescription = "58"
        Me.CheckBox477.AccessibleName = "7"
        Me.CheckBox477.AutoSize = True
        Me.CheckBox477.Location = New System.Drawing.Point(331, 183)
        Me.CheckBox477.Name = "CheckBox477"
        Me.CheckBox477.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox477.TabIndex = 93
        Me.CheckBox477.Tag = " "
        Me.CheckBox477.Text = " "
        Me.CheckBox477.UseVisualStyleBackColor = True
        '
        'CheckBox478
        '
        Me.CheckBox478.AccessibleDescription = "57"
        Me.CheckBox478.AccessibleName = "2"
        Me.CheckBox478.AutoSize = True
        Me.CheckBox478.Location = New System.Drawing.Point(22, 252)
        Me.CheckBox478.Name = "CheckBox478"
        Me.CheckBox478.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox478.TabIndex = 90
        Me.CheckBox478.Tag = " "
        Me.CheckBox478.Text = " "
        Me.CheckBox478.UseVisualStyleBackColor = True
        '
        'CheckBox479
        '
        Me.CheckBox479.AccessibleDescription = "59"
        Me.CheckBox479.AccessibleName = "0"
        Me.CheckBox479.AutoSize = True
        Me.CheckBox479.Location = New System.Drawing.Point(331, 206)
        Me.CheckBox479.Name = "CheckBox479"
        Me.CheckBox479.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox479.TabIndex = 92
        Me.CheckBox479.Tag = " "
        Me.CheckBox479.Text = " "
        Me.CheckBox479.UseVisualStyleBackColor = True
        '
        'CheckBox480
        '
        Me.CheckBox480.AccessibleDescription = "57"
        Me.CheckBox480.AccessibleName = "1"
        Me.CheckBox480.AutoSize = True
        Me.CheckBox480.Location = New System.Drawing.Point(22, 229)
        Me.CheckBox480.Name = "CheckBox480"
        Me.CheckBox480.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox480.TabIndex = 91
        Me.CheckBox480.Tag = " "
        Me.CheckBox480.Text = " "
        Me.CheckBox480.UseVisualStyleBackColor = True
        '
        'TabPage16
        '
        Me.TabPage16.Controls.Add(Me.GroupBox16)
        Me.TabPage16.Location = New System.Drawing.Point(4, 40)
        Me.TabPage16.Name = "TabPage16"
        Me.TabPage16.Size = New System.Drawing.Size(865, 526)
        Me.TabPage16.TabIndex = 15
        Me.TabPage16.Tag = "17"
        Me.TabPage16.Text = "TabPage16"
        Me.TabPage16.UseVisualStyleBackColor = True
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.CheckBox481)
        Me.GroupBox16.Controls.Add(Me.CheckBox482)
        Me.GroupBox16.Controls.Add(Me.CheckBox483)
        Me.GroupBox16.Controls.Add(Me.CheckBox484)
        Me.GroupBox16.Controls.Add(Me.CheckBox485)
        Me.GroupBox16.Controls.Add(Me.CheckBox486)
        Me.GroupBox16.Controls.Add(Me.CheckBox487)
        Me.GroupBox16.Controls.Add(Me.CheckBox488)
        Me.GroupBox16.Controls.Add(Me.CheckBox489)
        Me.GroupBox16.Controls.Add(Me.CheckBox490)
        Me.GroupBox16.Controls.Add(Me.CheckBox491)
        Me.GroupBox16.Controls.Add(Me.CheckBox492)
        Me.GroupBox16.Controls.Add(Me.CheckBox493)
        Me.GroupBox16.Controls.Add(Me.CheckBox494)
        Me.GroupBox16.Controls.Add(Me.CheckBox495)
        Me.GroupBox16.Controls.Add(Me.CheckBox496)
        Me.GroupBox16.Controls.Add(Me.CheckBox497)
        Me.GroupBox16.Controls.Add(Me.CheckBox498)
        Me.GroupBox16.Controls.Add(Me.CheckBox499)
        Me.GroupBox16.Controls.Add(Me.CheckBox500)
        Me.GroupBox16.Controls.Add(Me.CheckBox501)
        Me.GroupBox16.Controls.Add(Me.CheckBox502)
        Me.GroupBox16.Controls.Add(Me.CheckBox503)
        Me.GroupBox16.Controls.Add(Me.CheckBox504)
        Me.GroupBox16.Controls.Add(Me.CheckBox505)
        Me.GroupBox16.Controls.Add(Me.CheckBox506)
        Me.GroupBox16.Controls.Add(Me.CheckBox507)
        Me.GroupBox16.Controls.Add(Me.CheckBox508)
        Me.GroupBox16.Controls.Add(Me.CheckBox509)
        Me.GroupBox16.Controls.Add(Me.CheckBox510)
        Me.GroupBox16.Controls.Add(Me.CheckBox511)
        Me.GroupBox16.Controls.Add(Me.CheckBox512)
        Me.GroupBox16.Location = New System.Drawing.Point(66, 55)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(643, 399)
        Me.GroupBox16.TabIndex = 123
        Me.GroupBox16.TabStop = False
        '
        'CheckBox481
        '
        Me.CheckBox481.AccessibleDescription = "60"
        Me.CheckBox481.AccessibleName = "0"
        Me.CheckBox481.AutoSize = True
        Me.CheckBox481.Location = New System.Drawing.Point(22, 22)
        Me.CheckBox481.Name = "CheckBox481"
        Me.CheckBox481.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox481.TabIndex = 100
        Me.CheckBox481.Tag = " "
        Me.CheckBox481.Text = " "
        Me.CheckBox481.UseVisualStyleBackColor = True
        '
        'CheckBox482
        '
        Me.CheckBox482.AccessibleDescription = "63"
        Me.CheckBox482.AccessibleName = "6"
        Me.CheckBox482.AutoSize = True
        Me.CheckBox482.Location = New System.Drawing.Point(331, 344)
        Me.CheckBox482.Name = "CheckBox482"
        Me.CheckBox482.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox482.TabIndex = 107
        Me.CheckBox482.Tag = " "
        Me.CheckBox482.Text = " "
        Me.CheckBox482.UseVisualStyleBackColor = True
        '
        'CheckBox483
        '
        Me.CheckBox483.AccessibleDescription = "61"
        Me.CheckBox483.AccessibleName = "0"
        Me.CheckBox483.AutoSize = True
        Me.CheckBox483.Location = New System.Drawing.Point(22, 206)
        Me.CheckBox483.Name = "CheckBox483"
        Me.CheckBox483.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox483.TabIndex = 76
        Me.CheckBox483.Tag = " "
        Me.CheckBox483.Text = " "
        Me.CheckBox483.UseVisualStyleBackColor = True
        '
        'CheckBox484
        '
        Me.CheckBox484.AccessibleDescription = "63"
        Me.CheckBox484.AccessibleName = "7"
        Me.CheckBox484.AutoSize = True
        Me.CheckBox484.Location = New System.Drawing.Point(331, 367)
        Me.CheckBox484.Name = "CheckBox484"
        Me.CheckBox484.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox484.TabIndex = 106
        Me.CheckBox484.Tag = " "
        Me.CheckBox484.Text = " "
        Me.CheckBox484.UseVisualStyleBackColor = True
        '
        'CheckBox485
        '
        Me.CheckBox485.AccessibleDescription = "60"
        Me.CheckBox485.AccessibleName = "7"
        Me.CheckBox485.AutoSize = True
        Me.CheckBox485.Location = New System.Drawing.Point(22, 183)
        Me.CheckBox485.Name = "CheckBox485"
        Me.CheckBox485.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox485.TabIndex = 77
        Me.CheckBox485.Tag = " "
        Me.CheckBox485.Text = " "
        Me.CheckBox485.UseVisualStyleBackColor = True
        '
        'CheckBox486
        '
        Me.CheckBox486.AccessibleDescription = "63"
        Me.CheckBox486.AccessibleName = "5"
        Me.CheckBox486.AutoSize = True
        Me.CheckBox486.Location = New System.Drawing.Point(331, 321)
        Me.CheckBox486.Name = "CheckBox486"
        Me.CheckBox486.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox486.TabIndex = 105
        Me.CheckBox486.Tag = " "
        Me.CheckBox486.Text = " "
        Me.CheckBox486.UseVisualStyleBackColor = True
        '
        'CheckBox487
        '
        Me.CheckBox487.AccessibleDescription = "60"
        Me.CheckBox487.AccessibleName = "6"
        Me.CheckBox487.AutoSize = True
        Me.CheckBox487.Location = New System.Drawing.Point(22, 160)
        Me.CheckBox487.Name = "CheckBox487"
        Me.CheckBox487.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox487.TabIndex = 78
        Me.CheckBox487.Tag = " "
        Me.CheckBox487.Text = " "
        Me.CheckBox487.UseVisualStyleBackColor = True
        '
        'CheckBox488
        '
        Me.CheckBox488.AccessibleDescription = "63"
        Me.CheckBox488.AccessibleName = "1"
        Me.CheckBox488.AutoSize = True
        Me.CheckBox488.Location = New System.Drawing.Point(331, 229)
        Me.CheckBox488.Name = "CheckBox488"
        Me.CheckBox488.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox488.TabIndex = 104
        Me.CheckBox488.Tag = " "
        Me.CheckBox488.Text = " "
        Me.CheckBox488.UseVisualStyleBackColor = True
        '
        'CheckBox489
        '
        Me.CheckBox489.AccessibleDescription = "60"
        Me.CheckBox489.AccessibleName = "5"
        Me.CheckBox489.AutoSize = True
        Me.CheckBox489.Location = New System.Drawing.Point(22, 137)
        Me.CheckBox489.Name = "CheckBox489"
        Me.CheckBox489.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox489.TabIndex = 79
        Me.CheckBox489.Tag = " "
        Me.CheckBox489.Text = " "
        Me.CheckBox489.UseVisualStyleBackColor = True
        '
        'CheckBox490
        '
        Me.CheckBox490.AccessibleDescription = "63"
        Me.CheckBox490.AccessibleName = "2"
        Me.CheckBox490.AutoSize = True
        Me.CheckBox490.Location = New System.Drawing.Point(331, 252)
        Me.CheckBox490.Name = "CheckBox490"
        Me.CheckBox490.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox490.TabIndex = 103
        Me.CheckBox490.Tag = " "
        Me.CheckBox490.Text = " "
        Me.CheckBox490.UseVisualStyleBackColor = True
        '
        'CheckBox491
        '
        Me.CheckBox491.AccessibleDescription = "60"
        Me.CheckBox491.AccessibleName = "4"
        Me.CheckBox491.AutoSize = True
        Me.CheckBox491.Location = New System.Drawing.Point(22, 114)
        Me.CheckBox491.Name = "CheckBox491"
        Me.CheckBox491.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox491.TabIndex = 80
        Me.CheckBox491.Tag = " "
        Me.CheckBox491.Text = " "
        Me.CheckBox491.UseVisualStyleBackColor = True
        '
        'CheckBox492
        '
        Me.CheckBox492.AccessibleDescription = "63"
        Me.CheckBox492.AccessibleName = "3"
        Me.CheckBox492.AutoSize = True
        Me.CheckBox492.Location = New System.Drawing.Point(331, 275)
        Me.CheckBox492.Name = "CheckBox492"
        Me.CheckBox492.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox492.TabIndex = 102
        Me.CheckBox492.Tag = " "
        Me.CheckBox492.Text = " "
        Me.CheckBox492.UseVisualStyleBackColor = True
        '
        'CheckBox493
        '
        Me.CheckBox493.AccessibleDescription = "60"
        Me.CheckBox493.AccessibleName = "3"
        Me.CheckBox493.AutoSize = True
        Me.CheckBox493.Location = New System.Drawing.Point(22, 91)
        Me.CheckBox493.Name = "CheckBox493"
        Me.CheckBox493.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox493.TabIndex = 81
        Me.CheckBox493.Tag = " "
        Me.CheckBox493.Text = " "
        Me.CheckBox493.UseVisualStyleBackColor = True
        '
        'CheckBox494
        '
        Me.CheckBox494.AccessibleDescription = "63"
        Me.CheckBox494.AccessibleName = "4"
        Me.CheckBox494.AutoSize = True
        Me.CheckBox494.Location = New System.Drawing.Point(331, 298)
        Me.CheckBox494.Name = "CheckBox494"
        Me.CheckBox494.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox494.TabIndex = 101
        Me.CheckBox494.Tag = " "
        Me.CheckBox494.Text = " "
        Me.CheckBox494.UseVisualStyleBackColor = True
        '
        'CheckBox495
        '
        Me.CheckBox495.AccessibleDescription = "60"
        Me.CheckBox495.AccessibleName = "2"
        Me.CheckBox495.AutoSize = True
        Me.CheckBox495.Location = New System.Drawing.Point(22, 68)
        Me.CheckBox495.Name = "CheckBox495"
        Me.CheckBox495.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox495.TabIndex = 82
        Me.CheckBox495.Tag = " "
        Me.CheckBox495.Text = " "
        Me.CheckBox495.UseVisualStyleBackColor = True
        '
        'CheckBox496
        '
        Me.CheckBox496.AccessibleDescription = "60"
        Me.CheckBox496.AccessibleName = "1"
        Me.CheckBox496.AutoSize = True
        Me.CheckBox496.Location = New System.Drawing.Point(22, 45)
        Me.CheckBox496.Name = "CheckBox496"
        Me.CheckBox496.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox496.TabIndex = 83
        Me.CheckBox496.Tag = " "
        Me.CheckBox496.Text = " "
        Me.CheckBox496.UseVisualStyleBackColor = True
        '
        'CheckBox497
        '
        Me.CheckBox497.AccessibleDescription = "62"
        Me.CheckBox497.AccessibleName = "1"
        Me.CheckBox497.AutoSize = True
        Me.CheckBox497.Location = New System.Drawing.Point(331, 45)
        Me.CheckBox497.Name = "CheckBox497"
        Me.CheckBox497.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox497.TabIndex = 99
        Me.CheckBox497.Tag = " "
        Me.CheckBox497.Text = " "
        Me.CheckBox497.UseVisualStyleBackColor = True
        '
        'CheckBox498
        '
        Me.CheckBox498.AccessibleDescription = "62"
        Me.CheckBox498.AccessibleName = "0"
        Me.CheckBox498.AutoSize = True
        Me.CheckBox498.Location = New System.Drawing.Point(331, 22)
        Me.CheckBox498.Name = "CheckBox498"
        Me.CheckBox498.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox498.TabIndex = 84
        Me.CheckBox498.Tag = " "
        Me.CheckBox498.Text = " "
        Me.CheckBox498.UseVisualStyleBackColor = True
        '
        'CheckBox499
        '
        Me.CheckBox499.AccessibleDescription = "62"
        Me.CheckBox499.AccessibleName = "2"
        Me.CheckBox499.AutoSize = True
        Me.CheckBox499.Location = New System.Drawing.Point(331, 68)
        Me.CheckBox499.Name = "CheckBox499"
        Me.CheckBox499.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox499.TabIndex = 98
        Me.CheckBox499.Tag = " "
        Me.CheckBox499.Text = " "
        Me.CheckBox499.UseVisualStyleBackColor = True
        '
        'CheckBox500
        '
        Me.CheckBox500.AccessibleDescription = "61"
        Me.CheckBox500.AccessibleName = "7"
        Me.CheckBox500.AutoSize = True
        Me.CheckBox500.Location = New System.Drawing.Point(22, 367)
        Me.CheckBox500.Name = "CheckBox500"
        Me.CheckBox500.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox500.TabIndex = 85
        Me.CheckBox500.Tag = " "
        Me.CheckBox500.Text = " "
        Me.CheckBox500.UseVisualStyleBackColor = True
        '
        'CheckBox501
        '
        Me.CheckBox501.AccessibleDescription = "62"
        Me.CheckBox501.AccessibleName = "3"
        Me.CheckBox501.AutoSize = True
        Me.CheckBox501.Location = New System.Drawing.Point(331, 91)
        Me.CheckBox501.Name = "CheckBox501"
        Me.CheckBox501.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox501.TabIndex = 97
        Me.CheckBox501.Tag = " "
        Me.CheckBox501.Text = " "
        Me.CheckBox501.UseVisualStyleBackColor = True
        '
        'CheckBox502
        '
        Me.CheckBox502.AccessibleDescription = "61"
        Me.CheckBox502.AccessibleName = "6"
        Me.CheckBox502.AutoSize = True
        Me.CheckBox502.Location = New System.Drawing.Point(22, 344)
        Me.CheckBox502.Name = "CheckBox502"
        Me.CheckBox502.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox502.TabIndex = 86
        Me.CheckBox502.Tag = " "
        Me.CheckBox502.Text = " "
        Me.CheckBox502.UseVisualStyleBackColor = True
        '
        'CheckBox503
        '
        Me.CheckBox503.AccessibleDescription = "62"
        Me.CheckBox503.AccessibleName = "4"
        Me.CheckBox503.AutoSize = True
        Me.CheckBox503.Location = New System.Drawing.Point(331, 114)
        Me.CheckBox503.Name = "CheckBox503"
        Me.CheckBox503.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox503.TabIndex = 96
        Me.CheckBox503.Tag = " "
        Me.CheckBox503.Text = " "
        Me.CheckBox503.UseVisualStyleBackColor = True
        '
        'CheckBox504
        '
        Me.CheckBox504.AccessibleDescription = "61"
        Me.CheckBox504.AccessibleName = "5"
        Me.CheckBox504.AutoSize = True
        Me.CheckBox504.Location = New System.Drawing.Point(22, 321)
        Me.CheckBox504.Name = "CheckBox504"
        Me.CheckBox504.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox504.TabIndex = 87
        Me.CheckBox504.Tag = " "
        Me.CheckBox504.Text = " "
        Me.CheckBox504.UseVisualStyleBackColor = True
        '
        'CheckBox505
        '
        Me.CheckBox505.AccessibleDescription = "62"
        Me.CheckBox505.AccessibleName = "5"
        Me.CheckBox505.AutoSize = True
        Me.CheckBox505.Location = New System.Drawing.Point(331, 137)
        Me.CheckBox505.Name = "CheckBox505"
        Me.CheckBox505.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox505.TabIndex = 95
        Me.CheckBox505.Tag = " "
        Me.CheckBox505.Text = " "
        Me.CheckBox505.UseVisualStyleBackColor = True
        '
        'CheckBox506
        '
        Me.CheckBox506.AccessibleDescription = "61"
        Me.CheckBox506.AccessibleName = "4"
        Me.CheckBox506.AutoSize = True
        Me.CheckBox506.Location = New System.Drawing.Point(22, 298)
        Me.CheckBox506.Name = "CheckBox506"
        Me.CheckBox506.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox506.TabIndex = 88
        Me.CheckBox506.Tag = " "
        Me.CheckBox506.Text = " "
        Me.CheckBox506.UseVisualStyleBackColor = True
        '
        'CheckBox507
        '
        Me.CheckBox507.AccessibleDescription = "62"
        Me.CheckBox507.AccessibleName = "6"
        Me.CheckBox507.AutoSize = True
        Me.CheckBox507.Location = New System.Drawing.Point(331, 160)
        Me.CheckBox507.Name = "CheckBox507"
        Me.CheckBox507.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox507.TabIndex = 94
        Me.CheckBox507.Tag = " "
        Me.CheckBox507.Text = " "
        Me.CheckBox507.UseVisualStyleBackColor = True
        '
        'CheckBox508
        '
        Me.CheckBox508.AccessibleDescription = "61"
        Me.CheckBox508.AccessibleName = "3"
        Me.CheckBox508.AutoSize = True
        Me.CheckBox508.Location = New System.Drawing.Point(22, 275)
        Me.CheckBox508.Name = "CheckBox508"
        Me.CheckBox508.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox508.TabIndex = 89
        Me.CheckBox508.Tag = " "
        Me.CheckBox508.Text = " "
        Me.CheckBox508.UseVisualStyleBackColor = True
        '
        'CheckBox509
        '
        Me.CheckBox509.AccessibleDescription = "62"
        Me.CheckBox509.AccessibleName = "7"
        Me.CheckBox509.AutoSize = True
        Me.CheckBox509.Location = New System.Drawing.Point(331, 183)
        Me.CheckBox509.Name = "CheckBox509"
        Me.CheckBox509.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox509.TabIndex = 93
        Me.CheckBox509.Tag = " "
        Me.CheckBox509.Text = " "
        Me.CheckBox509.UseVisualStyleBackColor = True
        '
        'CheckBox510
        '
        Me.CheckBox510.AccessibleDescription = "61"
        Me.CheckBox510.AccessibleName = "2"
        Me.CheckBox510.AutoSize = True
        Me.CheckBox510.Location = New System.Drawing.Point(22, 252)
        Me.CheckBox510.Name = "CheckBox510"
        Me.CheckBox510.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox510.TabIndex = 90
        Me.CheckBox510.Tag = " "
        Me.CheckBox510.Text = " "
        Me.CheckBox510.UseVisualStyleBackColor = True
        '
        'CheckBox511
        '
        Me.CheckBox511.AccessibleDescription = "63"
        Me.CheckBox511.AccessibleName = "0"
        Me.CheckBox511.AutoSize = True
        Me.CheckBox511.Location = New System.Drawing.Point(331, 206)
        Me.CheckBox511.Name = "CheckBox511"
        Me.CheckBox511.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox511.TabIndex = 92
        Me.CheckBox511.Tag = " "
        Me.CheckBox511.Text = " "
        Me.CheckBox511.UseVisualStyleBackColor = True
        '
        'CheckBox512
        '
        Me.CheckBox512.AccessibleDescription = "61"
        Me.CheckBox512.AccessibleName = "1"
        Me.CheckBox512.AutoSize = True
        Me.CheckBox512.Location = New System.Drawing.Point(22, 229)
        Me.CheckBox512.Name = "CheckBox512"
        Me.CheckBox512.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox512.TabIndex = 91
        Me.CheckBox512.Tag = " "
        Me.CheckBox512.Text = " "
        Me.CheckBox512.UseVisualStyleBackColor = True
        '
        'TabPage17
        '
        Me.TabPage17.Controls.Add(Me.GroupBox17)
        Me.TabPage17.Location = New System.Drawing.Point(4, 40)
        Me.TabPage17.Name = "TabPage17"
        Me.TabPage17.Size = New System.Drawing.Size(865, 526)
        Me.TabPage17.TabIndex = 16
        Me.TabPage17.Tag = "18"
        Me.TabPage17.Text = "TabPage17"
        Me.TabPage17.UseVisualStyleBackColor = True
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.CheckBox513)
        Me.GroupBox17.Controls.Add(Me.CheckBox514)
        Me.GroupBox17.Controls.Add(Me.CheckBox515)
        Me.GroupBox17.Controls.Add(Me.CheckBox516)
        Me.GroupBox17.Controls.Add(Me.CheckBox517)
        Me.GroupBox17.Controls.Add(Me.CheckBox518)
        Me.GroupBox17.Controls.Add(Me.CheckBox519)
        Me.GroupBox17.Controls.Add(Me.CheckBox520)
        Me.GroupBox17.Controls.Add(Me.CheckBox521)
        Me.GroupBox17.Controls.Add(Me.CheckBox522)
        Me.GroupBox17.Controls.Add(Me.CheckBox523)
        Me.GroupBox17.Controls.Add(Me.CheckBox524)
        Me.GroupBox17.Controls.Add(Me.CheckBox525)
        Me.GroupBox17.Controls.Add(Me.CheckBox526)
        Me.GroupBox17.Controls.Add(Me.CheckBox527)
        Me.GroupBox17.Controls.Add(Me.CheckBox528)
        Me.GroupBox17.Controls.Add(Me.CheckBox529)
        Me.GroupBox17.Controls.Add(Me.CheckBox530)
        Me.GroupBox17.Controls.Add(Me.CheckBox531)
        Me.GroupBox17.Controls.Add(Me.CheckBox532)
        Me.GroupBox17.Controls.Add(Me.CheckBox533)
        Me.GroupBox17.Controls.Add(Me.CheckBox534)
        Me.GroupBox17.Controls.Add(Me.CheckBox535)
        Me.GroupBox17.Controls.Add(Me.CheckBox536)
        Me.GroupBox17.Controls.Add(Me.CheckBox537)
        Me.GroupBox17.Controls.Add(Me.CheckBox538)
        Me.GroupBox17.Controls.Add(Me.CheckBox539)
        Me.GroupBox17.Controls.Add(Me.CheckBox540)
        Me.GroupBox17.Controls.Add(Me.CheckBox541)
        Me.GroupBox17.Controls.Add(Me.CheckBox542)
        Me.GroupBox17.Controls.Add(Me.CheckBox543)
        Me.GroupBox17.Controls.Add(Me.CheckBox544)
        Me.GroupBox17.Location = New System.Drawing.Point(66, 55)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(643, 399)
        Me.GroupBox17.TabIndex = 124
        Me.GroupBox17.TabStop = False
        '
        'CheckBox513
        '
        Me.CheckBox513.AccessibleDescription = "64"
        Me.CheckBox513.AccessibleName = "0"
        Me.CheckBox513.AutoSize = True
        Me.CheckBox513.Location = New System.Drawing.Point(22, 22)
        Me.CheckBox513.Name = "CheckBox513"
        Me.CheckBox513.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox513.TabIndex = 100
        Me.CheckBox513.Tag = " "
        Me.CheckBox513.Text = " "
        Me.CheckBox513.UseVisualStyleBackColor = True
        '
        'CheckBox514
        '
        Me.CheckBox514.AccessibleDescription = "67"
        Me.CheckBox514.AccessibleName = "6"
        Me.CheckBox514.AutoSize = True
        Me.CheckBox514.Location = New System.Drawing.Point(331, 344)
        Me.CheckBox514.Name = "CheckBox514"
        Me.CheckBox514.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox514.TabIndex = 107
        Me.CheckBox514.Tag = " "
        Me.CheckBox514.Text = " "
        Me.CheckBox514.UseVisualStyleBackColor = True
        '
        'CheckBox515
        '
        Me.CheckBox515.AccessibleDescription = "65"
        Me.CheckBox515.AccessibleName = "0"
        Me.CheckBox515.AutoSize = True
        Me.CheckBox515.Location = New System.Drawing.Point(22, 206)
        Me.CheckBox515.Name = "CheckBox515"
        Me.CheckBox515.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox515.TabIndex = 76
        Me.CheckBox515.Tag = " "
        Me.CheckBox515.Text = " "
        Me.CheckBox515.UseVisualStyleBackColor = True
        '
        'CheckBox516
        '
        Me.CheckBox516.AccessibleDescription = "67"
        Me.CheckBox516.AccessibleName = "7"
        Me.CheckBox516.AutoSize = True
        Me.CheckBox516.Location = New System.Drawing.Point(331, 367)
        Me.CheckBox516.Name = "CheckBox516"
        Me.CheckBox516.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox516.TabIndex = 106
        Me.CheckBox516.Tag = " "
        Me.CheckBox516.Text = " "
        Me.CheckBox516.UseVisualStyleBackColor = True
        '
        'CheckBox517
        '
        Me.CheckBox517.AccessibleDescription = "64"
        Me.CheckBox517.AccessibleName = "7"
        Me.CheckBox517.AutoSize = True
        Me.CheckBox517.Location = New System.Drawing.Point(22, 183)
        Me.CheckBox517.Name = "CheckBox517"
        Me.CheckBox517.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox517.TabIndex = 77
        Me.CheckBox517.Tag = " "
        Me.CheckBox517.Text = " "
        Me.CheckBox517.UseVisualStyleBackColor = True
        '
        'CheckBox518
        '
        Me.CheckBox518.AccessibleDescription = "67"
        Me.CheckBox518.AccessibleName = "5"
        Me.CheckBox518.AutoSize = True
        Me.CheckBox518.Location = New System.Drawing.Point(331, 321)
        Me.CheckBox518.Name = "CheckBox518"
        Me.CheckBox518.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox518.TabIndex = 105
        Me.CheckBox518.Tag = " "
        Me.CheckBox518.Text = " "
        Me.CheckBox518.UseVisualStyleBackColor = True
        '
        'CheckBox519
        '
        Me.CheckBox519.AccessibleDescription = "64"
        Me.CheckBox519.AccessibleName = "6"
        Me.CheckBox519.AutoSize = True
        Me.CheckBox519.Location = New System.Drawing.Point(22, 160)
        Me.CheckBox519.Name = "CheckBox519"
        Me.CheckBox519.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox519.TabIndex = 78
        Me.CheckBox519.Tag = " "
        Me.CheckBox519.Text = " "
        Me.CheckBox519.UseVisualStyleBackColor = True
        '
        'CheckBox520
        '
        Me.CheckBox520.AccessibleDescription = "67"
        Me.CheckBox520.AccessibleName = "1"
        Me.CheckBox520.AutoSize = True
        Me.CheckBox520.Location = New System.Drawing.Point(331, 229)
        Me.CheckBox520.Name = "CheckBox520"
        Me.CheckBox520.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox520.TabIndex = 104
        Me.CheckBox520.Tag = " "
        Me.CheckBox520.Text = " "
        Me.CheckBox520.UseVisualStyleBackColor = True
        '
        'CheckBox521
        '
        Me.CheckBox521.AccessibleDescription = "64"
        Me.CheckBox521.AccessibleName = "5"
        Me.CheckBox521.AutoSize = True
        Me.CheckBox521.Location = New System.Drawing.Point(22, 137)
        Me.CheckBox521.Name = "CheckBox521"
        Me.CheckBox521.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox521.TabIndex = 79
        Me.CheckBox521.Tag = " "
        Me.CheckBox521.Text = " "
        Me.CheckBox521.UseVisualStyleBackColor = True
        '
        'CheckBox522
        '
        Me.CheckBox522.AccessibleDescription = "67"
        Me.CheckBox522.AccessibleName = "2"
        Me.CheckBox522.AutoSize = True
        Me.CheckBox522.Location = New System.Drawing.Point(331, 252)
        Me.CheckBox522.Name = "CheckBox522"
        Me.CheckBox522.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox522.TabIndex = 103
        Me.CheckBox522.Tag = " "
        Me.CheckBox522.Text = " "
        Me.CheckBox522.UseVisualStyleBackColor = True
        '
        'CheckBox523
        '
        Me.CheckBox523.AccessibleDescription = "64"
        Me.CheckBox523.AccessibleName = "4"
        Me.CheckBox523.AutoSize = True
        Me.CheckBox523.Location = New System.Drawing.Point(22, 114)
        Me.CheckBox523.Name = "CheckBox523"
        Me.CheckBox523.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox523.TabIndex = 80
        Me.CheckBox523.Tag = " "
        Me.CheckBox523.Text = " "
        Me.CheckBox523.UseVisualStyleBackColor = True
        '
        'CheckBox524
        '
        Me.CheckBox524.AccessibleDescription = "67"
        Me.CheckBox524.AccessibleName = "3"
        Me.CheckBox524.AutoSize = True
        Me.CheckBox524.Location = New System.Drawing.Point(331, 275)
        Me.CheckBox524.Name = "CheckBox524"
        Me.CheckBox524.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox524.TabIndex = 102
        Me.CheckBox524.Tag = " "
        Me.CheckBox524.Text = " "
        Me.CheckBox524.UseVisualStyleBackColor = True
        '
        'CheckBox525
        '
        Me.CheckBox525.AccessibleDescription = "64"
        Me.CheckBox525.AccessibleName = "3"
        Me.CheckBox525.AutoSize = True
        Me.CheckBox525.Location = New System.Drawing.Point(22, 91)
        Me.CheckBox525.Name = "CheckBox525"
        Me.CheckBox525.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox525.TabIndex = 81
        Me.CheckBox525.Tag = " "
        Me.CheckBox525.Text = " "
        Me.CheckBox525.UseVisualStyleBackColor = True
        '
        'CheckBox526
        '
        Me.CheckBox526.AccessibleDescription = "67"
        Me.CheckBox526.AccessibleName = "4"
        Me.CheckBox526.AutoSize = True
        Me.CheckBox526.Location = New System.Drawing.Point(331, 298)
        Me.CheckBox526.Name = "CheckBox526"
        Me.CheckBox526.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox526.TabIndex = 101
        Me.CheckBox526.Tag = " "
        Me.CheckBox526.Text = " "
        Me.CheckBox526.UseVisualStyleBackColor = True
        '
        'CheckBox527
        '
        Me.CheckBox527.AccessibleDescription = "64"
        Me.CheckBox527.AccessibleName = "2"
        Me.CheckBox527.AutoSize = True
        Me.CheckBox527.Location = New System.Drawing.Point(22, 68)
        Me.CheckBox527.Name = "CheckBox527"
        Me.CheckBox527.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox527.TabIndex = 82
        Me.CheckBox527.Tag = " "
        Me.CheckBox527.Text = " "
        Me.CheckBox527.UseVisualStyleBackColor = True
        '
        'CheckBox528
        '
        Me.CheckBox528.AccessibleDescription = "64"
        Me.CheckBox528.AccessibleName = "1"
        Me.CheckBox528.AutoSize = True
        Me.CheckBox528.Location = New System.Drawing.Point(22, 45)
        Me.CheckBox528.Name = "CheckBox528"
        Me.CheckBox528.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox528.TabIndex = 83
        Me.CheckBox528.Tag = " "
        Me.CheckBox528.Text = " "
        Me.CheckBox528.UseVisualStyleBackColor = True
        '
        'CheckBox529
        '
        Me.CheckBox529.AccessibleDescription = "66"
        Me.CheckBox529.AccessibleName = "1"
        Me.CheckBox529.AutoSize = True
        Me.CheckBox529.Location = New System.Drawing.Point(331, 45)
        Me.CheckBox529.Name = "CheckBox529"
        Me.CheckBox529.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox529.TabIndex = 99
        Me.CheckBox529.Tag = " "
        Me.CheckBox529.Text = " "
        Me.CheckBox529.UseVisualStyleBackColor = True
        '
        'CheckBox530
        '
        Me.CheckBox530.AccessibleDescription = "66"
        Me.CheckBox530.AccessibleName = "0"
        Me.CheckBox530.AutoSize = True
        Me.CheckBox530.Location = New System.Drawing.Point(331, 22)
        Me.CheckBox530.Name = "CheckBox530"
        Me.CheckBox530.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox530.TabIndex = 84
        Me.CheckBox530.Tag = " "
        Me.CheckBox530.Text = " "
        Me.CheckBox530.UseVisualStyleBackColor = True
        '
        'CheckBox531
        '
        Me.CheckBox531.AccessibleDescription = "66"
        Me.CheckBox531.AccessibleName = "2"
        Me.CheckBox531.AutoSize = True
        Me.CheckBox531.Location = New System.Drawing.Point(331, 68)
        Me.CheckBox531.Name = "CheckBox531"
        Me.CheckBox531.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox531.TabIndex = 98
        Me.CheckBox531.Tag = " "
        Me.CheckBox531.Text = " "
        Me.CheckBox531.UseVisualStyleBackColor = True
        '
        'CheckBox532
        '
        Me.CheckBox532.AccessibleDescription = "65"
        Me.CheckBox532.AccessibleName = "7"
        Me.CheckBox532.AutoSize = True
        Me.CheckBox532.Location = New System.Drawing.Point(22, 367)
        Me.CheckBox532.Name = "CheckBox532"
        Me.CheckBox532.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox532.TabIndex = 85
        Me.CheckBox532.Tag = " "
        Me.CheckBox532.Text = " "
        Me.CheckBox532.UseVisualStyleBackColor = True
        '
        'CheckBox533
        '
        Me.CheckBox533.AccessibleDescription = "66"
        Me.CheckBox533.AccessibleName = "3"
        Me.CheckBox533.AutoSize = True
        Me.CheckBox533.Location = New System.Drawing.Point(331, 91)
        Me.CheckBox533.Name = "CheckBox533"
        Me.CheckBox533.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox533.TabIndex = 97
        Me.CheckBox533.Tag = " "
        Me.CheckBox533.Text = " "
        Me.CheckBox533.UseVisualStyleBackColor = True
        '
        'CheckBox534
        '
        Me.CheckBox534.AccessibleDescription = "65"
        Me.CheckBox534.AccessibleName = "6"
        Me.CheckBox534.AutoSize = True
        Me.CheckBox534.Location = New System.Drawing.Point(22, 344)
        Me.CheckBox534.Name = "CheckBox534"
        Me.CheckBox534.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox534.TabIndex = 86
        Me.CheckBox534.Tag = " "
        Me.CheckBox534.Text = " "
        Me.CheckBox534.UseVisualStyleBackColor = True
        '
        'CheckBox535
        '
        Me.CheckBox535.AccessibleDescription = "66"
        Me.CheckBox535.AccessibleName = "4"
        Me.CheckBox535.AutoSize = True
        Me.CheckBox535.Location = New System.Drawing.Point(331, 114)
        Me.CheckBox535.Name = "CheckBox535"
        Me.CheckBox535.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox535.TabIndex = 96
        Me.CheckBox535.Tag = " "
        Me.CheckBox535.Text = " "
        Me.CheckBox535.UseVisualStyleBackColor = True
        '
        'CheckBox536
        '
        Me.CheckBox536.AccessibleDescription = "65"
        Me.CheckBox536.AccessibleName = "5"
        Me.CheckBox536.AutoSize = True
        Me.CheckBox536.Location = New System.Drawing.Point(22, 321)
        Me.CheckBox536.Name = "CheckBox536"
        Me.CheckBox536.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox536.TabIndex = 87
        Me.CheckBox536.Tag = " "
        Me.CheckBox536.Text = " "
        Me.CheckBox536.UseVisualStyleBackColor = True
        '
        'CheckBox537
        '
        Me.CheckBox537.AccessibleDescription = "66"
        Me.CheckBox537.AccessibleName = "5"
        Me.CheckBox537.AutoSize = True
        Me.CheckBox537.Location = New System.Drawing.Point(331, 137)
        Me.CheckBox537.Name = "CheckBox537"
        Me.CheckBox537.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox537.TabIndex = 95
        Me.CheckBox537.Tag = " "
        Me.CheckBox537.Text = " "
        Me.CheckBox537.UseVisualStyleBackColor = True
        '
        'CheckBox538
        '
        Me.CheckBox538.AccessibleDescription = "65"
        Me.CheckBox538.AccessibleName = "4"
        Me.CheckBox538.AutoSize = True
        Me.CheckBox538.Location = New System.Drawing.Point(22, 298)
        Me.CheckBox538.Name = "CheckBox538"
        Me.CheckBox538.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox538.TabIndex = 88
        Me.CheckBox538.Tag = " "
        Me.CheckBox538.Text = " "
        Me.CheckBox538.UseVisualStyleBackColor = True
        '
        'CheckBox539
        '
        Me.CheckBox539.AccessibleDescription = "66"
        Me.CheckBox539.AccessibleName = "6"
        Me.CheckBox539.AutoSize = True
        Me.CheckBox539.Location = New System.Drawing.Point(331, 160)
        Me.CheckBox539.Name = "CheckBox539"
        Me.CheckBox539.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox539.TabIndex = 94
        Me.CheckBox539.Tag = " "
        Me.CheckBox539.Text = " "
        Me.CheckBox539.UseVisualStyleBackColor = True
        '
        'CheckBox540
        '
        Me.CheckBox540.AccessibleDescription = "65"
        Me.CheckBox540.AccessibleName = "3"
        Me.CheckBox540.AutoSize = True
        Me.CheckBox540.Location = New System.Drawing.Point(22, 275)
        Me.CheckBox540.Name = "CheckBox540"
        Me.CheckBox540.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox540.TabIndex = 89
        Me.CheckBox540.Tag = " "
        Me.CheckBox540.Text = " "
        Me.CheckBox540.UseVisualStyleBackColor = True
        '
        'CheckBox541
        '
        Me.CheckBox541.AccessibleDescription = "66"
        Me.CheckBox541.AccessibleName = "7"
        Me.CheckBox541.AutoSize = True
        Me.CheckBox541.Location = New System.Drawing.Point(331, 183)
        Me.CheckBox541.Name = "CheckBox541"
        Me.CheckBox541.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox541.TabIndex = 93
        Me.CheckBox541.Tag = " "
        Me.CheckBox541.Text = " "
        Me.CheckBox541.UseVisualStyleBackColor = True
        '
        'CheckBox542
        '
        Me.CheckBox542.AccessibleDescription = "65"
        Me.CheckBox542.AccessibleName = "2"
        Me.CheckBox542.AutoSize = True
        Me.CheckBox542.Location = New System.Drawing.Point(22, 252)
        Me.CheckBox542.Name = "CheckBox542"
        Me.CheckBox542.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox542.TabIndex = 90
        Me.CheckBox542.Tag = " "
        Me.CheckBox542.Text = " "
        Me.CheckBox542.UseVisualStyleBackColor = True
        '
        'CheckBox543
        '
        Me.CheckBox543.AccessibleDescription = "67"
        Me.CheckBox543.AccessibleName = "0"
        Me.CheckBox543.AutoSize = True
        Me.CheckBox543.Location = New System.Drawing.Point(331, 206)
        Me.CheckBox543.Name = "CheckBox543"
        Me.CheckBox543.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox543.TabIndex = 92
        Me.CheckBox543.Tag = " "
        Me.CheckBox543.Text = " "
        Me.CheckBox543.UseVisualStyleBackColor = True
        '
        'CheckBox544
        '
        Me.CheckBox544.AccessibleDescription = "65"
        Me.CheckBox544.AccessibleName = "1"
        Me.CheckBox544.AutoSize = True
        Me.CheckBox544.Location = New System.Drawing.Point(22, 229)
        Me.CheckBox544.Name = "CheckBox544"
        Me.CheckBox544.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox544.TabIndex = 91
        Me.CheckBox544.Tag = " "
        Me.CheckBox544.Text = " "
        Me.CheckBox544.UseVisualStyleBackColor = True
        '
        'TabPage18
        '
        Me.TabPage18.Controls.Add(Me.GroupBox18)
        Me.TabPage18.Location = New System.Drawing.Point(4, 40)
        Me.TabPage18.Name = "TabPage18"
        Me.TabPage18.Size = New System.Drawing.Size(865, 526)
        Me.TabPage18.TabIndex = 17
        Me.TabPage18.Tag = "19"
        Me.TabPage18.Text = "TabPage18"
        Me.TabPage18.UseVisualStyleBackColor = True
        '
        'GroupBox18
        '
        Me.GroupBox18.Controls.Add(Me.CheckBox545)
        Me.GroupBox18.Controls.Add(Me.CheckBox546)
        Me.GroupBox18.Controls.Add(Me.CheckBox547)
        Me.GroupBox18.Controls.Add(Me.CheckBox548)
        Me.GroupBox18.Controls.Add(Me.CheckBox549)
    End Sub
#End Region

End Class
