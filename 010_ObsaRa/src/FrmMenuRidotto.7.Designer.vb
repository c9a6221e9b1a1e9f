Partial Class FrmMenuRidotto
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Me.GroupBox18.Controls.Add(Me.CheckBox550)
        Me.GroupBox18.Controls.Add(Me.CheckBox551)
        Me.GroupBox18.Controls.Add(Me.CheckBox552)
        Me.GroupBox18.Controls.Add(Me.CheckBox553)
        Me.GroupBox18.Controls.Add(Me.CheckBox554)
        Me.GroupBox18.Controls.Add(Me.CheckBox555)
        Me.GroupBox18.Controls.Add(Me.CheckBox556)
        Me.GroupBox18.Controls.Add(Me.CheckBox557)
        Me.GroupBox18.Controls.Add(Me.CheckBox558)
        Me.GroupBox18.Controls.Add(Me.CheckBox559)
        Me.GroupBox18.Controls.Add(Me.CheckBox560)
        Me.GroupBox18.Controls.Add(Me.CheckBox561)
        Me.GroupBox18.Controls.Add(Me.CheckBox562)
        Me.GroupBox18.Controls.Add(Me.CheckBox563)
        Me.GroupBox18.Controls.Add(Me.CheckBox564)
        Me.GroupBox18.Controls.Add(Me.CheckBox565)
        Me.GroupBox18.Controls.Add(Me.CheckBox566)
        Me.GroupBox18.Controls.Add(Me.CheckBox567)
        Me.GroupBox18.Controls.Add(Me.CheckBox568)
        Me.GroupBox18.Controls.Add(Me.CheckBox569)
        Me.GroupBox18.Controls.Add(Me.CheckBox570)
        Me.GroupBox18.Controls.Add(Me.CheckBox571)
        Me.GroupBox18.Controls.Add(Me.CheckBox572)
        Me.GroupBox18.Controls.Add(Me.CheckBox573)
        Me.GroupBox18.Controls.Add(Me.CheckBox574)
        Me.GroupBox18.Controls.Add(Me.CheckBox575)
        Me.GroupBox18.Controls.Add(Me.CheckBox576)
        Me.GroupBox18.Location = New System.Drawing.Point(66, 55)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New System.Drawing.Size(643, 399)
        Me.GroupBox18.TabIndex = 125
        Me.GroupBox18.TabStop = False
        '
        'CheckBox545
        '
        Me.CheckBox545.AccessibleDescription = "68"
        Me.CheckBox545.AccessibleName = "0"
        Me.CheckBox545.AutoSize = True
        Me.CheckBox545.Location = New System.Drawing.Point(22, 22)
        Me.CheckBox545.Name = "CheckBox545"
        Me.CheckBox545.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox545.TabIndex = 100
        Me.CheckBox545.Tag = " "
        Me.CheckBox545.Text = " "
        Me.CheckBox545.UseVisualStyleBackColor = True
        '
        'CheckBox546
        '
        Me.CheckBox546.AccessibleDescription = "71"
        Me.CheckBox546.AccessibleName = "6"
        Me.CheckBox546.AutoSize = True
        Me.CheckBox546.Location = New System.Drawing.Point(331, 344)
        Me.CheckBox546.Name = "CheckBox546"
        Me.CheckBox546.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox546.TabIndex = 107
        Me.CheckBox546.Tag = " "
        Me.CheckBox546.Text = " "
        Me.CheckBox546.UseVisualStyleBackColor = True
        '
        'CheckBox547
        '
        Me.CheckBox547.AccessibleDescription = "69"
        Me.CheckBox547.AccessibleName = "0"
        Me.CheckBox547.AutoSize = True
        Me.CheckBox547.Location = New System.Drawing.Point(22, 206)
        Me.CheckBox547.Name = "CheckBox547"
        Me.CheckBox547.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox547.TabIndex = 76
        Me.CheckBox547.Tag = " "
        Me.CheckBox547.Text = " "
        Me.CheckBox547.UseVisualStyleBackColor = True
        '
        'CheckBox548
        '
        Me.CheckBox548.AccessibleDescription = "71"
        Me.CheckBox548.AccessibleName = "7"
        Me.CheckBox548.AutoSize = True
        Me.CheckBox548.Location = New System.Drawing.Point(331, 367)
        Me.CheckBox548.Name = "CheckBox548"
        Me.CheckBox548.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox548.TabIndex = 106
        Me.CheckBox548.Tag = " "
        Me.CheckBox548.Text = " "
        Me.CheckBox548.UseVisualStyleBackColor = True
        '
        'CheckBox549
        '
        Me.CheckBox549.AccessibleDescription = "68"
        Me.CheckBox549.AccessibleName = "7"
        Me.CheckBox549.AutoSize = True
        Me.CheckBox549.Location = New System.Drawing.Point(22, 183)
        Me.CheckBox549.Name = "CheckBox549"
        Me.CheckBox549.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox549.TabIndex = 77
        Me.CheckBox549.Tag = " "
        Me.CheckBox549.Text = " "
        Me.CheckBox549.UseVisualStyleBackColor = True
        '
        'CheckBox550
        '
        Me.CheckBox550.AccessibleDescription = "71"
        Me.CheckBox550.AccessibleName = "5"
        Me.CheckBox550.AutoSize = True
        Me.CheckBox550.Location = New System.Drawing.Point(331, 321)
        Me.CheckBox550.Name = "CheckBox550"
        Me.CheckBox550.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox550.TabIndex = 105
        Me.CheckBox550.Tag = " "
        Me.CheckBox550.Text = " "
        Me.CheckBox550.UseVisualStyleBackColor = True
        '
        'CheckBox551
        '
        Me.CheckBox551.AccessibleDescription = "68"
        Me.CheckBox551.AccessibleName = "6"
        Me.CheckBox551.AutoSize = True
        Me.CheckBox551.Location = New System.Drawing.Point(22, 160)
        Me.CheckBox551.Name = "CheckBox551"
        Me.CheckBox551.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox551.TabIndex = 78
        Me.CheckBox551.Tag = " "
        Me.CheckBox551.Text = " "
        Me.CheckBox551.UseVisualStyleBackColor = True
        '
        'CheckBox552
        '
        Me.CheckBox552.AccessibleDescription = "71"
        Me.CheckBox552.AccessibleName = "1"
        Me.CheckBox552.AutoSize = True
        Me.CheckBox552.Location = New System.Drawing.Point(331, 229)
        Me.CheckBox552.Name = "CheckBox552"
        Me.CheckBox552.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox552.TabIndex = 104
        Me.CheckBox552.Tag = " "
        Me.CheckBox552.Text = " "
        Me.CheckBox552.UseVisualStyleBackColor = True
        '
        'CheckBox553
        '
        Me.CheckBox553.AccessibleDescription = "68"
        Me.CheckBox553.AccessibleName = "5"
        Me.CheckBox553.AutoSize = True
        Me.CheckBox553.Location = New System.Drawing.Point(22, 137)
        Me.CheckBox553.Name = "CheckBox553"
        Me.CheckBox553.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox553.TabIndex = 79
        Me.CheckBox553.Tag = " "
        Me.CheckBox553.Text = " "
        Me.CheckBox553.UseVisualStyleBackColor = True
        '
        'CheckBox554
        '
        Me.CheckBox554.AccessibleDescription = "71"
        Me.CheckBox554.AccessibleName = "2"
        Me.CheckBox554.AutoSize = True
        Me.CheckBox554.Location = New System.Drawing.Point(331, 252)
        Me.CheckBox554.Name = "CheckBox554"
        Me.CheckBox554.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox554.TabIndex = 103
        Me.CheckBox554.Tag = " "
        Me.CheckBox554.Text = " "
        Me.CheckBox554.UseVisualStyleBackColor = True
        '
        'CheckBox555
        '
        Me.CheckBox555.AccessibleDescription = "68"
        Me.CheckBox555.AccessibleName = "4"
        Me.CheckBox555.AutoSize = True
        Me.CheckBox555.Location = New System.Drawing.Point(22, 114)
        Me.CheckBox555.Name = "CheckBox555"
        Me.CheckBox555.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox555.TabIndex = 80
        Me.CheckBox555.Tag = " "
        Me.CheckBox555.Text = " "
        Me.CheckBox555.UseVisualStyleBackColor = True
        '
        'CheckBox556
        '
        Me.CheckBox556.AccessibleDescription = "71"
        Me.CheckBox556.AccessibleName = "3"
        Me.CheckBox556.AutoSize = True
        Me.CheckBox556.Location = New System.Drawing.Point(331, 275)
        Me.CheckBox556.Name = "CheckBox556"
        Me.CheckBox556.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox556.TabIndex = 102
        Me.CheckBox556.Tag = " "
        Me.CheckBox556.Text = " "
        Me.CheckBox556.UseVisualStyleBackColor = True
        '
        'CheckBox557
        '
        Me.CheckBox557.AccessibleDescription = "68"
        Me.CheckBox557.AccessibleName = "3"
        Me.CheckBox557.AutoSize = True
        Me.CheckBox557.Location = New System.Drawing.Point(22, 91)
        Me.CheckBox557.Name = "CheckBox557"
        Me.CheckBox557.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox557.TabIndex = 81
        Me.CheckBox557.Tag = " "
        Me.CheckBox557.Text = " "
        Me.CheckBox557.UseVisualStyleBackColor = True
        '
        'CheckBox558
        '
        Me.CheckBox558.AccessibleDescription = "71"
        Me.CheckBox558.AccessibleName = "4"
        Me.CheckBox558.AutoSize = True
        Me.CheckBox558.Location = New System.Drawing.Point(331, 298)
        Me.CheckBox558.Name = "CheckBox558"
        Me.CheckBox558.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox558.TabIndex = 101
        Me.CheckBox558.Tag = " "
        Me.CheckBox558.Text = " "
        Me.CheckBox558.UseVisualStyleBackColor = True
        '
        'CheckBox559
        '
        Me.CheckBox559.AccessibleDescription = "68"
        Me.CheckBox559.AccessibleName = "2"
        Me.CheckBox559.AutoSize = True
        Me.CheckBox559.Location = New System.Drawing.Point(22, 68)
        Me.CheckBox559.Name = "CheckBox559"
        Me.CheckBox559.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox559.TabIndex = 82
        Me.CheckBox559.Tag = " "
        Me.CheckBox559.Text = " "
        Me.CheckBox559.UseVisualStyleBackColor = True
        '
        'CheckBox560
        '
        Me.CheckBox560.AccessibleDescription = "68"
        Me.CheckBox560.AccessibleName = "1"
        Me.CheckBox560.AutoSize = True
        Me.CheckBox560.Location = New System.Drawing.Point(22, 45)
        Me.CheckBox560.Name = "CheckBox560"
        Me.CheckBox560.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox560.TabIndex = 83
        Me.CheckBox560.Tag = " "
        Me.CheckBox560.Text = " "
        Me.CheckBox560.UseVisualStyleBackColor = True
        '
        'CheckBox561
        '
        Me.CheckBox561.AccessibleDescription = "70"
        Me.CheckBox561.AccessibleName = "1"
        Me.CheckBox561.AutoSize = True
        Me.CheckBox561.Location = New System.Drawing.Point(331, 45)
        Me.CheckBox561.Name = "CheckBox561"
        Me.CheckBox561.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox561.TabIndex = 99
        Me.CheckBox561.Tag = " "
        Me.CheckBox561.Text = " "
        Me.CheckBox561.UseVisualStyleBackColor = True
        '
        'CheckBox562
        '
        Me.CheckBox562.AccessibleDescription = "70"
        Me.CheckBox562.AccessibleName = "0"
        Me.CheckBox562.AutoSize = True
        Me.CheckBox562.Location = New System.Drawing.Point(331, 22)
        Me.CheckBox562.Name = "CheckBox562"
        Me.CheckBox562.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox562.TabIndex = 84
        Me.CheckBox562.Tag = " "
        Me.CheckBox562.Text = " "
        Me.CheckBox562.UseVisualStyleBackColor = True
        '
        'CheckBox563
        '
        Me.CheckBox563.AccessibleDescription = "70"
        Me.CheckBox563.AccessibleName = "2"
        Me.CheckBox563.AutoSize = True
        Me.CheckBox563.Location = New System.Drawing.Point(331, 68)
        Me.CheckBox563.Name = "CheckBox563"
        Me.CheckBox563.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox563.TabIndex = 98
        Me.CheckBox563.Tag = " "
        Me.CheckBox563.Text = " "
        Me.CheckBox563.UseVisualStyleBackColor = True
        '
        'CheckBox564
        '
        Me.CheckBox564.AccessibleDescription = "69"
        Me.CheckBox564.AccessibleName = "7"
        Me.CheckBox564.AutoSize = True
        Me.CheckBox564.Location = New System.Drawing.Point(22, 367)
        Me.CheckBox564.Name = "CheckBox564"
        Me.CheckBox564.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox564.TabIndex = 85
        Me.CheckBox564.Tag = " "
        Me.CheckBox564.Text = " "
        Me.CheckBox564.UseVisualStyleBackColor = True
        '
        'CheckBox565
        '
        Me.CheckBox565.AccessibleDescription = "70"
        Me.CheckBox565.AccessibleName = "3"
        Me.CheckBox565.AutoSize = True
        Me.CheckBox565.Location = New System.Drawing.Point(331, 91)
        Me.CheckBox565.Name = "CheckBox565"
        Me.CheckBox565.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox565.TabIndex = 97
        Me.CheckBox565.Tag = " "
        Me.CheckBox565.Text = " "
        Me.CheckBox565.UseVisualStyleBackColor = True
        '
        'CheckBox566
        '
        Me.CheckBox566.AccessibleDescription = "69"
        Me.CheckBox566.AccessibleName = "6"
        Me.CheckBox566.AutoSize = True
        Me.CheckBox566.Location = New System.Drawing.Point(22, 344)
        Me.CheckBox566.Name = "CheckBox566"
        Me.CheckBox566.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox566.TabIndex = 86
        Me.CheckBox566.Tag = " "
        Me.CheckBox566.Text = " "
        Me.CheckBox566.UseVisualStyleBackColor = True
        '
        'CheckBox567
        '
        Me.CheckBox567.AccessibleDescription = "70"
        Me.CheckBox567.AccessibleName = "4"
        Me.CheckBox567.AutoSize = True
        Me.CheckBox567.Location = New System.Drawing.Point(331, 114)
        Me.CheckBox567.Name = "CheckBox567"
        Me.CheckBox567.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox567.TabIndex = 96
        Me.CheckBox567.Tag = " "
        Me.CheckBox567.Text = " "
        Me.CheckBox567.UseVisualStyleBackColor = True
        '
        'CheckBox568
        '
        Me.CheckBox568.AccessibleDescription = "69"
        Me.CheckBox568.AccessibleName = "5"
        Me.CheckBox568.AutoSize = True
        Me.CheckBox568.Location = New System.Drawing.Point(22, 321)
        Me.CheckBox568.Name = "CheckBox568"
        Me.CheckBox568.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox568.TabIndex = 87
        Me.CheckBox568.Tag = " "
        Me.CheckBox568.Text = " "
        Me.CheckBox568.UseVisualStyleBackColor = True
        '
        'CheckBox569
        '
        Me.CheckBox569.AccessibleDescription = "70"
        Me.CheckBox569.AccessibleName = "5"
        Me.CheckBox569.AutoSize = True
        Me.CheckBox569.Location = New System.Drawing.Point(331, 137)
        Me.CheckBox569.Name = "CheckBox569"
        Me.CheckBox569.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox569.TabIndex = 95
        Me.CheckBox569.Tag = " "
        Me.CheckBox569.Text = " "
        Me.CheckBox569.UseVisualStyleBackColor = True
        '
        'CheckBox570
        '
        Me.CheckBox570.AccessibleDescription = "69"
        Me.CheckBox570.AccessibleName = "4"
        Me.CheckBox570.AutoSize = True
        Me.CheckBox570.Location = New System.Drawing.Point(22, 298)
        Me.CheckBox570.Name = "CheckBox570"
        Me.CheckBox570.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox570.TabIndex = 88
        Me.CheckBox570.Tag = " "
        Me.CheckBox570.Text = " "
        Me.CheckBox570.UseVisualStyleBackColor = True
        '
        'CheckBox571
        '
        Me.CheckBox571.AccessibleDescription = "70"
        Me.CheckBox571.AccessibleName = "6"
        Me.CheckBox571.AutoSize = True
        Me.CheckBox571.Location = New System.Drawing.Point(331, 160)
        Me.CheckBox571.Name = "CheckBox571"
        Me.CheckBox571.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox571.TabIndex = 94
        Me.CheckBox571.Tag = " "
        Me.CheckBox571.Text = " "
        Me.CheckBox571.UseVisualStyleBackColor = True
        '
        'CheckBox572
        '
        Me.CheckBox572.AccessibleDescription = "69"
        Me.CheckBox572.AccessibleName = "3"
        Me.CheckBox572.AutoSize = True
        Me.CheckBox572.Location = New System.Drawing.Point(22, 275)
        Me.CheckBox572.Name = "CheckBox572"
        Me.CheckBox572.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox572.TabIndex = 89
        Me.CheckBox572.Tag = " "
        Me.CheckBox572.Text = " "
        Me.CheckBox572.UseVisualStyleBackColor = True
        '
        'CheckBox573
        '
        Me.CheckBox573.AccessibleDescription = "70"
        Me.CheckBox573.AccessibleName = "7"
        Me.CheckBox573.AutoSize = True
        Me.CheckBox573.Location = New System.Drawing.Point(331, 183)
        Me.CheckBox573.Name = "CheckBox573"
        Me.CheckBox573.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox573.TabIndex = 93
        Me.CheckBox573.Tag = " "
        Me.CheckBox573.Text = " "
        Me.CheckBox573.UseVisualStyleBackColor = True
        '
        'CheckBox574
        '
        Me.CheckBox574.AccessibleDescription = "69"
        Me.CheckBox574.AccessibleName = "2"
        Me.CheckBox574.AutoSize = True
        Me.CheckBox574.Location = New System.Drawing.Point(22, 252)
        Me.CheckBox574.Name = "CheckBox574"
        Me.CheckBox574.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox574.TabIndex = 90
        Me.CheckBox574.Tag = " "
        Me.CheckBox574.Text = " "
        Me.CheckBox574.UseVisualStyleBackColor = True
        '
        'CheckBox575
        '
        Me.CheckBox575.AccessibleDescription = "71"
        Me.CheckBox575.AccessibleName = "0"
        Me.CheckBox575.AutoSize = True
        Me.CheckBox575.Location = New System.Drawing.Point(331, 206)
        Me.CheckBox575.Name = "CheckBox575"
        Me.CheckBox575.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox575.TabIndex = 92
        Me.CheckBox575.Tag = " "
        Me.CheckBox575.Text = " "
        Me.CheckBox575.UseVisualStyleBackColor = True
        '
        'CheckBox576
        '
        Me.CheckBox576.AccessibleDescription = "69"
        Me.CheckBox576.AccessibleName = "1"
        Me.CheckBox576.AutoSize = True
        Me.CheckBox576.Location = New System.Drawing.Point(22, 229)
        Me.CheckBox576.Name = "CheckBox576"
        Me.CheckBox576.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox576.TabIndex = 91
        Me.CheckBox576.Tag = " "
        Me.CheckBox576.Text = " "
        Me.CheckBox576.UseVisualStyleBackColor = True
        '
        'TabPage19
        '
        Me.TabPage19.Controls.Add(Me.GroupBox19)
        Me.TabPage19.Location = New System.Drawing.Point(4, 40)
        Me.TabPage19.Name = "TabPage19"
        Me.TabPage19.Size = New System.Drawing.Size(865, 526)
        Me.TabPage19.TabIndex = 18
        Me.TabPage19.Tag = "20"
        Me.TabPage19.Text = "TabPage19"
        Me.TabPage19.UseVisualStyleBackColor = True
        '
        'GroupBox19
        '
        Me.GroupBox19.Controls.Add(Me.CheckBox577)
        Me.GroupBox19.Controls.Add(Me.CheckBox578)
        Me.GroupBox19.Controls.Add(Me.CheckBox579)
        Me.GroupBox19.Controls.Add(Me.CheckBox580)
        Me.GroupBox19.Controls.Add(Me.CheckBox581)
        Me.GroupBox19.Controls.Add(Me.CheckBox582)
        Me.GroupBox19.Controls.Add(Me.CheckBox583)
        Me.GroupBox19.Controls.Add(Me.CheckBox584)
        Me.GroupBox19.Controls.Add(Me.CheckBox585)
        Me.GroupBox19.Controls.Add(Me.CheckBox586)
        Me.GroupBox19.Controls.Add(Me.CheckBox587)
        Me.GroupBox19.Controls.Add(Me.CheckBox588)
        Me.GroupBox19.Controls.Add(Me.CheckBox589)
        Me.GroupBox19.Controls.Add(Me.CheckBox590)
        Me.GroupBox19.Controls.Add(Me.CheckBox591)
        Me.GroupBox19.Controls.Add(Me.CheckBox592)
        Me.GroupBox19.Controls.Add(Me.CheckBox593)
        Me.GroupBox19.Controls.Add(Me.CheckBox594)
        Me.GroupBox19.Controls.Add(Me.CheckBox595)
        Me.GroupBox19.Controls.Add(Me.CheckBox596)
        Me.GroupBox19.Controls.Add(Me.CheckBox597)
        Me.GroupBox19.Controls.Add(Me.CheckBox598)
        Me.GroupBox19.Controls.Add(Me.CheckBox599)
        Me.GroupBox19.Controls.Add(Me.CheckBox600)
        Me.GroupBox19.Controls.Add(Me.CheckBox601)
        Me.GroupBox19.Controls.Add(Me.CheckBox602)
        Me.GroupBox19.Controls.Add(Me.CheckBox603)
        Me.GroupBox19.Controls.Add(Me.CheckBox604)
        Me.GroupBox19.Controls.Add(Me.CheckBox605)
        Me.GroupBox19.Controls.Add(Me.CheckBox606)
        Me.GroupBox19.Controls.Add(Me.CheckBox607)
        Me.GroupBox19.Controls.Add(Me.CheckBox608)
        Me.GroupBox19.Location = New System.Drawing.Point(66, 55)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(643, 399)
        Me.GroupBox19.TabIndex = 126
        Me.GroupBox19.TabStop = False
        '
        'CheckBox577
        '
        Me.CheckBox577.AccessibleDescription = "72"
        Me.CheckBox577.AccessibleName = "0"
        Me.CheckBox577.AutoSize = True
        Me.CheckBox577.Location = New System.Drawing.Point(22, 22)
        Me.CheckBox577.Name = "CheckBox577"
        Me.CheckBox577.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox577.TabIndex = 100
        Me.CheckBox577.Tag = " "
        Me.CheckBox577.Text = " "
        Me.CheckBox577.UseVisualStyleBackColor = True
        '
        'CheckBox578
        '
        Me.CheckBox578.AccessibleDescription = "75"
        Me.CheckBox578.AccessibleName = "6"
        Me.CheckBox578.AutoSize = True
        Me.CheckBox578.Location = New System.Drawing.Point(331, 344)
        Me.CheckBox578.Name = "CheckBox578"
        Me.CheckBox578.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox578.TabIndex = 107
        Me.CheckBox578.Tag = " "
        Me.CheckBox578.Text = " "
        Me.CheckBox578.UseVisualStyleBackColor = True
        '
        'CheckBox579
        '
        Me.CheckBox579.AccessibleDescription = "73"
        Me.CheckBox579.AccessibleName = "0"
        Me.CheckBox579.AutoSize = True
        Me.CheckBox579.Location = New System.Drawing.Point(22, 206)
        Me.CheckBox579.Name = "CheckBox579"
        Me.CheckBox579.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox579.TabIndex = 76
        Me.CheckBox579.Tag = " "
        Me.CheckBox579.Text = " "
        Me.CheckBox579.UseVisualStyleBackColor = True
        '
        'CheckBox580
        '
        Me.CheckBox580.AccessibleDescription = "75"
        Me.CheckBox580.AccessibleName = "7"
        Me.CheckBox580.AutoSize = True
        Me.CheckBox580.Location = New System.Drawing.Point(331, 367)
        Me.CheckBox580.Name = "CheckBox580"
        Me.CheckBox580.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox580.TabIndex = 106
        Me.CheckBox580.Tag = " "
        Me.CheckBox580.Text = " "
        Me.CheckBox580.UseVisualStyleBackColor = True
        '
        'CheckBox581
        '
        Me.CheckBox581.AccessibleDescription = "72"
        Me.CheckBox581.AccessibleName = "7"
        Me.CheckBox581.AutoSize = True
        Me.CheckBox581.Location = New System.Drawing.Point(22, 183)
        Me.CheckBox581.Name = "CheckBox581"
        Me.CheckBox581.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox581.TabIndex = 77
        Me.CheckBox581.Tag = " "
        Me.CheckBox581.Text = " "
        Me.CheckBox581.UseVisualStyleBackColor = True
        '
        'CheckBox582
        '
        Me.CheckBox582.AccessibleDescription = "75"
        Me.CheckBox582.AccessibleName = "5"
        Me.CheckBox582.AutoSize = True
        Me.CheckBox582.Location = New System.Drawing.Point(331, 321)
        Me.CheckBox582.Name = "CheckBox582"
        Me.CheckBox582.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox582.TabIndex = 105
        Me.CheckBox582.Tag = " "
        Me.CheckBox582.Text = " "
        Me.CheckBox582.UseVisualStyleBackColor = True
        '
        'CheckBox583
        '
        Me.CheckBox583.AccessibleDescription = "72"
        Me.CheckBox583.AccessibleName = "6"
        Me.CheckBox583.AutoSize = True
        Me.CheckBox583.Location = New System.Drawing.Point(22, 160)
        Me.CheckBox583.Name = "CheckBox583"
        Me.CheckBox583.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox583.TabIndex = 78
        Me.CheckBox583.Tag = " "
        Me.CheckBox583.Text = " "
        Me.CheckBox583.UseVisualStyleBackColor = True
        '
        'CheckBox584
        '
        Me.CheckBox584.AccessibleDescription = "75"
        Me.CheckBox584.AccessibleName = "1"
        Me.CheckBox584.AutoSize = True
        Me.CheckBox584.Location = New System.Drawing.Point(331, 229)
        Me.CheckBox584.Name = "CheckBox584"
        Me.CheckBox584.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox584.TabIndex = 104
        Me.CheckBox584.Tag = " "
        Me.CheckBox584.Text = " "
        Me.CheckBox584.UseVisualStyleBackColor = True
        '
        'CheckBox585
        '
        Me.CheckBox585.AccessibleDescription = "72"
        Me.CheckBox585.AccessibleName = "5"
        Me.CheckBox585.AutoSize = True
        Me.CheckBox585.Location = New System.Drawing.Point(22, 137)
        Me.CheckBox585.Name = "CheckBox585"
        Me.CheckBox585.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox585.TabIndex = 79
        Me.CheckBox585.Tag = " "
        Me.CheckBox585.Text = " "
        Me.CheckBox585.UseVisualStyleBackColor = True
        '
        'CheckBox586
        '
        Me.CheckBox586.AccessibleDescription = "75"
        Me.CheckBox586.AccessibleName = "2"
        Me.CheckBox586.AutoSize = True
        Me.CheckBox586.Location = New System.Drawing.Point(331, 252)
        Me.CheckBox586.Name = "CheckBox586"
        Me.CheckBox586.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox586.TabIndex = 103
        Me.CheckBox586.Tag = " "
        Me.CheckBox586.Text = " "
        Me.CheckBox586.UseVisualStyleBackColor = True
        '
        'CheckBox587
        '
        Me.CheckBox587.AccessibleDescription = "72"
        Me.CheckBox587.AccessibleName = "4"
        Me.CheckBox587.AutoSize = True
        Me.CheckBox587.Location = New System.Drawing.Point(22, 114)
        Me.CheckBox587.Name = "CheckBox587"
        Me.CheckBox587.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox587.TabIndex = 80
        Me.CheckBox587.Tag = " "
        Me.CheckBox587.Text = " "
        Me.CheckBox587.UseVisualStyleBackColor = True
        '
        'CheckBox588
        '
        Me.CheckBox588.AccessibleDescription = "75"
        Me.CheckBox588.AccessibleName = "3"
        Me.CheckBox588.AutoSize = True
        Me.CheckBox588.Location = New System.Drawing.Point(331, 275)
        Me.CheckBox588.Name = "CheckBox588"
        Me.CheckBox588.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox588.TabIndex = 102
        Me.CheckBox588.Tag = " "
        Me.CheckBox588.Text = " "
        Me.CheckBox588.UseVisualStyleBackColor = True
        '
        'CheckBox589
        '
        Me.CheckBox589.AccessibleDescription = "72"
        Me.CheckBox589.AccessibleName = "3"
        Me.CheckBox589.AutoSize = True
        Me.CheckBox589.Location = New System.Drawing.Point(22, 91)
        Me.CheckBox589.Name = "CheckBox589"
        Me.CheckBox589.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox589.TabIndex = 81
        Me.CheckBox589.Tag = " "
        Me.CheckBox589.Text = " "
        Me.CheckBox589.UseVisualStyleBackColor = True
        '
        'CheckBox590
        '
        Me.CheckBox590.AccessibleDescription = "75"
        Me.CheckBox590.AccessibleName = "4"
        Me.CheckBox590.AutoSize = True
        Me.CheckBox590.Location = New System.Drawing.Point(331, 298)
        Me.CheckBox590.Name = "CheckBox590"
        Me.CheckBox590.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox590.TabIndex = 101
        Me.CheckBox590.Tag = " "
        Me.CheckBox590.Text = " "
        Me.CheckBox590.UseVisualStyleBackColor = True
        '
        'CheckBox591
        '
        Me.CheckBox591.AccessibleDescription = "72"
        Me.CheckBox591.AccessibleName = "2"
        Me.CheckBox591.AutoSize = True
        Me.CheckBox591.Location = New System.Drawing.Point(22, 68)
        Me.CheckBox591.Name = "CheckBox591"
        Me.CheckBox591.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox591.TabIndex = 82
        Me.CheckBox591.Tag = " "
        Me.CheckBox591.Text = " "
        Me.CheckBox591.UseVisualStyleBackColor = True
        '
        'CheckBox592
        '
        Me.CheckBox592.AccessibleDescription = "72"
        Me.CheckBox592.AccessibleName = "1"
        Me.CheckBox592.AutoSize = True
        Me.CheckBox592.Location = New System.Drawing.Point(22, 45)
        Me.CheckBox592.Name = "CheckBox592"
        Me.CheckBox592.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox592.TabIndex = 83
        Me.CheckBox592.Tag = " "
        Me.CheckBox592.Text = " "
        Me.CheckBox592.UseVisualStyleBackColor = True
        '
        'CheckBox593
        '
        Me.CheckBox593.AccessibleDescription = "74"
        Me.CheckBox593.AccessibleName = "1"
        Me.CheckBox593.AutoSize = True
        Me.CheckBox593.Location = New System.Drawing.Point(331, 45)
        Me.CheckBox593.Name = "CheckBox593"
        Me.CheckBox593.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox593.TabIndex = 99
        Me.CheckBox593.Tag = " "
        Me.CheckBox593.Text = " "
        Me.CheckBox593.UseVisualStyleBackColor = True
        '
        'CheckBox594
        '
        Me.CheckBox594.AccessibleDescription = "74"
        Me.CheckBox594.AccessibleName = "0"
        Me.CheckBox594.AutoSize = True
        Me.CheckBox594.Location = New System.Drawing.Point(331, 22)
        Me.CheckBox594.Name = "CheckBox594"
        Me.CheckBox594.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox594.TabIndex = 84
        Me.CheckBox594.Tag = " "
        Me.CheckBox594.Text = " "
        Me.CheckBox594.UseVisualStyleBackColor = True
        '
        'CheckBox595
        '
        Me.CheckBox595.AccessibleDescription = "74"
        Me.CheckBox595.AccessibleName = "2"
        Me.CheckBox595.AutoSize = True
        Me.CheckBox595.Location = New System.Drawing.Point(331, 68)
        Me.CheckBox595.Name = "CheckBox595"
        Me.CheckBox595.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox595.TabIndex = 98
        Me.CheckBox595.Tag = " "
        Me.CheckBox595.Text = " "
        Me.CheckBox595.UseVisualStyleBackColor = True
        '
        'CheckBox596
        '
        Me.CheckBox596.AccessibleDescription = "73"
        Me.CheckBox596.AccessibleName = "7"
        Me.CheckBox596.AutoSize = True
        Me.CheckBox596.Location = New System.Drawing.Point(22, 367)
        Me.CheckBox596.Name = "CheckBox596"
        Me.CheckBox596.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox596.TabIndex = 85
        Me.CheckBox596.Tag = " "
        Me.CheckBox596.Text = " "
        Me.CheckBox596.UseVisualStyleBackColor = True
        '
        'CheckBox597
        '
        Me.CheckBox597.AccessibleDescription = "74"
        Me.CheckBox597.AccessibleName = "3"
        Me.CheckBox597.AutoSize = True
        Me.CheckBox597.Location = New System.Drawing.Point(331, 91)
        Me.CheckBox597.Name = "CheckBox597"
        Me.CheckBox597.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox597.TabIndex = 97
        Me.CheckBox597.Tag = " "
        Me.CheckBox597.Text = " "
        Me.CheckBox597.UseVisualStyleBackColor = True
        '
        'CheckBox598
        '
        Me.CheckBox598.AccessibleDescription = "73"
        Me.CheckBox598.AccessibleName = "6"
        Me.CheckBox598.AutoSize = True
        Me.CheckBox598.Location = New System.Drawing.Point(22, 344)
        Me.CheckBox598.Name = "CheckBox598"
        Me.CheckBox598.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox598.TabIndex = 86
        Me.CheckBox598.Tag = " "
        Me.CheckBox598.Text = " "
        Me.CheckBox598.UseVisualStyleBackColor = True
        '
        'CheckBox599
        '
        Me.CheckBox599.AccessibleDescription = "74"
        Me.CheckBox599.AccessibleName = "4"
        Me.CheckBox599.AutoSize = True
        Me.CheckBox599.Location = New System.Drawing.Point(331, 114)
        Me.CheckBox599.Name = "CheckBox599"
        Me.CheckBox599.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox599.TabIndex = 96
        Me.CheckBox599.Tag = " "
        Me.CheckBox599.Text = " "
        Me.CheckBox599.UseVisualStyleBackColor = True
        '
        'CheckBox600
        '
        Me.CheckBox600.AccessibleDescription = "73"
        Me.CheckBox600.AccessibleName = "5"
        Me.CheckBox600.AutoSize = True
        Me.CheckBox600.Location = New System.Drawing.Point(22, 321)
        Me.CheckBox600.Name = "CheckBox600"
        Me.CheckBox600.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox600.TabIndex = 87
        Me.CheckBox600.Tag = " "
        Me.CheckBox600.Text = " "
        Me.CheckBox600.UseVisualStyleBackColor = True
        '
        'CheckBox601
        '
        Me.CheckBox601.AccessibleDescription = "74"
        Me.CheckBox601.AccessibleName = "5"
        Me.CheckBox601.AutoSize = True
        Me.CheckBox601.Location = New System.Drawing.Point(331, 137)
        Me.CheckBox601.Name = "CheckBox601"
        Me.CheckBox601.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox601.TabIndex = 95
        Me.CheckBox601.Tag = " "
        Me.CheckBox601.Text = " "
        Me.CheckBox601.UseVisualStyleBackColor = True
        '
        'CheckBox602
        '
        Me.CheckBox602.AccessibleDescription = "73"
        Me.CheckBox602.AccessibleName = "4"
        Me.CheckBox602.AutoSize = True
        Me.CheckBox602.Location = New System.Drawing.Point(22, 298)
        Me.CheckBox602.Name = "CheckBox602"
        Me.CheckBox602.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox602.TabIndex = 88
        Me.CheckBox602.Tag = " "
        Me.CheckBox602.Text = " "
        Me.CheckBox602.UseVisualStyleBackColor = True
        '
        'CheckBox603
        '
        Me.CheckBox603.AccessibleDescription = "74"
        Me.CheckBox603.AccessibleName = "6"
        Me.CheckBox603.AutoSize = True
        Me.CheckBox603.Location = New System.Drawing.Point(331, 160)
        Me.CheckBox603.Name = "CheckBox603"
        Me.CheckBox603.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox603.TabIndex = 94
        Me.CheckBox603.Tag = " "
        Me.CheckBox603.Text = " "
        Me.CheckBox603.UseVisualStyleBackColor = True
        '
        'CheckBox604
        '
        Me.CheckBox604.AccessibleDescription = "73"
        Me.CheckBox604.AccessibleName = "3"
        Me.CheckBox604.AutoSize = True
        Me.CheckBox604.Location = New System.Drawing.Point(22, 275)
        Me.CheckBox604.Name = "CheckBox604"
        Me.CheckBox604.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox604.TabIndex = 89
        Me.CheckBox604.Tag = " "
        Me.CheckBox604.Text = " "
        Me.CheckBox604.UseVisualStyleBackColor = True
        '
        'CheckBox605
        '
        Me.CheckBox605.AccessibleDescription = "74"
        Me.CheckBox605.AccessibleName = "7"
        Me.CheckBox605.AutoSize = True
        Me.CheckBox605.Location = New System.Drawing.Point(331, 183)
        Me.CheckBox605.Name = "CheckBox605"
        Me.CheckBox605.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox605.TabIndex = 93
        Me.CheckBox605.Tag = " "
        Me.CheckBox605.Text = " "
        Me.CheckBox605.UseVisualStyleBackColor = True
        '
        'CheckBox606
        '
        Me.CheckBox606.AccessibleDescription = "73"
        Me.CheckBox606.AccessibleName = "2"
        Me.CheckBox606.AutoSize = True
        Me.CheckBox606.Location = New System.Drawing.Point(22, 252)
        Me.CheckBox606.Name = "CheckBox606"
        Me.CheckBox606.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox606.TabIndex = 90
        Me.CheckBox606.Tag = " "
        Me.CheckBox606.Text = " "
        Me.CheckBox606.UseVisualStyleBackColor = True
        '
        'CheckBox607
        '
        Me.CheckBox607.AccessibleDescription = "75"
        Me.CheckBox607.AccessibleName = "0"
        Me.CheckBox607.AutoSize = True
        Me.CheckBox607.Location = New System.Drawing.Point(331, 206)
        Me.CheckBox607.Name = "CheckBox607"
        Me.CheckBox607.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox607.TabIndex = 92
        Me.CheckBox607.Tag = " "
        Me.CheckBox607.Text = " "
        Me.CheckBox607.UseVisualStyleBackColor = True
        '
        'CheckBox608
        '
        Me.CheckBox608.AccessibleDescription = "73"
        Me.CheckBox608.AccessibleName = "1"
        Me.CheckBox608.AutoSize = True
        Me.CheckBox608.Location = New System.Drawing.Point(22, 229)
        Me.CheckBox608.Name = "CheckBox608"
        Me.CheckBox608.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox608.TabIndex = 91
        Me.CheckBox608.Tag = " "
        Me.CheckBox608.Text = " "
        Me.CheckBox608.UseVisualStyleBackColor = True
        '
        'TabPage20
        '
        Me.TabPage20.Controls.Add(Me.GroupBox20)
        Me.TabPage20.Location = New System.Drawing.Point(4, 40)
        Me.TabPage20.Name = "TabPage20"
        Me.TabPage20.Size = New System.Drawing.Size(865, 526)
        Me.TabPage20.TabIndex = 19
        Me.TabPage20.Tag = "21"
        Me.TabPage20.Text = "TabPage20"
        Me.TabPage20.UseVisualStyleBackColor = True
        '
        'GroupBox20
        '
        Me.GroupBox20.Controls.Add(Me.CheckBox609)
        Me.GroupBox20.Controls.Add(Me.CheckBox610)
        Me.GroupBox20.Controls.Add(Me.CheckBox611)
        Me.GroupBox20.Controls.Add(Me.CheckBox612)
        Me.GroupBox20.Controls.Add(Me.CheckBox613)
        Me.GroupBox20.Controls.Add(Me.CheckBox614)
        Me.GroupBox20.Controls.Add(Me.CheckBox615)
        Me.GroupBox20.Controls.Add(Me.CheckBox616)
        Me.GroupBox20.Controls.Add(Me.CheckBox617)
        Me.GroupBox20.Controls.Add(Me.CheckBox618)
        Me.GroupBox20.Controls.Add(Me.CheckBox619)
        Me.GroupBox20.Controls.Add(Me.CheckBox620)
        Me.GroupBox20.Controls.Add(Me.CheckBox621)
        Me.GroupBox20.Controls.Add(Me.CheckBox622)
        Me.GroupBox20.Controls.Add(Me.CheckBox623)
        Me.GroupBox20.Controls.Add(Me.CheckBox624)
        Me.GroupBox20.Controls.Add(Me.CheckBox625)
        Me.GroupBox20.Controls.Add(Me.CheckBox626)
        Me.GroupBox20.Controls.Add(Me.CheckBox627)
        Me.GroupBox20.Controls.Add(Me.CheckBox628)
        Me.GroupBox20.Controls.Add(Me.CheckBox629)
        Me.GroupBox20.Controls.Add(Me.CheckBox630)
        Me.GroupBox20.Controls.Add(Me.CheckBox631)
        Me.GroupBox20.Controls.Add(Me.CheckBox632)
        Me.GroupBox20.Controls.Add(Me.CheckBox633)
        Me.GroupBox20.Controls.Add(Me.CheckBox634)
        Me.GroupBox20.Controls.Add(Me.CheckBox635)
        Me.GroupBox20.Controls.Add(Me.CheckBox636)
        Me.GroupBox20.Controls.Add(Me.CheckBox637)
        Me.GroupBox20.Controls.Add(Me.CheckBox638)
        Me.GroupBox20.Controls.Add(Me.CheckBox639)
        Me.GroupBox20.Controls.Add(Me.CheckBox640)
        Me.GroupBox20.Location = New System.Drawing.Point(66, 55)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Size = New System.Drawing.Size(643, 399)
        Me.GroupBox20.TabIndex = 127
        Me.GroupBox20.TabStop = False
        '
        'CheckBox609
        '
        Me.CheckBox609.AccessibleDescription = "76"
        Me.CheckBox609.AccessibleName = "0"
        Me.CheckBox609.AutoSize = True
        Me.CheckBox609.Location = New System.Drawing.Point(22, 22)
        Me.CheckBox609.Name = "CheckBox609"
        Me.CheckBox609.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox609.TabIndex = 100
        Me.CheckBox609.Tag = " "
        Me.CheckBox609.Text = " "
        Me.CheckBox609.UseVisualStyleBackColor = True
        '
        'CheckBox610
        '
        Me.CheckBox610.AccessibleDescription = "79"
        Me.CheckBox610.AccessibleName = "6"
        Me.CheckBox610.AutoSize = True
        Me.CheckBox610.Location = New System.Drawing.Point(331, 344)
        Me.CheckBox610.Name = "CheckBox610"
        Me.CheckBox610.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox610.TabIndex = 107
        Me.CheckBox610.Tag = " "
        Me.CheckBox610.Text = " "
        Me.CheckBox610.UseVisualStyleBackColor = True
        '
        'CheckBox611
        '
        Me.CheckBox611.AccessibleDescription = "77"
        Me.CheckBox611.AccessibleName = "0"
        Me.CheckBox611.AutoSize = True
        Me.CheckBox611.Location = New System.Drawing.Point(22, 206)
        Me.CheckBox611.Name = "CheckBox611"
        Me.CheckBox611.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox611.TabIndex = 76
        Me.CheckBox611.Tag = " "
        Me.CheckBox611.Text = " "
        Me.CheckBox611.UseVisualStyleBackColor = True
        '
        'CheckBox612
        '
        Me.CheckBox612.AccessibleDescription = "79"
        Me.CheckBox612.AccessibleName = "7"
        Me.CheckBox612.AutoSize = True
        Me.CheckBox612.Location = New System.Drawing.Point(331, 367)
        Me.CheckBox612.Name = "CheckBox612"
        Me.CheckBox612.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox612.TabIndex = 106
        Me.CheckBox612.Tag = " "
        Me.CheckBox612.Text = " "
        Me.CheckBox612.UseVisualStyleBackColor = True
        '
        'CheckBox613
        '
        Me.CheckBox613.AccessibleDescription = "76"
        Me.CheckBox613.AccessibleName = "7"
        Me.CheckBox613.AutoSize = True
        Me.CheckBox613.Location = New System.Drawing.Point(22, 183)
        Me.CheckBox613.Name = "CheckBox613"
        Me.CheckBox613.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox613.TabIndex = 77
        Me.CheckBox613.Tag = " "
        Me.CheckBox613.Text = " "
        Me.CheckBox613.UseVisualStyleBackColor = True
        '
        'CheckBox614
        '
        Me.CheckBox614.AccessibleDescription = "79"
        Me.CheckBox614.AccessibleName = "5"
        Me.CheckBox614.AutoSize = True
        Me.CheckBox614.Location = New System.Drawing.Point(331, 321)
        Me.CheckBox614.Name = "CheckBox614"
        Me.CheckBox614.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox614.TabIndex = 105
        Me.CheckBox614.Tag = " "
        Me.CheckBox614.Text = " "
        Me.CheckBox614.UseVisualStyleBackColor = True
        '
        'CheckBox615
        '
        Me.CheckBox615.AccessibleDescription = "76"
        Me.CheckBox615.AccessibleName = "6"
        Me.CheckBox615.AutoSize = True
        Me.CheckBox615.Location = New System.Drawing.Point(22, 160)
        Me.CheckBox615.Name = "CheckBox615"
        Me.CheckBox615.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox615.TabIndex = 78
        Me.CheckBox615.Tag = " "
        Me.CheckBox615.Text = " "
        Me.CheckBox615.UseVisualStyleBackColor = True
        '
        'CheckBox616
        '
        Me.CheckBox616.AccessibleDescription = "79"
        Me.CheckBox616.AccessibleName = "1"
        Me.CheckBox616.AutoSize = True
        Me.CheckBox616.Location = New System.Drawing.Point(331, 229)
        Me.CheckBox616.Name = "CheckBox616"
        Me.CheckBox616.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox616.TabIndex = 104
        Me.CheckBox616.Tag = " "
        Me.CheckBox616.Text = " "
        Me.CheckBox616.UseVisualStyleBackColor = True
        '
        'CheckBox617
        '
        Me.CheckBox617.AccessibleDescription = "76"
        Me.CheckBox617.AccessibleName = "5"
        Me.CheckBox617.AutoSize = True
        Me.CheckBox617.Location = New System.Drawing.Point(22, 137)
        Me.CheckBox617.Name = "CheckBox617"
        Me.CheckBox617.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox617.TabIndex = 79
        Me.CheckBox617.Tag = " "
        Me.CheckBox617.Text = " "
        Me.CheckBox617.UseVisualStyleBackColor = True
        '
        'CheckBox618
        '
        Me.CheckBox618.AccessibleDescription = "79"
        Me.CheckBox618.AccessibleName = "2"
        Me.CheckBox618.AutoSize = True
        Me.CheckBox618.Location = New System.Drawing.Point(331, 252)
        Me.CheckBox618.Name = "CheckBox618"
        Me.CheckBox618.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox618.TabIndex = 103
        Me.CheckBox618.Tag = " "
        Me.CheckBox618.Text = " "
        Me.CheckBox618.UseVisualStyleBackColor = True
        '
        'CheckBox619
        '
        Me.CheckBox619.AccessibleDescription = "76"
        Me.CheckBox619.AccessibleName = "4"
        Me.CheckBox619.AutoSize = True
        Me.CheckBox619.Location = New System.Drawing.Point(22, 114)
        Me.CheckBox619.Name = "CheckBox619"
        Me.CheckBox619.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox619.TabIndex = 80
        Me.CheckBox619.Tag = " "
        Me.CheckBox619.Text = " "
        Me.CheckBox619.UseVisualStyleBackColor = True
        '
        'CheckBox620
        '
        Me.CheckBox620.AccessibleDescription = "79"
        Me.CheckBox620.AccessibleName = "3"
        Me.CheckBox620.AutoSize = True
        Me.CheckBox620.Location = New System.Drawing.Point(331, 275)
        Me.CheckBox620.Name = "CheckBox620"
        Me.CheckBox620.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox620.TabIndex = 102
        Me.CheckBox620.Tag = " "
        Me.CheckBox620.Text = " "
        Me.CheckBox620.UseVisualStyleBackColor = True
        '
        'CheckBox621
        '
        Me.CheckBox621.AccessibleDescription = "76"
        Me.CheckBox621.AccessibleName = "3"
        Me.CheckBox621.AutoSize = True
        Me.CheckBox621.Location = New System.Drawing.Point(22, 91)
        Me.CheckBox621.Name = "CheckBox621"
        Me.CheckBox621.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox621.TabIndex = 81
        Me.CheckBox621.Tag = " "
        Me.CheckBox621.Text = " "
        Me.CheckBox621.UseVisualStyleBackColor = True
        '
        'CheckBox622
        '
        Me.CheckBox622.AccessibleDescription = "79"
        Me.CheckBox622.AccessibleName = "4"
        Me.CheckBox622.AutoSize = True
        Me.CheckBox622.Location = New System.Drawing.Point(331, 298)
        Me.CheckBox622.Name = "CheckBox622"
        Me.CheckBox622.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox622.TabIndex = 101
        Me.CheckBox622.Tag = " "
        Me.CheckBox622.Text = " "
        Me.CheckBox622.UseVisualStyleBackColor = True
        '
        'CheckBox623
        '
        Me.CheckBox623.AccessibleDescription = "76"
        Me.CheckBox623.AccessibleName = "2"
        Me.CheckBox623.AutoSize = True
        Me.CheckBox623.Location = New System.Drawing.Point(22, 68)
        Me.CheckBox623.Name = "CheckBox623"
        Me.CheckBox623.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox623.TabIndex = 82
        Me.CheckBox623.Tag = " "
        Me.CheckBox623.Text = " "
        Me.CheckBox623.UseVisualStyleBackColor = True
        '
        'CheckBox624
        '
        Me.CheckBox624.AccessibleDescription = "76"
        Me.CheckBox624.AccessibleName = "1"
        Me.CheckBox624.AutoSize = True
        Me.CheckBox624.Location = New System.Drawing.Point(22, 45)
        Me.CheckBox624.Name = "CheckBox624"
        Me.CheckBox624.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox624.TabIndex = 83
        Me.CheckBox624.Tag = " "
        Me.CheckBox624.Text = " "
        Me.CheckBox624.UseVisualStyleBackColor = True
        '
        'CheckBox625
        '
        Me.CheckBox625.AccessibleDescription = "78"
        Me.CheckBox625.AccessibleName = "1"
        Me.CheckBox625.AutoSize = True
        Me.CheckBox625.Location = New System.Drawing.Point(331, 45)
        Me.CheckBox625.Name = "CheckBox625"
        Me.CheckBox625.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox625.TabIndex = 99
        Me.CheckBox625.Tag = " "
        Me.CheckBox625.Text = " "
        Me.CheckBox625.UseVisualStyleBackColor = True
        '
        'CheckBox626
        '
        Me.CheckBox626.AccessibleDescription = "78"
        Me.CheckBox626.AccessibleName = "0"
        Me.CheckBox626.AutoSize = True
        Me.CheckBox626.Location = New System.Drawing.Point(331, 22)
        Me.CheckBox626.Name = "CheckBox626"
        Me.CheckBox626.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox626.TabIndex = 84
        Me.CheckBox626.Tag = " "
        Me.CheckBox626.Text = " "
        Me.CheckBox626.UseVisualStyleBackColor = True
        '
        'CheckBox627
        '
        Me.CheckBox627.AccessibleDescription = "78"
        Me.CheckBox627.AccessibleName = "2"
        Me.CheckBox627.AutoSize = True
        Me.CheckBox627.Location = New System.Drawing.Point(331, 68)
        Me.CheckBox627.Name = "CheckBox627"
        Me.CheckBox627.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox627.TabIndex = 98
        Me.CheckBox627.Tag = " "
        Me.CheckBox627.Text = " "
        Me.CheckBox627.UseVisualStyleBackColor = True
        '
        'CheckBox628
        '
        Me.CheckBox628.AccessibleDescription = "77"
        Me.CheckBox628.AccessibleName = "7"
        Me.CheckBox628.AutoSize = True
        Me.CheckBox628.Location = New System.Drawing.Point(22, 367)
        Me.CheckBox628.Name = "CheckBox628"
        Me.CheckBox628.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox628.TabIndex = 85
        Me.CheckBox628.Tag = " "
        Me.CheckBox628.Text = " "
        Me.CheckBox628.UseVisualStyleBackColor = True
        '
        'CheckBox629
        '
        Me.CheckBox629.AccessibleDescription = "78"
        Me.CheckBox629.AccessibleName = "3"
        Me.CheckBox629.AutoSize = True
        Me.CheckBox629.Location = New System.Drawing.Point(331, 91)
        Me.CheckBox629.Name = "CheckBox629"
        Me.CheckBox629.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox629.TabIndex = 97
        Me.CheckBox629.Tag = " "
        Me.CheckBox629.Text = " "
        Me.CheckBox629.UseVisualStyleBackColor = True
        '
        'CheckBox630
        '
        Me.CheckBox630.AccessibleDescription = "77"
        Me.CheckBox630.AccessibleName = "6"
        Me.CheckBox630.AutoSize = True
        Me.CheckBox630.Location = New System.Drawing.Point(22, 344)
        Me.CheckBox630.Name = "CheckBox630"
        Me.CheckBox630.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox630.TabIndex = 86
        Me.CheckBox630.Tag = " "
        Me.CheckBox630.Text = " "
        Me.CheckBox630.UseVisualStyleBackColor = True
        '
        'CheckBox631
        '
        Me.CheckBox631.AccessibleDescription = "78"
        Me.CheckBox631.AccessibleName = "4"
        Me.CheckBox631.AutoSize = True
        Me.CheckBox631.Location = New System.Drawing.Point(331, 114)
        Me.CheckBox631.Name = "CheckBox631"
        Me.CheckBox631.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox631.TabIndex = 96
        Me.CheckBox631.Tag = " "
        Me.CheckBox631.Text = " "
        Me.CheckBox631.UseVisualStyleBackColor = True
        '
        'CheckBox632
        '
        Me.CheckBox632.AccessibleDescription = "77"
        Me.CheckBox632.AccessibleName = "5"
        Me.CheckBox632.AutoSize = True
        Me.CheckBox632.Location = New System.Drawing.Point(22, 321)
        Me.CheckBox632.Name = "CheckBox632"
        Me.CheckBox632.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox632.TabIndex = 87
        Me.CheckBox632.Tag = " "
        Me.CheckBox632.Text = " "
        Me.CheckBox632.UseVisualStyleBackColor = True
    End Sub

End Class
