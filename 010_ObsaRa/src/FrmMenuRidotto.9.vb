Partial Class FrmMenuRidotto
    Inherits System.Windows.Forms.Form

    ' Written after Parts 2 to 8: the pages, groups and checkboxes that InitializeComponent
    ' creates and that those parts leave unplaced. Each page holds the 32 bits of four bytes of
    ' group 27 (AccessibleDescription is the byte, AccessibleName the bit), laid out as page 19.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        '
        'CheckBox633
        '
        Me.CheckBox633.AccessibleDescription = "78"
        Me.CheckBox633.AccessibleName = "5"
        Me.CheckBox633.AutoSize = True
        Me.CheckBox633.Location = New System.Drawing.Point(331, 137)
        Me.CheckBox633.Name = "CheckBox633"
        Me.CheckBox633.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox633.TabIndex = 95
        Me.CheckBox633.Tag = " "
        Me.CheckBox633.Text = " "
        Me.CheckBox633.UseVisualStyleBackColor = True
        '
        'CheckBox634
        '
        Me.CheckBox634.AccessibleDescription = "77"
        Me.CheckBox634.AccessibleName = "4"
        Me.CheckBox634.AutoSize = True
        Me.CheckBox634.Location = New System.Drawing.Point(22, 298)
        Me.CheckBox634.Name = "CheckBox634"
        Me.CheckBox634.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox634.TabIndex = 88
        Me.CheckBox634.Tag = " "
        Me.CheckBox634.Text = " "
        Me.CheckBox634.UseVisualStyleBackColor = True
        '
        'CheckBox635
        '
        Me.CheckBox635.AccessibleDescription = "78"
        Me.CheckBox635.AccessibleName = "6"
        Me.CheckBox635.AutoSize = True
        Me.CheckBox635.Location = New System.Drawing.Point(331, 160)
        Me.CheckBox635.Name = "CheckBox635"
        Me.CheckBox635.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox635.TabIndex = 94
        Me.CheckBox635.Tag = " "
        Me.CheckBox635.Text = " "
        Me.CheckBox635.UseVisualStyleBackColor = True
        '
        'CheckBox636
        '
        Me.CheckBox636.AccessibleDescription = "77"
        Me.CheckBox636.AccessibleName = "3"
        Me.CheckBox636.AutoSize = True
        Me.CheckBox636.Location = New System.Drawing.Point(22, 275)
        Me.CheckBox636.Name = "CheckBox636"
        Me.CheckBox636.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox636.TabIndex = 89
        Me.CheckBox636.Tag = " "
        Me.CheckBox636.Text = " "
        Me.CheckBox636.UseVisualStyleBackColor = True
        '
        'CheckBox637
        '
        Me.CheckBox637.AccessibleDescription = "78"
        Me.CheckBox637.AccessibleName = "7"
        Me.CheckBox637.AutoSize = True
        Me.CheckBox637.Location = New System.Drawing.Point(331, 183)
        Me.CheckBox637.Name = "CheckBox637"
        Me.CheckBox637.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox637.TabIndex = 93
        Me.CheckBox637.Tag = " "
        Me.CheckBox637.Text = " "
        Me.CheckBox637.UseVisualStyleBackColor = True
        '
        'CheckBox638
        '
        Me.CheckBox638.AccessibleDescription = "77"
        Me.CheckBox638.AccessibleName = "2"
        Me.CheckBox638.AutoSize = True
        Me.CheckBox638.Location = New System.Drawing.Point(22, 252)
        Me.CheckBox638.Name = "CheckBox638"
        Me.CheckBox638.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox638.TabIndex = 90
        Me.CheckBox638.Tag = " "
        Me.CheckBox638.Text = " "
        Me.CheckBox638.UseVisualStyleBackColor = True
        '
        'CheckBox639
        '
        Me.CheckBox639.AccessibleDescription = "79"
        Me.CheckBox639.AccessibleName = "0"
        Me.CheckBox639.AutoSize = True
        Me.CheckBox639.Location = New System.Drawing.Point(331, 206)
        Me.CheckBox639.Name = "CheckBox639"
        Me.CheckBox639.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox639.TabIndex = 92
        Me.CheckBox639.Tag = " "
        Me.CheckBox639.Text = " "
        Me.CheckBox639.UseVisualStyleBackColor = True
        '
        'CheckBox640
        '
        Me.CheckBox640.AccessibleDescription = "77"
        Me.CheckBox640.AccessibleName = "1"
        Me.CheckBox640.AutoSize = True
        Me.CheckBox640.Location = New System.Drawing.Point(22, 229)
        Me.CheckBox640.Name = "CheckBox640"
        Me.CheckBox640.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox640.TabIndex = 91
        Me.CheckBox640.Tag = " "
        Me.CheckBox640.Text = " "
        Me.CheckBox640.UseVisualStyleBackColor = True
        '
        'TabPage21
        '
        Me.TabPage21.Controls.Add(Me.GroupBox21)
        Me.TabPage21.Location = New System.Drawing.Point(4, 40)
        Me.TabPage21.Name = "TabPage21"
        Me.TabPage21.Size = New System.Drawing.Size(865, 526)
        Me.TabPage21.TabIndex = 20
        Me.TabPage21.Tag = "22"
        Me.TabPage21.Text = "TabPage21"
        Me.TabPage21.UseVisualStyleBackColor = True
        '
        'GroupBox21
        '
        Me.GroupBox21.Controls.Add(Me.CheckBox641)
        Me.GroupBox21.Controls.Add(Me.CheckBox642)
        Me.GroupBox21.Controls.Add(Me.CheckBox643)
        Me.GroupBox21.Controls.Add(Me.CheckBox644)
        Me.GroupBox21.Controls.Add(Me.CheckBox645)
        Me.GroupBox21.Controls.Add(Me.CheckBox646)
        Me.GroupBox21.Controls.Add(Me.CheckBox647)
        Me.GroupBox21.Controls.Add(Me.CheckBox648)
        Me.GroupBox21.Controls.Add(Me.CheckBox649)
        Me.GroupBox21.Controls.Add(Me.CheckBox650)
        Me.GroupBox21.Controls.Add(Me.CheckBox651)
        Me.GroupBox21.Controls.Add(Me.CheckBox652)
        Me.GroupBox21.Controls.Add(Me.CheckBox653)
        Me.GroupBox21.Controls.Add(Me.CheckBox654)
        Me.GroupBox21.Controls.Add(Me.CheckBox655)
        Me.GroupBox21.Controls.Add(Me.CheckBox656)
        Me.GroupBox21.Controls.Add(Me.CheckBox657)
        Me.GroupBox21.Controls.Add(Me.CheckBox658)
        Me.GroupBox21.Controls.Add(Me.CheckBox659)
        Me.GroupBox21.Controls.Add(Me.CheckBox660)
        Me.GroupBox21.Controls.Add(Me.CheckBox661)
        Me.GroupBox21.Controls.Add(Me.CheckBox662)
        Me.GroupBox21.Controls.Add(Me.CheckBox663)
        Me.GroupBox21.Controls.Add(Me.CheckBox664)
        Me.GroupBox21.Controls.Add(Me.CheckBox665)
        Me.GroupBox21.Controls.Add(Me.CheckBox666)
        Me.GroupBox21.Controls.Add(Me.CheckBox667)
        Me.GroupBox21.Controls.Add(Me.CheckBox668)
        Me.GroupBox21.Controls.Add(Me.CheckBox669)
        Me.GroupBox21.Controls.Add(Me.CheckBox670)
        Me.GroupBox21.Controls.Add(Me.CheckBox671)
        Me.GroupBox21.Controls.Add(Me.CheckBox672)
        Me.GroupBox21.Location = New System.Drawing.Point(66, 55)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Size = New System.Drawing.Size(643, 399)
        Me.GroupBox21.TabIndex = 128
        Me.GroupBox21.TabStop = False
        '
        'CheckBox641
        '
        Me.CheckBox641.AccessibleDescription = "80"
        Me.CheckBox641.AccessibleName = "0"
        Me.CheckBox641.AutoSize = True
        Me.CheckBox641.Location = New System.Drawing.Point(22, 22)
        Me.CheckBox641.Name = "CheckBox641"
        Me.CheckBox641.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox641.TabIndex = 100
        Me.CheckBox641.Tag = " "
        Me.CheckBox641.Text = " "
        Me.CheckBox641.UseVisualStyleBackColor = True
        '
        'CheckBox642
        '
        Me.CheckBox642.AccessibleDescription = "83"
        Me.CheckBox642.AccessibleName = "6"
        Me.CheckBox642.AutoSize = True
        Me.CheckBox642.Location = New System.Drawing.Point(331, 344)
        Me.CheckBox642.Name = "CheckBox642"
        Me.CheckBox642.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox642.TabIndex = 107
        Me.CheckBox642.Tag = " "
        Me.CheckBox642.Text = " "
        Me.CheckBox642.UseVisualStyleBackColor = True
        '
        'CheckBox643
        '
        Me.CheckBox643.AccessibleDescription = "81"
        Me.CheckBox643.AccessibleName = "0"
        Me.CheckBox643.AutoSize = True
        Me.CheckBox643.Location = New System.Drawing.Point(22, 206)
        Me.CheckBox643.Name = "CheckBox643"
        Me.CheckBox643.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox643.TabIndex = 76
        Me.CheckBox643.Tag = " "
        Me.CheckBox643.Text = " "
        Me.CheckBox643.UseVisualStyleBackColor = True
        '
        'CheckBox644
        '
        Me.CheckBox644.AccessibleDescription = "83"
        Me.CheckBox644.AccessibleName = "7"
        Me.CheckBox644.AutoSize = True
        Me.CheckBox644.Location = New System.Drawing.Point(331, 367)
        Me.CheckBox644.Name = "CheckBox644"
        Me.CheckBox644.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox644.TabIndex = 106
        Me.CheckBox644.Tag = " "
        Me.CheckBox644.Text = " "
        Me.CheckBox644.UseVisualStyleBackColor = True
        '
        'CheckBox645
        '
        Me.CheckBox645.AccessibleDescription = "80"
        Me.CheckBox645.AccessibleName = "7"
        Me.CheckBox645.AutoSize = True
        Me.CheckBox645.Location = New System.Drawing.Point(22, 183)
        Me.CheckBox645.Name = "CheckBox645"
        Me.CheckBox645.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox645.TabIndex = 77
        Me.CheckBox645.Tag = " "
        Me.CheckBox645.Text = " "
        Me.CheckBox645.UseVisualStyleBackColor = True
        '
        'CheckBox646
        '
        Me.CheckBox646.AccessibleDescription = "83"
        Me.CheckBox646.AccessibleName = "5"
        Me.CheckBox646.AutoSize = True
        Me.CheckBox646.Location = New System.Drawing.Point(331, 321)
        Me.CheckBox646.Name = "CheckBox646"
        Me.CheckBox646.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox646.TabIndex = 105
        Me.CheckBox646.Tag = " "
        Me.CheckBox646.Text = " "
        Me.CheckBox646.UseVisualStyleBackColor = True
        '
        'CheckBox647
        '
        Me.CheckBox647.AccessibleDescription = "80"
        Me.CheckBox647.AccessibleName = "6"
        Me.CheckBox647.AutoSize = True
        Me.CheckBox647.Location = New System.Drawing.Point(22, 160)
        Me.CheckBox647.Name = "CheckBox647"
        Me.CheckBox647.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox647.TabIndex = 78
        Me.CheckBox647.Tag = " "
        Me.CheckBox647.Text = " "
        Me.CheckBox647.UseVisualStyleBackColor = True
        '
        'CheckBox648
        '
        Me.CheckBox648.AccessibleDescription = "83"
        Me.CheckBox648.AccessibleName = "1"
        Me.CheckBox648.AutoSize = True
        Me.CheckBox648.Location = New System.Drawing.Point(331, 229)
        Me.CheckBox648.Name = "CheckBox648"
        Me.CheckBox648.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox648.TabIndex = 104
        Me.CheckBox648.Tag = " "
        Me.CheckBox648.Text = " "
        Me.CheckBox648.UseVisualStyleBackColor = True
        '
        'CheckBox649
        '
        Me.CheckBox649.AccessibleDescription = "80"
        Me.CheckBox649.AccessibleName = "5"
        Me.CheckBox649.AutoSize = True
        Me.CheckBox649.Location = New System.Drawing.Point(22, 137)
        Me.CheckBox649.Name = "CheckBox649"
        Me.CheckBox649.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox649.TabIndex = 79
        Me.CheckBox649.Tag = " "
        Me.CheckBox649.Text = " "
        Me.CheckBox649.UseVisualStyleBackColor = True
        '
        'CheckBox650
        '
        Me.CheckBox650.AccessibleDescription = "83"
        Me.CheckBox650.AccessibleName = "2"
        Me.CheckBox650.AutoSize = True
        Me.CheckBox650.Location = New System.Drawing.Point(331, 252)
        Me.CheckBox650.Name = "CheckBox650"
        Me.CheckBox650.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox650.TabIndex = 103
        Me.CheckBox650.Tag = " "
        Me.CheckBox650.Text = " "
        Me.CheckBox650.UseVisualStyleBackColor = True
        '
        'CheckBox651
        '
        Me.CheckBox651.AccessibleDescription = "80"
        Me.CheckBox651.AccessibleName = "4"
        Me.CheckBox651.AutoSize = True
        Me.CheckBox651.Location = New System.Drawing.Point(22, 114)
        Me.CheckBox651.Name = "CheckBox651"
        Me.CheckBox651.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox651.TabIndex = 80
        Me.CheckBox651.Tag = " "
        Me.CheckBox651.Text = " "
        Me.CheckBox651.UseVisualStyleBackColor = True
        '
        'CheckBox652
        '
        Me.CheckBox652.AccessibleDescription = "83"
        Me.CheckBox652.AccessibleName = "3"
        Me.CheckBox652.AutoSize = True
        Me.CheckBox652.Location = New System.Drawing.Point(331, 275)
        Me.CheckBox652.Name = "CheckBox652"
        Me.CheckBox652.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox652.TabIndex = 102
        Me.CheckBox652.Tag = " "
        Me.CheckBox652.Text = " "
        Me.CheckBox652.UseVisualStyleBackColor = True
        '
        'CheckBox653
        '
        Me.CheckBox653.AccessibleDescription = "80"
        Me.CheckBox653.AccessibleName = "3"
        Me.CheckBox653.AutoSize = True
        Me.CheckBox653.Location = New System.Drawing.Point(22, 91)
        Me.CheckBox653.Name = "CheckBox653"
        Me.CheckBox653.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox653.TabIndex = 81
        Me.CheckBox653.Tag = " "
        Me.CheckBox653.Text = " "
        Me.CheckBox653.UseVisualStyleBackColor = True
        '
        'CheckBox654
        '
        Me.CheckBox654.AccessibleDescription = "83"
        Me.CheckBox654.AccessibleName = "4"
        Me.CheckBox654.AutoSize = True
        Me.CheckBox654.Location = New System.Drawing.Point(331, 298)
        Me.CheckBox654.Name = "CheckBox654"
        Me.CheckBox654.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox654.TabIndex = 101
        Me.CheckBox654.Tag = " "
        Me.CheckBox654.Text = " "
        Me.CheckBox654.UseVisualStyleBackColor = True
        '
        'CheckBox655
        '
        Me.CheckBox655.AccessibleDescription = "80"
        Me.CheckBox655.AccessibleName = "2"
        Me.CheckBox655.AutoSize = True
        Me.CheckBox655.Location = New System.Drawing.Point(22, 68)
        Me.CheckBox655.Name = "CheckBox655"
        Me.CheckBox655.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox655.TabIndex = 82
        Me.CheckBox655.Tag = " "
        Me.CheckBox655.Text = " "
        Me.CheckBox655.UseVisualStyleBackColor = True
        '
        'CheckBox656
        '
        Me.CheckBox656.AccessibleDescription = "80"
        Me.CheckBox656.AccessibleName = "1"
        Me.CheckBox656.AutoSize = True
        Me.CheckBox656.Location = New System.Drawing.Point(22, 45)
        Me.CheckBox656.Name = "CheckBox656"
        Me.CheckBox656.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox656.TabIndex = 83
        Me.CheckBox656.Tag = " "
        Me.CheckBox656.Text = " "
        Me.CheckBox656.UseVisualStyleBackColor = True
        '
        'CheckBox657
        '
        Me.CheckBox657.AccessibleDescription = "82"
        Me.CheckBox657.AccessibleName = "1"
        Me.CheckBox657.AutoSize = True
        Me.CheckBox657.Location = New System.Drawing.Point(331, 45)
        Me.CheckBox657.Name = "CheckBox657"
        Me.CheckBox657.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox657.TabIndex = 99
        Me.CheckBox657.Tag = " "
        Me.CheckBox657.Text = " "
        Me.CheckBox657.UseVisualStyleBackColor = True
        '
        'CheckBox658
        '
        Me.CheckBox658.AccessibleDescription = "82"
        Me.CheckBox658.AccessibleName = "0"
        Me.CheckBox658.AutoSize = True
        Me.CheckBox658.Location = New System.Drawing.Point(331, 22)
        Me.CheckBox658.Name = "CheckBox658"
        Me.CheckBox658.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox658.TabIndex = 84
        Me.CheckBox658.Tag = " "
        Me.CheckBox658.Text = " "
        Me.CheckBox658.UseVisualStyleBackColor = True
        '
        'CheckBox659
        '
        Me.CheckBox659.AccessibleDescription = "82"
        Me.CheckBox659.AccessibleName = "2"
        Me.CheckBox659.AutoSize = True
        Me.CheckBox659.Location = New System.Drawing.Point(331, 68)
        Me.CheckBox659.Name = "CheckBox659"
        Me.CheckBox659.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox659.TabIndex = 98
        Me.CheckBox659.Tag = " "
        Me.CheckBox659.Text = " "
        Me.CheckBox659.UseVisualStyleBackColor = True
        '
        'CheckBox660
        '
        Me.CheckBox660.AccessibleDescription = "81"
        Me.CheckBox660.AccessibleName = "7"
        Me.CheckBox660.AutoSize = True
        Me.CheckBox660.Location = New System.Drawing.Point(22, 367)
        Me.CheckBox660.Name = "CheckBox660"
        Me.CheckBox660.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox660.TabIndex = 85
        Me.CheckBox660.Tag = " "
        Me.CheckBox660.Text = " "
        Me.CheckBox660.UseVisualStyleBackColor = True
        '
        'CheckBox661
        '
        Me.CheckBox661.AccessibleDescription = "82"
        Me.CheckBox661.AccessibleName = "3"
        Me.CheckBox661.AutoSize = True
        Me.CheckBox661.Location = New System.Drawing.Point(331, 91)
        Me.CheckBox661.Name = "CheckBox661"
        Me.CheckBox661.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox661.TabIndex = 97
        Me.CheckBox661.Tag = " "
        Me.CheckBox661.Text = " "
        Me.CheckBox661.UseVisualStyleBackColor = True
        '
        'CheckBox662
        '
        Me.CheckBox662.AccessibleDescription = "81"
        Me.CheckBox662.AccessibleName = "6"
        Me.CheckBox662.AutoSize = True
        Me.CheckBox662.Location = New System.Drawing.Point(22, 344)
        Me.CheckBox662.Name = "CheckBox662"
        Me.CheckBox662.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox662.TabIndex = 86
        Me.CheckBox662.Tag = " "
        Me.CheckBox662.Text = " "
        Me.CheckBox662.UseVisualStyleBackColor = True
        '
        'CheckBox663
        '
        Me.CheckBox663.AccessibleDescription = "82"
        Me.CheckBox663.AccessibleName = "4"
        Me.CheckBox663.AutoSize = True
        Me.CheckBox663.Location = New System.Drawing.Point(331, 114)
        Me.CheckBox663.Name = "CheckBox663"
        Me.CheckBox663.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox663.TabIndex = 96
        Me.CheckBox663.Tag = " "
        Me.CheckBox663.Text = " "
        Me.CheckBox663.UseVisualStyleBackColor = True
        '
        'CheckBox664
        '
        Me.CheckBox664.AccessibleDescription = "81"
        Me.CheckBox664.AccessibleName = "5"
        Me.CheckBox664.AutoSize = True
        Me.CheckBox664.Location = New System.Drawing.Point(22, 321)
        Me.CheckBox664.Name = "CheckBox664"
        Me.CheckBox664.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox664.TabIndex = 87
        Me.CheckBox664.Tag = " "
        Me.CheckBox664.Text = " "
        Me.CheckBox664.UseVisualStyleBackColor = True
        '
        'CheckBox665
        '
        Me.CheckBox665.AccessibleDescription = "82"
        Me.CheckBox665.AccessibleName = "5"
        Me.CheckBox665.AutoSize = True
        Me.CheckBox665.Location = New System.Drawing.Point(331, 137)
        Me.CheckBox665.Name = "CheckBox665"
        Me.CheckBox665.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox665.TabIndex = 95
        Me.CheckBox665.Tag = " "
        Me.CheckBox665.Text = " "
        Me.CheckBox665.UseVisualStyleBackColor = True
        '
        'CheckBox666
        '
        Me.CheckBox666.AccessibleDescription = "81"
        Me.CheckBox666.AccessibleName = "4"
        Me.CheckBox666.AutoSize = True
        Me.CheckBox666.Location = New System.Drawing.Point(22, 298)
        Me.CheckBox666.Name = "CheckBox666"
        Me.CheckBox666.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox666.TabIndex = 88
        Me.CheckBox666.Tag = " "
        Me.CheckBox666.Text = " "
        Me.CheckBox666.UseVisualStyleBackColor = True
        '
        'CheckBox667
        '
        Me.CheckBox667.AccessibleDescription = "82"
        Me.CheckBox667.AccessibleName = "6"
        Me.CheckBox667.AutoSize = True
        Me.CheckBox667.Location = New System.Drawing.Point(331, 160)
        Me.CheckBox667.Name = "CheckBox667"
        Me.CheckBox667.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox667.TabIndex = 94
        Me.CheckBox667.Tag = " "
        Me.CheckBox667.Text = " "
        Me.CheckBox667.UseVisualStyleBackColor = True
        '
        'CheckBox668
        '
        Me.CheckBox668.AccessibleDescription = "81"
        Me.CheckBox668.AccessibleName = "3"
        Me.CheckBox668.AutoSize = True
        Me.CheckBox668.Location = New System.Drawing.Point(22, 275)
        Me.CheckBox668.Name = "CheckBox668"
        Me.CheckBox668.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox668.TabIndex = 89
        Me.CheckBox668.Tag = " "
        Me.CheckBox668.Text = " "
        Me.CheckBox668.UseVisualStyleBackColor = True
        '
        'CheckBox669
        '
        Me.CheckBox669.AccessibleDescription = "82"
        Me.CheckBox669.AccessibleName = "7"
        Me.CheckBox669.AutoSize = True
        Me.CheckBox669.Location = New System.Drawing.Point(331, 183)
        Me.CheckBox669.Name = "CheckBox669"
        Me.CheckBox669.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox669.TabIndex = 93
        Me.CheckBox669.Tag = " "
        Me.CheckBox669.Text = " "
        Me.CheckBox669.UseVisualStyleBackColor = True
        '
        'CheckBox670
        '
        Me.CheckBox670.AccessibleDescription = "81"
        Me.CheckBox670.AccessibleName = "2"
        Me.CheckBox670.AutoSize = True
        Me.CheckBox670.Location = New System.Drawing.Point(22, 252)
        Me.CheckBox670.Name = "CheckBox670"
        Me.CheckBox670.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox670.TabIndex = 90
        Me.CheckBox670.Tag = " "
        Me.CheckBox670.Text = " "
        Me.CheckBox670.UseVisualStyleBackColor = True
        '
        'CheckBox671
        '
        Me.CheckBox671.AccessibleDescription = "83"
        Me.CheckBox671.AccessibleName = "0"
        Me.CheckBox671.AutoSize = True
        Me.CheckBox671.Location = New System.Drawing.Point(331, 206)
        Me.CheckBox671.Name = "CheckBox671"
        Me.CheckBox671.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox671.TabIndex = 92
        Me.CheckBox671.Tag = " "
        Me.CheckBox671.Text = " "
        Me.CheckBox671.UseVisualStyleBackColor = True
        '
        'CheckBox672
        '
        Me.CheckBox672.AccessibleDescription = "81"
        Me.CheckBox672.AccessibleName = "1"
        Me.CheckBox672.AutoSize = True
        Me.CheckBox672.Location = New System.Drawing.Point(22, 229)
        Me.CheckBox672.Name = "CheckBox672"
        Me.CheckBox672.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox672.TabIndex = 91
        Me.CheckBox672.Tag = " "
        Me.CheckBox672.Text = " "
        Me.CheckBox672.UseVisualStyleBackColor = True
        '
        'TabPage22
        '
        Me.TabPage22.Controls.Add(Me.GroupBox22)
        Me.TabPage22.Location = New System.Drawing.Point(4, 40)
        Me.TabPage22.Name = "TabPage22"
        Me.TabPage22.Size = New System.Drawing.Size(865, 526)
        Me.TabPage22.TabIndex = 21
        Me.TabPage22.Tag = "23"
        Me.TabPage22.Text = "TabPage22"
        Me.TabPage22.UseVisualStyleBackColor = True
        '
        'GroupBox22
        '
        Me.GroupBox22.Controls.Add(Me.CheckBox673)
        Me.GroupBox22.Controls.Add(Me.CheckBox674)
        Me.GroupBox22.Controls.Add(Me.CheckBox675)
        Me.GroupBox22.Controls.Add(Me.CheckBox676)
        Me.GroupBox22.Controls.Add(Me.CheckBox677)
        Me.GroupBox22.Controls.Add(Me.CheckBox678)
        Me.GroupBox22.Controls.Add(Me.CheckBox679)
        Me.GroupBox22.Controls.Add(Me.CheckBox680)
        Me.GroupBox22.Controls.Add(Me.CheckBox681)
        Me.GroupBox22.Controls.Add(Me.CheckBox682)
        Me.GroupBox22.Controls.Add(Me.CheckBox683)
        Me.GroupBox22.Controls.Add(Me.CheckBox684)
        Me.GroupBox22.Controls.Add(Me.CheckBox685)
        Me.GroupBox22.Controls.Add(Me.CheckBox686)
        Me.GroupBox22.Controls.Add(Me.CheckBox687)
        Me.GroupBox22.Controls.Add(Me.CheckBox688)
        Me.GroupBox22.Controls.Add(Me.CheckBox689)
        Me.GroupBox22.Controls.Add(Me.CheckBox690)
        Me.GroupBox22.Controls.Add(Me.CheckBox691)
        Me.GroupBox22.Controls.Add(Me.CheckBox692)
        Me.GroupBox22.Controls.Add(Me.CheckBox693)
        Me.GroupBox22.Controls.Add(Me.CheckBox694)
        Me.GroupBox22.Controls.Add(Me.CheckBox695)
        Me.GroupBox22.Controls.Add(Me.CheckBox696)
        Me.GroupBox22.Controls.Add(Me.CheckBox697)
        Me.GroupBox22.Controls.Add(Me.CheckBox698)
        Me.GroupBox22.Controls.Add(Me.CheckBox699)
        Me.GroupBox22.Controls.Add(Me.CheckBox700)
        Me.GroupBox22.Controls.Add(Me.CheckBox701)
        Me.GroupBox22.Controls.Add(Me.CheckBox702)
        Me.GroupBox22.Controls.Add(Me.CheckBox703)
        Me.GroupBox22.Controls.Add(Me.CheckBox704)
        Me.GroupBox22.Location = New System.Drawing.Point(66, 55)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Size = New System.Drawing.Size(643, 399)
        Me.GroupBox22.TabIndex = 129
        Me.GroupBox22.TabStop = False
        '
        'CheckBox673
        '
        Me.CheckBox673.AccessibleDescription = "84"
        Me.CheckBox673.AccessibleName = "0"
        Me.CheckBox673.AutoSize = True
        Me.CheckBox673.Location = New System.Drawing.Point(22, 22)
        Me.CheckBox673.Name = "CheckBox673"
        Me.CheckBox673.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox673.TabIndex = 100
        Me.CheckBox673.Tag = " "
        Me.CheckBox673.Text = " "
        Me.CheckBox673.UseVisualStyleBackColor = True
        '
        'CheckBox674
        '
        Me.CheckBox674.AccessibleDescription = "87"
        Me.CheckBox674.AccessibleName = "6"
        Me.CheckBox674.AutoSize = True
        Me.CheckBox674.Location = New System.Drawing.Point(331, 344)
        Me.CheckBox674.Name = "CheckBox674"
        Me.CheckBox674.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox674.TabIndex = 107
        Me.CheckBox674.Tag = " "
        Me.CheckBox674.Text = " "
        Me.CheckBox674.UseVisualStyleBackColor = True
        '
        'CheckBox675
        '
        Me.CheckBox675.AccessibleDescription = "85"
        Me.CheckBox675.AccessibleName = "0"
        Me.CheckBox675.AutoSize = True
        Me.CheckBox675.Location = New System.Drawing.Point(22, 206)
        Me.CheckBox675.Name = "CheckBox675"
        Me.CheckBox675.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox675.TabIndex = 76
        Me.CheckBox675.Tag = " "
        Me.CheckBox675.Text = " "
        Me.CheckBox675.UseVisualStyleBackColor = True
        '
        'CheckBox676
        '
        Me.CheckBox676.AccessibleDescription = "87"
        Me.CheckBox676.AccessibleName = "7"
        Me.CheckBox676.AutoSize = True
        Me.CheckBox676.Location = New System.Drawing.Point(331, 367)
        Me.CheckBox676.Name = "CheckBox676"
        Me.CheckBox676.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox676.TabIndex = 106
        Me.CheckBox676.Tag = " "
        Me.CheckBox676.Text = " "
        Me.CheckBox676.UseVisualStyleBackColor = True
        '
        'CheckBox677
        '
        Me.CheckBox677.AccessibleDescription = "84"
        Me.CheckBox677.AccessibleName = "7"
        Me.CheckBox677.AutoSize = True
        Me.CheckBox677.Location = New System.Drawing.Point(22, 183)
        Me.CheckBox677.Name = "CheckBox677"
        Me.CheckBox677.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox677.TabIndex = 77
        Me.CheckBox677.Tag = " "
        Me.CheckBox677.Text = " "
        Me.CheckBox677.UseVisualStyleBackColor = True
        '
        'CheckBox678
        '
        Me.CheckBox678.AccessibleDescription = "87"
        Me.CheckBox678.AccessibleName = "5"
        Me.CheckBox678.AutoSize = True
        Me.CheckBox678.Location = New System.Drawing.Point(331, 321)
        Me.CheckBox678.Name = "CheckBox678"
        Me.CheckBox678.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox678.TabIndex = 105
        Me.CheckBox678.Tag = " "
        Me.CheckBox678.Text = " "
        Me.CheckBox678.UseVisualStyleBackColor = True
        '
        'CheckBox679
        '
        Me.CheckBox679.AccessibleDescription = "84"
        Me.CheckBox679.AccessibleName = "6"
        Me.CheckBox679.AutoSize = True
        Me.CheckBox679.Location = New System.Drawing.Point(22, 160)
        Me.CheckBox679.Name = "CheckBox679"
        Me.CheckBox679.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox679.TabIndex = 78
        Me.CheckBox679.Tag = " "
        Me.CheckBox679.Text = " "
        Me.CheckBox679.UseVisualStyleBackColor = True
        '
        'CheckBox680
        '
        Me.CheckBox680.AccessibleDescription = "87"
        Me.CheckBox680.AccessibleName = "1"
        Me.CheckBox680.AutoSize = True
        Me.CheckBox680.Location = New System.Drawing.Point(331, 229)
        Me.CheckBox680.Name = "CheckBox680"
        Me.CheckBox680.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox680.TabIndex = 104
        Me.CheckBox680.Tag = " "
        Me.CheckBox680.Text = " "
        Me.CheckBox680.UseVisualStyleBackColor = True
        '
        'CheckBox681
        '
        Me.CheckBox681.AccessibleDescription = "84"
        Me.CheckBox681.AccessibleName = "5"
        Me.CheckBox681.AutoSize = True
        Me.CheckBox681.Location = New System.Drawing.Point(22, 137)
        Me.CheckBox681.Name = "CheckBox681"
        Me.CheckBox681.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox681.TabIndex = 79
        Me.CheckBox681.Tag = " "
        Me.CheckBox681.Text = " "
        Me.CheckBox681.UseVisualStyleBackColor = True
        '
        'CheckBox682
        '
        Me.CheckBox682.AccessibleDescription = "87"
        Me.CheckBox682.AccessibleName = "2"
        Me.CheckBox682.AutoSize = True
        Me.CheckBox682.Location = New System.Drawing.Point(331, 252)
        Me.CheckBox682.Name = "CheckBox682"
        Me.CheckBox682.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox682.TabIndex = 103
        Me.CheckBox682.Tag = " "
        Me.CheckBox682.Text = " "
        Me.CheckBox682.UseVisualStyleBackColor = True
        '
        'CheckBox683
        '
        Me.CheckBox683.AccessibleDescription = "84"
        Me.CheckBox683.AccessibleName = "4"
        Me.CheckBox683.AutoSize = True
        Me.CheckBox683.Location = New System.Drawing.Point(22, 114)
        Me.CheckBox683.Name = "CheckBox683"
        Me.CheckBox683.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox683.TabIndex = 80
        Me.CheckBox683.Tag = " "
        Me.CheckBox683.Text = " "
        Me.CheckBox683.UseVisualStyleBackColor = True
        '
        'CheckBox684
        '
        Me.CheckBox684.AccessibleDescription = "87"
        Me.CheckBox684.AccessibleName = "3"
        Me.CheckBox684.AutoSize = True
        Me.CheckBox684.Location = New System.Drawing.Point(331, 275)
        Me.CheckBox684.Name = "CheckBox684"
        Me.CheckBox684.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox684.TabIndex = 102
        Me.CheckBox684.Tag = " "
        Me.CheckBox684.Text = " "
        Me.CheckBox684.UseVisualStyleBackColor = True
        '
        'CheckBox685
        '
        Me.CheckBox685.AccessibleDescription = "84"
        Me.CheckBox685.AccessibleName = "3"
        Me.CheckBox685.AutoSize = True
        Me.CheckBox685.Location = New System.Drawing.Point(22, 91)
        Me.CheckBox685.Name = "CheckBox685"
        Me.CheckBox685.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox685.TabIndex = 81
        Me.CheckBox685.Tag = " "
        Me.CheckBox685.Text = " "
        Me.CheckBox685.UseVisualStyleBackColor = True
        '
        'CheckBox686
        '
        Me.CheckBox686.AccessibleDescription = "87"
        Me.CheckBox686.AccessibleName = "4"
        Me.CheckBox686.AutoSize = True
        Me.CheckBox686.Location = New System.Drawing.Point(331, 298)
        Me.CheckBox686.Name = "CheckBox686"
        Me.CheckBox686.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox686.TabIndex = 101
        Me.CheckBox686.Tag = " "
        Me.CheckBox686.Text = " "
        Me.CheckBox686.UseVisualStyleBackColor = True
        '
        'CheckBox687
        '
        Me.CheckBox687.AccessibleDescription = "84"
        Me.CheckBox687.AccessibleName = "2"
        Me.CheckBox687.AutoSize = True
        Me.CheckBox687.Location = New System.Drawing.Point(22, 68)
        Me.CheckBox687.Name = "CheckBox687"
        Me.CheckBox687.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox687.TabIndex = 82
        Me.CheckBox687.Tag = " "
        Me.CheckBox687.Text = " "
        Me.CheckBox687.UseVisualStyleBackColor = True
        '
        'CheckBox688
        '
        Me.CheckBox688.AccessibleDescription = "84"
        Me.CheckBox688.AccessibleName = "1"
        Me.CheckBox688.AutoSize = True
        Me.CheckBox688.Location = New System.Drawing.Point(22, 45)
        Me.CheckBox688.Name = "CheckBox688"
        Me.CheckBox688.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox688.TabIndex = 83
        Me.CheckBox688.Tag = " "
        Me.CheckBox688.Text = " "
        Me.CheckBox688.UseVisualStyleBackColor = True
        '
        'CheckBox689
        '
        Me.CheckBox689.AccessibleDescription = "86"
        Me.CheckBox689.AccessibleName = "1"
        Me.CheckBox689.AutoSize = True
        Me.CheckBox689.Location = New System.Drawing.Point(331, 45)
        Me.CheckBox689.Name = "CheckBox689"
        Me.CheckBox689.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox689.TabIndex = 99
        Me.CheckBox689.Tag = " "
        Me.CheckBox689.Text = " "
        Me.CheckBox689.UseVisualStyleBackColor = True
        '
        'CheckBox690
        '
        Me.CheckBox690.AccessibleDescription = "86"
        Me.CheckBox690.AccessibleName = "0"
        Me.CheckBox690.AutoSize = True
        Me.CheckBox690.Location = New System.Drawing.Point(331, 22)
        Me.CheckBox690.Name = "CheckBox690"
        Me.CheckBox690.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox690.TabIndex = 84
        Me.CheckBox690.Tag = " "
        Me.CheckBox690.Text = " "
        Me.CheckBox690.UseVisualStyleBackColor = True
        '
        'CheckBox691
        '
        Me.CheckBox691.AccessibleDescription = "86"
        Me.CheckBox691.AccessibleName = "2"
        Me.CheckBox691.AutoSize = True
        Me.CheckBox691.Location = New System.Drawing.Point(331, 68)
        Me.CheckBox691.Name = "CheckBox691"
        Me.CheckBox691.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox691.TabIndex = 98
        Me.CheckBox691.Tag = " "
        Me.CheckBox691.Text = " "
        Me.CheckBox691.UseVisualStyleBackColor = True
        '
        'CheckBox692
        '
        Me.CheckBox692.AccessibleDescription = "85"
        Me.CheckBox692.AccessibleName = "7"
        Me.CheckBox692.AutoSize = True
        Me.CheckBox692.Location = New System.Drawing.Point(22, 367)
        Me.CheckBox692.Name = "CheckBox692"
        Me.CheckBox692.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox692.TabIndex = 85
        Me.CheckBox692.Tag = " "
        Me.CheckBox692.Text = " "
        Me.CheckBox692.UseVisualStyleBackColor = True
        '
        'CheckBox693
        '
        Me.CheckBox693.AccessibleDescription = "86"
        Me.CheckBox693.AccessibleName = "3"
        Me.CheckBox693.AutoSize = True
        Me.CheckBox693.Location = New System.Drawing.Point(331, 91)
        Me.CheckBox693.Name = "CheckBox693"
        Me.CheckBox693.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox693.TabIndex = 97
        Me.CheckBox693.Tag = " "
        Me.CheckBox693.Text = " "
        Me.CheckBox693.UseVisualStyleBackColor = True
        '
        'CheckBox694
        '
        Me.CheckBox694.AccessibleDescription = "85"
        Me.CheckBox694.AccessibleName = "6"
        Me.CheckBox694.AutoSize = True
        Me.CheckBox694.Location = New System.Drawing.Point(22, 344)
        Me.CheckBox694.Name = "CheckBox694"
        Me.CheckBox694.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox694.TabIndex = 86
        Me.CheckBox694.Tag = " "
        Me.CheckBox694.Text = " "
        Me.CheckBox694.UseVisualStyleBackColor = True
        '
        'CheckBox695
        '
        Me.CheckBox695.AccessibleDescription = "86"
        Me.CheckBox695.AccessibleName = "4"
        Me.CheckBox695.AutoSize = True
        Me.CheckBox695.Location = New System.Drawing.Point(331, 114)
        Me.CheckBox695.Name = "CheckBox695"
        Me.CheckBox695.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox695.TabIndex = 96
        Me.CheckBox695.Tag = " "
        Me.CheckBox695.Text = " "
        Me.CheckBox695.UseVisualStyleBackColor = True
        '
        'CheckBox696
        '
        Me.CheckBox696.AccessibleDescription = "85"
        Me.CheckBox696.AccessibleName = "5"
        Me.CheckBox696.AutoSize = True
        Me.CheckBox696.Location = New System.Drawing.Point(22, 321)
        Me.CheckBox696.Name = "CheckBox696"
        Me.CheckBox696.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox696.TabIndex = 87
        Me.CheckBox696.Tag = " "
        Me.CheckBox696.Text = " "
        Me.CheckBox696.UseVisualStyleBackColor = True
        '
        'CheckBox697
        '
        Me.CheckBox697.AccessibleDescription = "86"
        Me.CheckBox697.AccessibleName = "5"
        Me.CheckBox697.AutoSize = True
        Me.CheckBox697.Location = New System.Drawing.Point(331, 137)
        Me.CheckBox697.Name = "CheckBox697"
        Me.CheckBox697.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox697.TabIndex = 95
        Me.CheckBox697.Tag = " "
        Me.CheckBox697.Text = " "
        Me.CheckBox697.UseVisualStyleBackColor = True
        '
        'CheckBox698
        '
        Me.CheckBox698.AccessibleDescription = "85"
        Me.CheckBox698.AccessibleName = "4"
        Me.CheckBox698.AutoSize = True
        Me.CheckBox698.Location = New System.Drawing.Point(22, 298)
        Me.CheckBox698.Name = "CheckBox698"
        Me.CheckBox698.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox698.TabIndex = 88
        Me.CheckBox698.Tag = " "
        Me.CheckBox698.Text = " "
        Me.CheckBox698.UseVisualStyleBackColor = True
        '
        'CheckBox699
        '
        Me.CheckBox699.AccessibleDescription = "86"
        Me.CheckBox699.AccessibleName = "6"
        Me.CheckBox699.AutoSize = True
        Me.CheckBox699.Location = New System.Drawing.Point(331, 160)
        Me.CheckBox699.Name = "CheckBox699"
        Me.CheckBox699.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox699.TabIndex = 94
        Me.CheckBox699.Tag = " "
        Me.CheckBox699.Text = " "
        Me.CheckBox699.UseVisualStyleBackColor = True
        '
        'CheckBox700
        '
        Me.CheckBox700.AccessibleDescription = "85"
        Me.CheckBox700.AccessibleName = "3"
        Me.CheckBox700.AutoSize = True
        Me.CheckBox700.Location = New System.Drawing.Point(22, 275)
        Me.CheckBox700.Name = "CheckBox700"
        Me.CheckBox700.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox700.TabIndex = 89
        Me.CheckBox700.Tag = " "
        Me.CheckBox700.Text = " "
        Me.CheckBox700.UseVisualStyleBackColor = True
        '
        'CheckBox701
        '
        Me.CheckBox701.AccessibleDescription = "86"
        Me.CheckBox701.AccessibleName = "7"
        Me.CheckBox701.AutoSize = True
        Me.CheckBox701.Location = New System.Drawing.Point(331, 183)
        Me.CheckBox701.Name = "CheckBox701"
        Me.CheckBox701.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox701.TabIndex = 93
        Me.CheckBox701.Tag = " "
        Me.CheckBox701.Text = " "
        Me.CheckBox701.UseVisualStyleBackColor = True
        '
        'CheckBox702
        '
        Me.CheckBox702.AccessibleDescription = "85"
        Me.CheckBox702.AccessibleName = "2"
        Me.CheckBox702.AutoSize = True
        Me.CheckBox702.Location = New System.Drawing.Point(22, 252)
        Me.CheckBox702.Name = "CheckBox702"
        Me.CheckBox702.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox702.TabIndex = 90
        Me.CheckBox702.Tag = " "
        Me.CheckBox702.Text = " "
        Me.CheckBox702.UseVisualStyleBackColor = True
        '
        'CheckBox703
        '
        Me.CheckBox703.AccessibleDescription = "87"
        Me.CheckBox703.AccessibleName = "0"
        Me.CheckBox703.AutoSize = True
        Me.CheckBox703.Location = New System.Drawing.Point(331, 206)
        Me.CheckBox703.Name = "CheckBox703"
        Me.CheckBox703.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox703.TabIndex = 92
        Me.CheckBox703.Tag = " "
        Me.CheckBox703.Text = " "
        Me.CheckBox703.UseVisualStyleBackColor = True
        '
        'CheckBox704
        '
        Me.CheckBox704.AccessibleDescription = "85"
        Me.CheckBox704.AccessibleName = "1"
        Me.CheckBox704.AutoSize = True
        Me.CheckBox704.Location = New System.Drawing.Point(22, 229)
        Me.CheckBox704.Name = "CheckBox704"
        Me.CheckBox704.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox704.TabIndex = 91
        Me.CheckBox704.Tag = " "
        Me.CheckBox704.Text = " "
        Me.CheckBox704.UseVisualStyleBackColor = True
    End Sub
End Class
