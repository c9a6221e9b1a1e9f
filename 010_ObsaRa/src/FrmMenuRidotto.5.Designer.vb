Partial Class FrmMenuRidotto
    Inherits System.Windows.Forms.Form

#Region "Codice generato da Progettazione Windows Form"

    'Nota: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata mediante Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()

        CheckBox281.AccessibleName = "5"
        CheckBox281.AutoSize = True
        CheckBox281.Location = New System.Drawing.Point(331, 137)
        CheckBox281.Name = "CheckBox281"
        CheckBox281.Size = New System.Drawing.Size(29, 17)
        CheckBox281.TabIndex = 95
        CheckBox281.Tag = " "
        CheckBox281.Text = " "
        CheckBox281.UseVisualStyleBackColor = True
        '
        'CheckBox282
        '
        CheckBox282.AccessibleDescription = "33"
        CheckBox282.AccessibleName = "4"
        CheckBox282.AutoSize = True
        CheckBox282.Location = New System.Drawing.Point(22, 298)
        CheckBox282.Name = "CheckBox282"
        CheckBox282.Size = New System.Drawing.Size(29, 17)
        CheckBox282.TabIndex = 88
        CheckBox282.Tag = " "
        CheckBox282.Text = " "
        CheckBox282.UseVisualStyleBackColor = True
        '
        'CheckBox283
        '
        CheckBox283.AccessibleDescription = "34"
        CheckBox283.AccessibleName = "6"
        CheckBox283.AutoSize = True
        CheckBox283.Location = New System.Drawing.Point(331, 160)
        CheckBox283.Name = "CheckBox283"
        CheckBox283.Size = New System.Drawing.Size(29, 17)
        CheckBox283.TabIndex = 94
        CheckBox283.Tag = " "
        CheckBox283.Text = " "
        CheckBox283.UseVisualStyleBackColor = True
        '
        'CheckBox284
        '
        CheckBox284.AccessibleDescription = "33"
        CheckBox284.AccessibleName = "3"
        CheckBox284.AutoSize = True
        CheckBox284.Location = New System.Drawing.Point(22, 275)
        CheckBox284.Name = "CheckBox284"
        CheckBox284.Size = New System.Drawing.Size(29, 17)
        CheckBox284.TabIndex = 89
        CheckBox284.Tag = " "
        CheckBox284.Text = " "
        CheckBox284.UseVisualStyleBackColor = True
        '
        'CheckBox285
        '
        CheckBox285.AccessibleDescription = "34"
        CheckBox285.AccessibleName = "7"
        CheckBox285.AutoSize = True
        CheckBox285.Location = New System.Drawing.Point(331, 183)
        CheckBox285.Name = "CheckBox285"
        CheckBox285.Size = New System.Drawing.Size(29, 17)
        CheckBox285.TabIndex = 93
        CheckBox285.Tag = " "
        CheckBox285.Text = " "
        CheckBox285.UseVisualStyleBackColor = True
        '
        'CheckBox286
        '
        CheckBox286.AccessibleDescription = "33"
        CheckBox286.AccessibleName = "2"
        CheckBox286.AutoSize = True
        CheckBox286.Location = New System.Drawing.Point(22, 252)
        CheckBox286.Name = "CheckBox286"
        CheckBox286.Size = New System.Drawing.Size(29, 17)
        CheckBox286.TabIndex = 90
        CheckBox286.Tag = " "
        CheckBox286.Text = " "
        CheckBox286.UseVisualStyleBackColor = True
        '
        'CheckBox287
        '
        CheckBox287.AccessibleDescription = "35"
        CheckBox287.AccessibleName = "0"
        CheckBox287.AutoSize = True
        CheckBox287.Location = New System.Drawing.Point(331, 206)
        CheckBox287.Name = "CheckBox287"
        CheckBox287.Size = New System.Drawing.Size(29, 17)
        CheckBox287.TabIndex = 92
        CheckBox287.Tag = " "
        CheckBox287.Text = " "
        CheckBox287.UseVisualStyleBackColor = True
        '
        'CheckBox288
        '
        CheckBox288.AccessibleDescription = "33"
        CheckBox288.AccessibleName = "1"
        CheckBox288.AutoSize = True
        CheckBox288.Location = New System.Drawing.Point(22, 229)
        CheckBox288.Name = "CheckBox288"
        CheckBox288.Size = New System.Drawing.Size(29, 17)
        CheckBox288.TabIndex = 91
        CheckBox288.Tag = " "
        CheckBox288.Text = " "
        CheckBox288.UseVisualStyleBackColor = True
        '
        'TabPage10
        '
        TabPage10.Controls.Add(GroupBox10)
        TabPage10.Location = New System.Drawing.Point(4, 40)
        TabPage10.Name = "TabPage10"
        TabPage10.Size = New System.Drawing.Size(865, 526)
        TabPage10.TabIndex = 9
        TabPage10.Tag = "11"
        TabPage10.Text = "TabPage10"
        TabPage10.UseVisualStyleBackColor = True
        '
        'GroupBox10
        '
        GroupBox10.Controls.Add(CheckBox289)
        GroupBox10.Controls.Add(CheckBox290)
        GroupBox10.Controls.Add(CheckBox291)
        GroupBox10.Controls.Add(CheckBox292)
        GroupBox10.Controls.Add(CheckBox293)
        GroupBox10.Controls.Add(CheckBox294)
        GroupBox10.Controls.Add(CheckBox295)
        GroupBox10.Controls.Add(CheckBox296)
        GroupBox10.Controls.Add(CheckBox297)
        GroupBox10.Controls.Add(CheckBox298)
        GroupBox10.Controls.Add(CheckBox299)
        GroupBox10.Controls.Add(CheckBox300)
        GroupBox10.Controls.Add(CheckBox301)
        GroupBox10.Controls.Add(CheckBox302)
        GroupBox10.Controls.Add(CheckBox303)
        GroupBox10.Controls.Add(CheckBox304)
        GroupBox10.Controls.Add(CheckBox305)
        GroupBox10.Controls.Add(CheckBox306)
        GroupBox10.Controls.Add(CheckBox307)
        GroupBox10.Controls.Add(CheckBox308)
        GroupBox10.Controls.Add(CheckBox309)
        GroupBox10.Controls.Add(CheckBox310)
        GroupBox10.Controls.Add(CheckBox311)
        GroupBox10.Controls.Add(CheckBox312)
        GroupBox10.Controls.Add(CheckBox313)
        GroupBox10.Controls.Add(CheckBox314)
        GroupBox10.Controls.Add(CheckBox315)
        GroupBox10.Controls.Add(CheckBox316)
        GroupBox10.Controls.Add(CheckBox317)
        GroupBox10.Controls.Add(CheckBox318)
        GroupBox10.Controls.Add(CheckBox319)
        GroupBox10.Controls.Add(CheckBox320)
        GroupBox10.Location = New System.Drawing.Point(66, 55)
        GroupBox10.Name = "GroupBox10"
        GroupBox10.Size = New System.Drawing.Size(643, 399)
        GroupBox10.TabIndex = 117
        GroupBox10.TabStop = False
        '
        'CheckBox289
        '
        CheckBox289.AccessibleDescription = "36"
        CheckBox289.AccessibleName = "0"
        CheckBox289.AutoSize = True
        CheckBox289.Location = New System.Drawing.Point(22, 22)
        CheckBox289.Name = "CheckBox289"
        CheckBox289.Size = New System.Drawing.Size(29, 17)
        CheckBox289.TabIndex = 100
        CheckBox289.Tag = " "
        CheckBox289.Text = " "
        CheckBox289.UseVisualStyleBackColor = True
        '
        'CheckBox290
        '
        CheckBox290.AccessibleDescription = "39"
        CheckBox290.AccessibleName = "6"
        CheckBox290.AutoSize = True
        CheckBox290.Location = New System.Drawing.Point(331, 344)
        CheckBox290.Name = "CheckBox290"
        CheckBox290.Size = New System.Drawing.Size(29, 17)
        CheckBox290.TabIndex = 107
        CheckBox290.Tag = " "
        CheckBox290.Text = " "
        CheckBox290.UseVisualStyleBackColor = True
        '
        'CheckBox291
        '
        CheckBox291.AccessibleDescription = "37"
        CheckBox291.AccessibleName = "0"
        CheckBox291.AutoSize = True
        CheckBox291.Location = New System.Drawing.Point(22, 206)
        CheckBox291.Name = "CheckBox291"
        CheckBox291.Size = New System.Drawing.Size(29, 17)
        CheckBox291.TabIndex = 76
        CheckBox291.Tag = " "
        CheckBox291.Text = " "
        CheckBox291.UseVisualStyleBackColor = True
        '
        'CheckBox292
        '
        CheckBox292.AccessibleDescription = "39"
        CheckBox292.AccessibleName = "7"
        CheckBox292.AutoSize = True
        CheckBox292.Location = New System.Drawing.Point(331, 367)
        CheckBox292.Name = "CheckBox292"
        CheckBox292.Size = New System.Drawing.Size(29, 17)
        CheckBox292.TabIndex = 106
        CheckBox292.Tag = " "
        CheckBox292.Text = " "
        CheckBox292.UseVisualStyleBackColor = True
        '
        'CheckBox293
        '
        CheckBox293.AccessibleDescription = "36"
        CheckBox293.AccessibleName = "7"
        CheckBox293.AutoSize = True
        CheckBox293.Location = New System.Drawing.Point(22, 183)
        CheckBox293.Name = "CheckBox293"
        CheckBox293.Size = New System.Drawing.Size(29, 17)
        CheckBox293.TabIndex = 77
        CheckBox293.Tag = " "
        CheckBox293.Text = " "
        CheckBox293.UseVisualStyleBackColor = True
        '
        'CheckBox294
        '
        CheckBox294.AccessibleDescription = "39"
        CheckBox294.AccessibleName = "5"
        CheckBox294.AutoSize = True
        CheckBox294.Location = New System.Drawing.Point(331, 321)
        CheckBox294.Name = "CheckBox294"
        CheckBox294.Size = New System.Drawing.Size(29, 17)
        CheckBox294.TabIndex = 105
        CheckBox294.Tag = " "
        CheckBox294.Text = " "
        CheckBox294.UseVisualStyleBackColor = True
        '
        'CheckBox295
        '
        CheckBox295.AccessibleDescription = "36"
        CheckBox295.AccessibleName = "6"
        CheckBox295.AutoSize = True
        CheckBox295.Location = New System.Drawing.Point(22, 160)
        CheckBox295.Name = "CheckBox295"
        CheckBox295.Size = New System.Drawing.Size(29, 17)
        CheckBox295.TabIndex = 78
        CheckBox295.Tag = " "
        CheckBox295.Text = " "
        CheckBox295.UseVisualStyleBackColor = True
        '
        'CheckBox296
        '
        CheckBox296.AccessibleDescription = "39"
        CheckBox296.AccessibleName = "1"
        CheckBox296.AutoSize = True
        CheckBox296.Location = New System.Drawing.Point(331, 229)
        CheckBox296.Name = "CheckBox296"
        CheckBox296.Size = New System.Drawing.Size(29, 17)
        CheckBox296.TabIndex = 104
        CheckBox296.Tag = " "
        CheckBox296.Text = " "
        CheckBox296.UseVisualStyleBackColor = True
        '
        'CheckBox297
        '
        CheckBox297.AccessibleDescription = "36"
        CheckBox297.AccessibleName = "5"
        CheckBox297.AutoSize = True
        CheckBox297.Location = New System.Drawing.Point(22, 137)
        CheckBox297.Name = "CheckBox297"
        CheckBox297.Size = New System.Drawing.Size(29, 17)
        CheckBox297.TabIndex = 79
        CheckBox297.Tag = " "
        CheckBox297.Text = " "
        CheckBox297.UseVisualStyleBackColor = True
        '
        'CheckBox298
        '
        CheckBox298.AccessibleDescription = "39"
        CheckBox298.AccessibleName = "2"
        CheckBox298.AutoSize = True
        CheckBox298.Location = New System.Drawing.Point(331, 252)
        CheckBox298.Name = "CheckBox298"
        CheckBox298.Size = New System.Drawing.Size(29, 17)
        CheckBox298.TabIndex = 103
        CheckBox298.Tag = " "
        CheckBox298.Text = " "
        CheckBox298.UseVisualStyleBackColor = True
        '
        'CheckBox299
        '
        CheckBox299.AccessibleDescription = "36"
        CheckBox299.AccessibleName = "4"
        CheckBox299.AutoSize = True
        CheckBox299.Location = New System.Drawing.Point(22, 114)
        CheckBox299.Name = "CheckBox299"
        CheckBox299.Size = New System.Drawing.Size(29, 17)
        CheckBox299.TabIndex = 80
        CheckBox299.Tag = " "
        CheckBox299.Text = " "
        CheckBox299.UseVisualStyleBackColor = True
        '
        'CheckBox300
        '
        CheckBox300.AccessibleDescription = "39"
        CheckBox300.AccessibleName = "3"
        CheckBox300.AutoSize = True
        CheckBox300.Location = New System.Drawing.Point(331, 275)
        CheckBox300.Name = "CheckBox300"
        CheckBox300.Size = New System.Drawing.Size(29, 17)
        CheckBox300.TabIndex = 102
        CheckBox300.Tag = " "
        CheckBox300.Text = " "
        CheckBox300.UseVisualStyleBackColor = True
        '
        'CheckBox301
        '
        CheckBox301.AccessibleDescription = "36"
        CheckBox301.AccessibleName = "3"
        CheckBox301.AutoSize = True
        CheckBox301.Location = New System.Drawing.Point(22, 91)
        CheckBox301.Name = "CheckBox301"
        CheckBox301.Size = New System.Drawing.Size(29, 17)
        CheckBox301.TabIndex = 81
        CheckBox301.Tag = " "
        CheckBox301.Text = " "
        CheckBox301.UseVisualStyleBackColor = True
        '
        'CheckBox302
        '
        CheckBox302.AccessibleDescription = "39"
        CheckBox302.AccessibleName = "4"
        CheckBox302.AutoSize = True
        CheckBox302.Location = New System.Drawing.Point(331, 298)
        CheckBox302.Name = "CheckBox302"
        CheckBox302.Size = New System.Drawing.Size(29, 17)
        CheckBox302.TabIndex = 101
        CheckBox302.Tag = " "
        CheckBox302.Text = " "
        CheckBox302.UseVisualStyleBackColor = True
        '
        'CheckBox303
        '
        CheckBox303.AccessibleDescription = "36"
        CheckBox303.AccessibleName = "2"
        CheckBox303.AutoSize = True
        CheckBox303.Location = New System.Drawing.Point(22, 68)
        CheckBox303.Name = "CheckBox303"
        CheckBox303.Size = New System.Drawing.Size(29, 17)
        CheckBox303.TabIndex = 82
        CheckBox303.Tag = " "
        CheckBox303.Text = " "
        CheckBox303.UseVisualStyleBackColor = True
        '
        'CheckBox304
        '
        CheckBox304.AccessibleDescription = "36"
        CheckBox304.AccessibleName = "1"
        CheckBox304.AutoSize = True
        CheckBox304.Location = New System.Drawing.Point(22, 45)
        CheckBox304.Name = "CheckBox304"
        CheckBox304.Size = New System.Drawing.Size(29, 17)
        CheckBox304.TabIndex = 83
        CheckBox304.Tag = " "
        CheckBox304.Text = " "
        CheckBox304.UseVisualStyleBackColor = True
        '
        'CheckBox305
        '
        CheckBox305.AccessibleDescription = "38"
        CheckBox305.AccessibleName = "1"
        CheckBox305.AutoSize = True
        CheckBox305.Location = New System.Drawing.Point(331, 45)
        CheckBox305.Name = "CheckBox305"
        CheckBox305.Size = New System.Drawing.Size(29, 17)
        CheckBox305.TabIndex = 99
        CheckBox305.Tag = " "
        CheckBox305.Text = " "
        CheckBox305.UseVisualStyleBackColor = True
        '
        'CheckBox306
        '
        CheckBox306.AccessibleDescription = "38"
        CheckBox306.AccessibleName = "0"
        CheckBox306.AutoSize = True
        CheckBox306.Location = New System.Drawing.Point(331, 22)
        CheckBox306.Name = "CheckBox306"
        CheckBox306.Size = New System.Drawing.Size(29, 17)
        CheckBox306.TabIndex = 84
        CheckBox306.Tag = " "
        CheckBox306.Text = " "
        CheckBox306.UseVisualStyleBackColor = True
        '
        'CheckBox307
        '
        CheckBox307.AccessibleDescription = "38"
        CheckBox307.AccessibleName = "2"
        CheckBox307.AutoSize = True
        CheckBox307.Location = New System.Drawing.Point(331, 68)
        CheckBox307.Name = "CheckBox307"
        CheckBox307.Size = New System.Drawing.Size(29, 17)
        CheckBox307.TabIndex = 98
        CheckBox307.Tag = " "
        CheckBox307.Text = " "
        CheckBox307.UseVisualStyleBackColor = True
        '
        'CheckBox308
        '
        CheckBox308.AccessibleDescription = "37"
        CheckBox308.AccessibleName = "7"
        CheckBox308.AutoSize = True
        CheckBox308.Location = New System.Drawing.Point(22, 367)
        CheckBox308.Name = "CheckBox308"
        CheckBox308.Size = New System.Drawing.Size(29, 17)
        CheckBox308.TabIndex = 85
        CheckBox308.Tag = " "
        CheckBox308.Text = " "
        CheckBox308.UseVisualStyleBackColor = True
        '
        'CheckBox309
        '
        CheckBox309.AccessibleDescription = "38"
        CheckBox309.AccessibleName = "3"
        CheckBox309.AutoSize = True
        CheckBox309.Location = New System.Drawing.Point(331, 91)
        CheckBox309.Name = "CheckBox309"
        CheckBox309.Size = New System.Drawing.Size(29, 17)
        CheckBox309.TabIndex = 97
        CheckBox309.Tag = " "
        CheckBox309.Text = " "
        CheckBox309.UseVisualStyleBackColor = True
        '
        'CheckBox310
        '
        CheckBox310.AccessibleDescription = "37"
        CheckBox310.AccessibleName = "6"
        CheckBox310.AutoSize = True
        CheckBox310.Location = New System.Drawing.Point(22, 344)
        CheckBox310.Name = "CheckBox310"
        CheckBox310.Size = New System.Drawing.Size(29, 17)
        CheckBox310.TabIndex = 86
        CheckBox310.Tag = " "
        CheckBox310.Text = " "
        CheckBox310.UseVisualStyleBackColor = True
        '
        'CheckBox311
        '
        CheckBox311.AccessibleDescription = "38"
        CheckBox311.AccessibleName = "4"
        CheckBox311.AutoSize = True
        CheckBox311.Location = New System.Drawing.Point(331, 114)
        CheckBox311.Name = "CheckBox311"
        CheckBox311.Size = New System.Drawing.Size(29, 17)
        CheckBox311.TabIndex = 96
        CheckBox311.Tag = " "
        CheckBox311.Text = " "
        CheckBox311.UseVisualStyleBackColor = True
        '
        'CheckBox312
        '
        CheckBox312.AccessibleDescription = "37"
        CheckBox312.AccessibleName = "5"
        CheckBox312.AutoSize = True
        CheckBox312.Location = New System.Drawing.Point(22, 321)
        CheckBox312.Name = "CheckBox312"
        CheckBox312.Size = New System.Drawing.Size(29, 17)
        CheckBox312.TabIndex = 87
        CheckBox312.Tag = " "
        CheckBox312.Text = " "
        CheckBox312.UseVisualStyleBackColor = True
        '
        'CheckBox313
        '
        CheckBox313.AccessibleDescription = "38"
        CheckBox313.AccessibleName = "5"
        CheckBox313.AutoSize = True
        CheckBox313.Location = New System.Drawing.Point(331, 137)
        CheckBox313.Name = "CheckBox313"
        CheckBox313.Size = New System.Drawing.Size(29, 17)
        CheckBox313.TabIndex = 95
        CheckBox313.Tag = " "
        CheckBox313.Text = " "
        CheckBox313.UseVisualStyleBackColor = True
        '
        'CheckBox314
        '
        CheckBox314.AccessibleDescription = "37"
        CheckBox314.AccessibleName = "4"
        CheckBox314.AutoSize = True
        CheckBox314.Location = New System.Drawing.Point(22, 298)
        CheckBox314.Name = "CheckBox314"
        CheckBox314.Size = New System.Drawing.Size(29, 17)
        CheckBox314.TabIndex = 88
        CheckBox314.Tag = " "
        CheckBox314.Text = " "
        CheckBox314.UseVisualStyleBackColor = True
        '
        'CheckBox315
        '
        CheckBox315.AccessibleDescription = "38"
        CheckBox315.AccessibleName = "6"
        CheckBox315.AutoSize = True
        CheckBox315.Location = New System.Drawing.Point(331, 160)
        CheckBox315.Name = "CheckBox315"
        CheckBox315.Size = New System.Drawing.Size(29, 17)
        CheckBox315.TabIndex = 94
        CheckBox315.Tag = " "
        CheckBox315.Text = " "
        CheckBox315.UseVisualStyleBackColor = True
        '
        'CheckBox316
        '
        CheckBox316.AccessibleDescription = "37"
        CheckBox316.AccessibleName = "3"
        CheckBox316.AutoSize = True
        CheckBox316.Location = New System.Drawing.Point(22, 275)
        CheckBox316.Name = "CheckBox316"
        CheckBox316.Size = New System.Drawing.Size(29, 17)
        CheckBox316.TabIndex = 89
        CheckBox316.Tag = " "
        CheckBox316.Text = " "
        CheckBox316.UseVisualStyleBackColor = True
        '
        'CheckBox317
        '
        CheckBox317.AccessibleDescription = "38"
        CheckBox317.AccessibleName = "7"
        CheckBox317.AutoSize = True
        CheckBox317.Location = New System.Drawing.Point(331, 183)
        CheckBox317.Name = "CheckBox317"
        CheckBox317.Size = New System.Drawing.Size(29, 17)
        CheckBox317.TabIndex = 93
        CheckBox317.Tag = " "
        CheckBox317.Text = " "
        CheckBox317.UseVisualStyleBackColor = True
        '
        'CheckBox318
        '
        CheckBox318.AccessibleDescription = "37"
        CheckBox318.AccessibleName = "2"
        CheckBox318.AutoSize = True
        CheckBox318.Location = New System.Drawing.Point(22, 252)
        CheckBox318.Name = "CheckBox318"
        CheckBox318.Size = New System.Drawing.Size(29, 17)
        CheckBox318.TabIndex = 90
        CheckBox318.Tag = " "
        CheckBox318.Text = " "
        CheckBox318.UseVisualStyleBackColor = True
        '
        'CheckBox319
        '
        CheckBox319.AccessibleDescription = "39"
        CheckBox319.AccessibleName = "0"
        CheckBox319.AutoSize = True
        CheckBox319.Location = New System.Drawing.Point(331, 206)
        CheckBox319.Name = "CheckBox319"
        CheckBox319.Size = New System.Drawing.Size(29, 17)
        CheckBox319.TabIndex = 92
        CheckBox319.Tag = " "
        CheckBox319.Text = " "
        CheckBox319.UseVisualStyleBackColor = True
        '
        'CheckBox320
        '
        CheckBox320.AccessibleDescription = "37"
        CheckBox320.AccessibleName = "1"
        CheckBox320.AutoSize = True
        CheckBox320.Location = New System.Drawing.Point(22, 229)
        CheckBox320.Name = "CheckBox320"
        CheckBox320.Size = New System.Drawing.Size(29, 17)
        CheckBox320.TabIndex = 91
        CheckBox320.Tag = " "
        CheckBox320.Text = " "
        CheckBox320.UseVisualStyleBackColor = True
        '
        'TabPage11
        '
        TabPage11.Controls.Add(GroupBox11)
        TabPage11.Location = New System.Drawing.Point(4, 40)
        TabPage11.Name = "TabPage11"
        TabPage11.Size = New System.Drawing.Size(865, 526)
        TabPage11.TabIndex = 10
        TabPage11.Tag = "12"
        TabPage11.Text = "TabPage11"
        TabPage11.UseVisualStyleBackColor = True
        '
        'GroupBox11
        '
        GroupBox11.Controls.Add(CheckBox321)
        GroupBox11.Controls.Add(CheckBox322)
        GroupBox11.Controls.Add(CheckBox323)
        GroupBox11.Controls.Add(CheckBox324)
        GroupBox11.Controls.Add(CheckBox325)
        GroupBox11.Controls.Add(CheckBox326)
        GroupBox11.Controls.Add(CheckBox327)
        GroupBox11.Controls.Add(CheckBox328)
        GroupBox11.Controls.Add(CheckBox329)
        GroupBox11.Controls.Add(CheckBox330)
        GroupBox11.Controls.Add(CheckBox331)
        GroupBox11.Controls.Add(CheckBox332)
        GroupBox11.Controls.Add(CheckBox333)
        GroupBox11.Controls.Add(CheckBox334)
        GroupBox11.Controls.Add(CheckBox335)
        GroupBox11.Controls.Add(CheckBox336)
        GroupBox11.Controls.Add(CheckBox337)
        GroupBox11.Controls.Add(CheckBox338)
        GroupBox11.Controls.Add(CheckBox339)
        GroupBox11.Controls.Add(CheckBox340)
        GroupBox11.Controls.Add(CheckBox341)
        GroupBox11.Controls.Add(CheckBox342)
        GroupBox11.Controls.Add(CheckBox343)
        GroupBox11.Controls.Add(CheckBox344)
        GroupBox11.Controls.Add(CheckBox345)
        GroupBox11.Controls.Add(CheckBox346)
        GroupBox11.Controls.Add(CheckBox347)
        GroupBox11.Controls.Add(CheckBox348)
        GroupBox11.Controls.Add(CheckBox349)
        GroupBox11.Controls.Add(CheckBox350)
        GroupBox11.Controls.Add(CheckBox351)
        GroupBox11.Controls.Add(CheckBox352)
        GroupBox11.Location = New System.Drawing.Point(66, 55)
        GroupBox11.Name = "GroupBox11"
        GroupBox11.Size = New System.Drawing.Size(643, 399)
        GroupBox11.TabIndex = 118
        GroupBox11.TabStop = False
        '
        'CheckBox321
        '
        CheckBox321.AccessibleDescription = "40"
        CheckBox321.AccessibleName = "0"
        CheckBox321.AutoSize = True
        CheckBox321.Location = New System.Drawing.Point(22, 22)
        CheckBox321.Name = "CheckBox321"
        CheckBox321.Size = New System.Drawing.Size(29, 17)
        CheckBox321.TabIndex = 100
        CheckBox321.Tag = " "
        CheckBox321.Text = " "
        CheckBox321.UseVisualStyleBackColor = True
        '
        'CheckBox322
        '
        CheckBox322.AccessibleDescription = "43"
        CheckBox322.AccessibleName = "6"
        CheckBox322.AutoSize = True
        CheckBox322.Location = New System.Drawing.Point(331, 344)
        CheckBox322.Name = "CheckBox322"
        CheckBox322.Size = New System.Drawing.Size(29, 17)
        CheckBox322.TabIndex = 107
        CheckBox322.Tag = " "
        CheckBox322.Text = " "
        CheckBox322.UseVisualStyleBackColor = True
        '
        'CheckBox323
        '
        CheckBox323.AccessibleDescription = "41"
        CheckBox323.AccessibleName = "0"
        CheckBox323.AutoSize = True
        CheckBox323.Location = New System.Drawing.Point(22, 206)
        CheckBox323.Name = "CheckBox323"
        CheckBox323.Size = New System.Drawing.Size(29, 17)
        CheckBox323.TabIndex = 76
        CheckBox323.Tag = " "
        CheckBox323.Text = " "
        CheckBox323.UseVisualStyleBackColor = True
        '
        'CheckBox324
        '
        CheckBox324.AccessibleDescription = "43"
        CheckBox324.AccessibleName = "7"
        CheckBox324.AutoSize = True
        CheckBox324.Location = New System.Drawing.Point(331, 367)
        CheckBox324.Name = "CheckBox324"
        CheckBox324.Size = New System.Drawing.Size(29, 17)
        CheckBox324.TabIndex = 106
        CheckBox324.Tag = " "
        CheckBox324.Text = " "
        CheckBox324.UseVisualStyleBackColor = True
        '
        'CheckBox325
        '
        CheckBox325.AccessibleDescription = "40"
        CheckBox325.AccessibleName = "7"
        CheckBox325.AutoSize = True
        CheckBox325.Location = New System.Drawing.Point(22, 183)
        CheckBox325.Name = "CheckBox325"
        CheckBox325.Size = New System.Drawing.Size(29, 17)
        CheckBox325.TabIndex = 77
        CheckBox325.Tag = " "
        CheckBox325.Text = " "
        CheckBox325.UseVisualStyleBackColor = True
        '
        'CheckBox326
        '
        CheckBox326.AccessibleDescription = "43"
        CheckBox326.AccessibleName = "5"
        CheckBox326.AutoSize = True
        CheckBox326.Location = New System.Drawing.Point(331, 321)
        CheckBox326.Name = "CheckBox326"
        CheckBox326.Size = New System.Drawing.Size(29, 17)
        CheckBox326.TabIndex = 105
        CheckBox326.Tag = " "
        CheckBox326.Text = " "
        CheckBox326.UseVisualStyleBackColor = True
        '
        'CheckBox327
        '
        CheckBox327.AccessibleDescription = "40"
        CheckBox327.AccessibleName = "6"
        CheckBox327.AutoSize = True
        CheckBox327.Location = New System.Drawing.Point(22, 160)
        CheckBox327.Name = "CheckBox327"
        CheckBox327.Size = New System.Drawing.Size(29, 17)
        CheckBox327.TabIndex = 78
        CheckBox327.Tag = " "
        CheckBox327.Text = " "
        CheckBox327.UseVisualStyleBackColor = True
        '
        'CheckBox328
        '
        CheckBox328.AccessibleDescription = "43"
        CheckBox328.AccessibleName = "1"
        CheckBox328.AutoSize = True
        CheckBox328.Location = New System.Drawing.Point(331, 229)
        CheckBox328.Name = "CheckBox328"
        CheckBox328.Size = New System.Drawing.Size(29, 17)
        CheckBox328.TabIndex = 104
        CheckBox328.Tag = " "
        CheckBox328.Text = " "
        CheckBox328.UseVisualStyleBackColor = True
        '
        'CheckBox329
        '
        CheckBox329.AccessibleDescription = "40"
        CheckBox329.AccessibleName = "5"
        CheckBox329.AutoSize = True
        CheckBox329.Location = New System.Drawing.Point(22, 137)
        CheckBox329.Name = "CheckBox329"
        CheckBox329.Size = New System.Drawing.Size(29, 17)
        CheckBox329.TabIndex = 79
        CheckBox329.Tag = " "
        CheckBox329.Text = " "
        CheckBox329.UseVisualStyleBackColor = True
        '
        'CheckBox330
        '
        CheckBox330.AccessibleDescription = "43"
        CheckBox330.AccessibleName = "2"
        CheckBox330.AutoSize = True
        CheckBox330.Location = New System.Drawing.Point(331, 252)
        CheckBox330.Name = "CheckBox330"
        CheckBox330.Size = New System.Drawing.Size(29, 17)
        CheckBox330.TabIndex = 103
        CheckBox330.Tag = " "
        CheckBox330.Text = " "
        CheckBox330.UseVisualStyleBackColor = True
        '
        'CheckBox331
        '
        CheckBox331.AccessibleDescription = "40"
        CheckBox331.AccessibleName = "4"
        CheckBox331.AutoSize = True
        CheckBox331.Location = New System.Drawing.Point(22, 114)
        CheckBox331.Name = "CheckBox331"
        CheckBox331.Size = New System.Drawing.Size(29, 17)
        CheckBox331.TabIndex = 80
        CheckBox331.Tag = " "
        CheckBox331.Text = " "
        CheckBox331.UseVisualStyleBackColor = True
        '
        'CheckBox332
        '
        CheckBox332.AccessibleDescription = "43"
        CheckBox332.AccessibleName = "3"
        CheckBox332.AutoSize = True
        CheckBox332.Location = New System.Drawing.Point(331, 275)
        CheckBox332.Name = "CheckBox332"
        CheckBox332.Size = New System.Drawing.Size(29, 17)
        CheckBox332.TabIndex = 102
        CheckBox332.Tag = " "
        CheckBox332.Text = " "
        CheckBox332.UseVisualStyleBackColor = True
        '
        'CheckBox333
        '
        CheckBox333.AccessibleDescription = "40"
        CheckBox333.AccessibleName = "3"
        CheckBox333.AutoSize = True
        CheckBox333.Location = New System.Drawing.Point(22, 91)
        CheckBox333.Name = "CheckBox333"
        CheckBox333.Size = New System.Drawing.Size(29, 17)
        CheckBox333.TabIndex = 81
        CheckBox333.Tag = " "
        CheckBox333.Text = " "
        CheckBox333.UseVisualStyleBackColor = True
        '
        'CheckBox334
        '
        CheckBox334.AccessibleDescription = "43"
        CheckBox334.AccessibleName = "4"
        CheckBox334.AutoSize = True
        CheckBox334.Location = New System.Drawing.Point(331, 298)
        CheckBox334.Name = "CheckBox334"
        CheckBox334.Size = New System.Drawing.Size(29, 17)
        CheckBox334.TabIndex = 101
        CheckBox334.Tag = " "
        CheckBox334.Text = " "
        CheckBox334.UseVisualStyleBackColor = True
        '
        'CheckBox335
        '
        CheckBox335.AccessibleDescription = "40"
        CheckBox335.AccessibleName = "2"
        CheckBox335.AutoSize = True
        CheckBox335.Location = New System.Drawing.Point(22, 68)
        CheckBox335.Name = "CheckBox335"
        CheckBox335.Size = New System.Drawing.Size(29, 17)
        CheckBox335.TabIndex = 82
        CheckBox335.Tag = " "
        CheckBox335.Text = " "
        CheckBox335.UseVisualStyleBackColor = True
        '
        'CheckBox336
        '
        CheckBox336.AccessibleDescription = "40"
        CheckBox336.AccessibleName = "1"
        CheckBox336.AutoSize = True
        CheckBox336.Location = New System.Drawing.Point(22, 45)
        CheckBox336.Name = "CheckBox336"
        CheckBox336.Size = New System.Drawing.Size(29, 17)
        CheckBox336.TabIndex = 83
        CheckBox336.Tag = " "
        CheckBox336.Text = " "
        CheckBox336.UseVisualStyleBackColor = True
        '
        'CheckBox337
        '
        CheckBox337.AccessibleDescription = "42"
        CheckBox337.AccessibleName = "1"
        CheckBox337.AutoSize = True
        CheckBox337.Location = New System.Drawing.Point(331, 45)
        CheckBox337.Name = "CheckBox337"
        CheckBox337.Size = New System.Drawing.Size(29, 17)
        CheckBox337.TabIndex = 99
        CheckBox337.Tag = " "
        CheckBox337.Text = " "
        CheckBox337.UseVisualStyleBackColor = True
        '
        'CheckBox338
        '
        CheckBox338.AccessibleDescription = "42"
        CheckBox338.AccessibleName = "0"
        CheckBox338.AutoSize = True
        CheckBox338.Location = New System.Drawing.Point(331, 22)
        CheckBox338.Name = "CheckBox338"
        CheckBox338.Size = New System.Drawing.Size(29, 17)
        CheckBox338.TabIndex = 84
        CheckBox338.Tag = " "
        CheckBox338.Text = " "
        CheckBox338.UseVisualStyleBackColor = True
        '
        'CheckBox339
        '
        CheckBox339.AccessibleDescription = "42"
        CheckBox339.AccessibleName = "2"
        CheckBox339.AutoSize = True
        CheckBox339.Location = New System.Drawing.Point(331, 68)
        CheckBox339.Name = "CheckBox339"
        CheckBox339.Size = New System.Drawing.Size(29, 17)
        CheckBox339.TabIndex = 98
        CheckBox339.Tag = " "
        CheckBox339.Text = " "
        CheckBox339.UseVisualStyleBackColor = True
        '
        'CheckBox340
        '
        CheckBox340.AccessibleDescription = "41"
        CheckBox340.AccessibleName = "7"
        CheckBox340.AutoSize = True
        CheckBox340.Location = New System.Drawing.Point(22, 367)
        CheckBox340.Name = "CheckBox340"
        CheckBox340.Size = New System.Drawing.Size(29, 17)
        CheckBox340.TabIndex = 85
        CheckBox340.Tag = " "
        CheckBox340.Text = " "
        CheckBox340.UseVisualStyleBackColor = True
        '
        'CheckBox341
        '
        CheckBox341.AccessibleDescription = "42"
        CheckBox341.AccessibleName = "3"
        CheckBox341.AutoSize = True
        CheckBox341.Location = New System.Drawing.Point(331, 91)
        CheckBox341.Name = "CheckBox341"
        CheckBox341.Size = New System.Drawing.Size(29, 17)
        CheckBox341.TabIndex = 97
        CheckBox341.Tag = " "
        CheckBox341.Text = " "
        CheckBox341.UseVisualStyleBackColor = True
        '
        'CheckBox342
        '
        CheckBox342.AccessibleDescription = "41"
        CheckBox342.AccessibleName = "6"
        CheckBox342.AutoSize = True
        CheckBox342.Location = New System.Drawing.Point(22, 344)
        CheckBox342.Name = "CheckBox342"
        CheckBox342.Size = New System.Drawing.Size(29, 17)
        CheckBox342.TabIndex = 86
        CheckBox342.Tag = " "
        CheckBox342.Text = " "
        CheckBox342.UseVisualStyleBackColor = True
        '
        'CheckBox343
        '
        CheckBox343.AccessibleDescription = "42"
        CheckBox343.AccessibleName = "4"
        CheckBox343.AutoSize = True
        CheckBox343.Location = New System.Drawing.Point(331, 114)
        CheckBox343.Name = "CheckBox343"
        CheckBox343.Size = New System.Drawing.Size(29, 17)
        CheckBox343.TabIndex = 96
        CheckBox343.Tag = " "
        CheckBox343.Text = " "
        CheckBox343.UseVisualStyleBackColor = True
        '
        'CheckBox344
        '
        CheckBox344.AccessibleDescription = "41"
        CheckBox344.AccessibleName = "5"
        CheckBox344.AutoSize = True
        CheckBox344.Location = New System.Drawing.Point(22, 321)
        CheckBox344.Name = "CheckBox344"
        CheckBox344.Size = New System.Drawing.Size(29, 17)
        CheckBox344.TabIndex = 87
        CheckBox344.Tag = " "
        CheckBox344.Text = " "
        CheckBox344.UseVisualStyleBackColor = True
        '
        'CheckBox345
        '
        CheckBox345.AccessibleDescription = "42"
        CheckBox345.AccessibleName = "5"
        CheckBox345.AutoSize = True
        CheckBox345.Location = New System.Drawing.Point(331, 137)
        CheckBox345.Name = "CheckBox345"
        CheckBox345.Size = New System.Drawing.Size(29, 17)
        CheckBox345.TabIndex = 95
        CheckBox345.Tag = " "
        CheckBox345.Text = " "
        CheckBox345.UseVisualStyleBackColor = True
        '
        'CheckBox346
        '
        CheckBox346.AccessibleDescription = "41"
        CheckBox346.AccessibleName = "4"
        CheckBox346.AutoSize = True
        CheckBox346.Location = New System.Drawing.Point(22, 298)
        CheckBox346.Name = "CheckBox346"
        CheckBox346.Size = New System.Drawing.Size(29, 17)
        CheckBox346.TabIndex = 88
        CheckBox346.Tag = " "
        CheckBox346.Text = " "
        CheckBox346.UseVisualStyleBackColor = True
        '
        'CheckBox347
        '
        CheckBox347.AccessibleDescription = "42"
        CheckBox347.AccessibleName = "6"
        CheckBox347.AutoSize = True
        CheckBox347.Location = New System.Drawing.Point(331, 160)
        CheckBox347.Name = "CheckBox347"
        CheckBox347.Size = New System.Drawing.Size(29, 17)
        CheckBox347.TabIndex = 94
        CheckBox347.Tag = " "
        CheckBox347.Text = " "
        CheckBox347.UseVisualStyleBackColor = True
        '
        'CheckBox348
        '
        CheckBox348.AccessibleDescription = "41"
        CheckBox348.AccessibleName = "3"
        CheckBox348.AutoSize = True
        CheckBox348.Location = New System.Drawing.Point(22, 275)
        CheckBox348.Name = "CheckBox348"
        CheckBox348.Size = New System.Drawing.Size(29, 17)
        CheckBox348.TabIndex = 89
        CheckBox348.Tag = " "
        CheckBox348.Text = " "
        CheckBox348.UseVisualStyleBackColor = True
        '
        'CheckBox349
        '
        CheckBox349.AccessibleDescription = "42"
        CheckBox349.AccessibleName = "7"
        CheckBox349.AutoSize = True
        CheckBox349.Location = New System.Drawing.Point(331, 183)
        CheckBox349.Name = "CheckBox349"
        CheckBox349.Size = New System.Drawing.Size(29, 17)
        CheckBox349.TabIndex = 93
        CheckBox349.Tag = " "
        CheckBox349.Text = " "
        CheckBox349.UseVisualStyleBackColor = True
        '
        'CheckBox350
        '
        CheckBox350.AccessibleDescription = "41"
        CheckBox350.AccessibleName = "2"
        CheckBox350.AutoSize = True
        CheckBox350.Location = New System.Drawing.Point(22, 252)
        CheckBox350.Name = "CheckBox350"
        CheckBox350.Size = New System.Drawing.Size(29, 17)
        CheckBox350.TabIndex = 90
        CheckBox350.Tag = " "
        CheckBox350.Text = " "
        CheckBox350.UseVisualStyleBackColor = True
        '
        'CheckBox351
        '
        CheckBox351.AccessibleDescription = "43"
        CheckBox351.AccessibleName = "0"
        CheckBox351.AutoSize = True
        CheckBox351.Location = New System.Drawing.Point(331, 206)
        CheckBox351.Name = "CheckBox351"
        CheckBox351.Size = New System.Drawing.Size(29, 17)
        CheckBox351.TabIndex = 92
        CheckBox351.Tag = " "
        CheckBox351.Text = " "
        CheckBox351.UseVisualStyleBackColor = True
        '
        'CheckBox352
        '
        CheckBox352.AccessibleDescription = "41"
        CheckBox352.AccessibleName = "1"
        CheckBox352.AutoSize = True
        CheckBox352.Location = New System.Drawing.Point(22, 229)
        CheckBox352.Name = "CheckBox352"
        CheckBox352.Size = New System.Drawing.Size(29, 17)
        CheckBox352.TabIndex = 91
        CheckBox352.Tag = " "
        CheckBox352.Text = " "
        CheckBox352.UseVisualStyleBackColor = True
        '
        'TabPage12
        '
        TabPage12.Controls.Add(GroupBox12)
        TabPage12.Location = New System.Drawing.Point(4, 40)
        TabPage12.Name = "TabPage12"
        TabPage12.Size = New System.Drawing.Size(865, 526)
        TabPage12.TabIndex = 11
        TabPage12.Tag = "13"
        TabPage12.Text = "TabPage12"
        TabPage12.UseVisualStyleBackColor = True
        '
        'GroupBox12
        '
        GroupBox12.Controls.Add(CheckBox353)
        GroupBox12.Controls.Add(CheckBox354)
        GroupBox12.Controls.Add(CheckBox355)
        GroupBox12.Controls.Add(CheckBox356)
        GroupBox12.Controls.Add(CheckBox357)
        GroupBox12.Controls.Add(CheckBox358)
        GroupBox12.Controls.Add(CheckBox359)
        GroupBox12.Controls.Add(CheckBox360)
        GroupBox12.Controls.Add(CheckBox361)
        GroupBox12.Controls.Add(CheckBox362)
        GroupBox12.Controls.Add(CheckBox363)
        GroupBox12.Controls.Add(CheckBox364)
        GroupBox12.Controls.Add(CheckBox365)
        GroupBox12.Controls.Add(CheckBox366)
        GroupBox12.Controls.Add(CheckBox367)
        GroupBox12.Controls.Add(CheckBox368)
        GroupBox12.Controls.Add(CheckBox369)
        GroupBox12.Controls.Add(CheckBox370)
        GroupBox12.Controls.Add(CheckBox371)
        GroupBox12.Controls.Add(CheckBox372)
        GroupBox12.Controls.Add(CheckBox373)
        GroupBox12.Controls.Add(CheckBox374)
        GroupBox12.Controls.Add(CheckBox375)
        GroupBox12.Controls.Add(CheckBox376)
        GroupBox12.Controls.Add(CheckBox377)
        GroupBox12.Controls.Add(CheckBox378)
        GroupBox12.Controls.Add(CheckBox379)
        GroupBox12.Controls.Add(CheckBox380)
        GroupBox12.Controls.Add(CheckBox381)
        GroupBox12.Controls.Add(CheckBox382)
        GroupBox12.Controls.Add(CheckBox383)
        GroupBox12.Controls.Add(CheckBox384)
        GroupBox12.Location = New System.Drawing.Point(66, 55)
        GroupBox12.Name = "GroupBox12"
        GroupBox12.Size = New System.Drawing.Size(643, 399)
        GroupBox12.TabIndex = 119
        GroupBox12.TabStop = False
        '
        'CheckBox353
        '
        CheckBox353.AccessibleDescription = "44"
        CheckBox353.AccessibleName = "0"
        CheckBox353.AutoSize = True
        CheckBox353.Location = New System.Drawing.Point(22, 22)
        CheckBox353.Name = "CheckBox353"
        CheckBox353.Size = New System.Drawing.Size(29, 17)
        CheckBox353.TabIndex = 100
        CheckBox353.Tag = " "
        CheckBox353.Text = " "
        CheckBox353.UseVisualStyleBackColor = True
        '
        'CheckBox354
        '
        CheckBox354.AccessibleDescription = "47"
        CheckBox354.AccessibleName = "6"
        CheckBox354.AutoSize = True
        CheckBox354.Location = New System.Drawing.Point(331, 344)
        CheckBox354.Name = "CheckBox354"
        CheckBox354.Size = New System.Drawing.Size(29, 17)
        CheckBox354.TabIndex = 107
        CheckBox354.Tag = " "
        CheckBox354.Text = " "
        CheckBox354.UseVisualStyleBackColor = True
        '
        'CheckBox355
        '
        CheckBox355.AccessibleDescription = "45"
        CheckBox355.AccessibleName = "0"
        CheckBox355.AutoSize = True
        CheckBox355.Location = New System.Drawing.Point(22, 206)
        CheckBox355.Name = "CheckBox355"
        CheckBox355.Size = New System.Drawing.Size(29, 17)
        CheckBox355.TabIndex = 76
        CheckBox355.Tag = " "
        CheckBox355.Text = " "
        CheckBox355.UseVisualStyleBackColor = True
        '
        'CheckBox356
        '
        CheckBox356.AccessibleDescription = "47"
        CheckBox356.AccessibleName = "7"
        CheckBox356.AutoSize = True
        CheckBox356.Location = New System.Drawing.Point(331, 367)
        CheckBox356.Name = "CheckBox356"
        CheckBox356.Size = New System.Drawing.Size(29, 17)
        CheckBox356.TabIndex = 106
        CheckBox356.Tag = " "
        CheckBox356.Text = " "
        CheckBox356.UseVisualStyleBackColor = True
        '
        'CheckBox357
        '
        CheckBox357.AccessibleDescription = "44"
        CheckBox357.AccessibleName = "7"
        CheckBox357.AutoSize = True
        CheckBox357.Location = New System.Drawing.Point(22, 183)
        CheckBox357.Name = "CheckBox357"
        CheckBox357.Size = New System.Drawing.Size(29, 17)
        CheckBox357.TabIndex = 77
        CheckBox357.Tag = " "
        CheckBox357.Text = " "
        CheckBox357.UseVisualStyleBackColor = True
        '
        'CheckBox358
        '
        CheckBox358.AccessibleDescription = "47"
        CheckBox358.AccessibleName = "5"
        CheckBox358.AutoSize = True
        CheckBox358.Location = New System.Drawing.Point(331, 321)
        CheckBox358.Name = "CheckBox358"
        CheckBox358.Size = New System.Drawing.Size(29, 17)
        CheckBox358.TabIndex = 105
        CheckBox358.Tag = " "
        CheckBox358.Text = " "
        CheckBox358.UseVisualStyleBackColor = True
        '
        'CheckBox359
        '
        CheckBox359.AccessibleDescription = "44"
        CheckBox359.AccessibleName = "6"
        CheckBox359.AutoSize = True
        CheckBox359.Location = New System.Drawing.Point(22, 160)
        CheckBox359.Name = "CheckBox359"
        CheckBox359.Size = New System.Drawing.Size(29, 17)
        CheckBox359.TabIndex = 78
        CheckBox359.Tag = " "
        CheckBox359.Text = " "
        CheckBox359.UseVisualStyleBackColor = True
        '
        'CheckBox360
        '
        CheckBox360.AccessibleDescription = "47"
        CheckBox360.AccessibleName = "1"
        CheckBox360.AutoSize = True
        CheckBox360.Location = New System.Drawing.Point(331, 229)
        CheckBox360.Name = "CheckBox360"
        CheckBox360.Size = New System.Drawing.Size(29, 17)
        CheckBox360.TabIndex = 104
        CheckBox360.Tag = " "
        CheckBox360.Text = " "
        CheckBox360.UseVisualStyleBackColor = True
        '
        'CheckBox361
        '
        CheckBox361.AccessibleDescription = "44"
        CheckBox361.AccessibleName = "5"
        CheckBox361.AutoSize = True
        CheckBox361.Location = New System.Drawing.Point(22, 137)
        CheckBox361.Name = "CheckBox361"
        CheckBox361.Size = New System.Drawing.Size(29, 17)
        CheckBox361.TabIndex = 79
        CheckBox361.Tag = " "
        CheckBox361.Text = " "
        CheckBox361.UseVisualStyleBackColor = True
        '
        'CheckBox362
        '
        CheckBox362.AccessibleDescription = "47"
        CheckBox362.AccessibleName = "2"
        CheckBox362.AutoSize = True
        CheckBox362.Location = New System.Drawing.Point(331, 252)
        CheckBox362.Name = "CheckBox362"
        CheckBox362.Size = New System.Drawing.Size(29, 17)
        CheckBox362.TabIndex = 103
        CheckBox362.Tag = " "
        CheckBox362.Text = " "
        CheckBox362.UseVisualStyleBackColor = True
        '
        'CheckBox363
        '
        CheckBox363.AccessibleDescription = "44"
        CheckBox363.AccessibleName = "4"
        CheckBox363.AutoSize = True
        CheckBox363.Location = New System.Drawing.Point(22, 114)
        CheckBox363.Name = "CheckBox363"
        CheckBox363.Size = New System.Drawing.Size(29, 17)
        CheckBox363.TabIndex = 80
        CheckBox363.Tag = " "
        CheckBox363.Text = " "
        CheckBox363.UseVisualStyleBackColor = True
        '
        'CheckBox364
        '
        CheckBox364.AccessibleDescription = "47"
        CheckBox364.AccessibleName = "3"
        CheckBox364.AutoSize = True
        CheckBox364.Location = New System.Drawing.Point(331, 275)
        CheckBox364.Name = "CheckBox364"
        CheckBox364.Size = New System.Drawing.Size(29, 17)
        CheckBox364.TabIndex = 102
        CheckBox364.Tag = " "
        CheckBox364.Text = " "
        CheckBox364.UseVisualStyleBackColor = True
        '
        'CheckBox365
        '
        CheckBox365.AccessibleDescription = "44"
        CheckBox365.AccessibleName = "3"
        CheckBox365.AutoSize = True
        CheckBox365.Location = New System.Drawing.Point(22, 91)
        CheckBox365.Name = "CheckBox365"
        CheckBox365.Size = New System.Drawing.Size(29, 17)
        CheckBox365.TabIndex = 81
        CheckBox365.Tag = " "
        CheckBox365.Text = " "
        CheckBox365.UseVisualStyleBackColor = True
        '
        'CheckBox366
        '
        CheckBox366.AccessibleDescription = "47"
        CheckBox366.AccessibleName = "4"
        CheckBox366.AutoSize = True
        CheckBox366.Location = New System.Drawing.Point(331, 298)
        CheckBox366.Name = "CheckBox366"
        CheckBox366.Size = New System.Drawing.Size(29, 17)
        CheckBox366.TabIndex = 101
        CheckBox366.Tag = " "
        CheckBox366.Text = " "
        CheckBox366.UseVisualStyleBackColor = True
        '
        'CheckBox367
        '
        CheckBox367.AccessibleDescription = "44"
        CheckBox367.AccessibleName = "2"
        CheckBox367.AutoSize = True
        CheckBox367.Location = New System.Drawing.Point(22, 68)
        CheckBox367.Name = "CheckBox367"
        CheckBox367.Size = New System.Drawing.Size(29, 17)
        CheckBox367.TabIndex = 82
        CheckBox367.Tag = " "
        CheckBox367.Text = " "
    End Sub

#End Region

End Class
