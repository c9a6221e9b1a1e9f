Partial Class FrmMenuRidotto
    Inherits System.Windows.Forms.Form

    ' Written after Parts 2 to 8: the pages, groups and checkboxes that InitializeComponent
    ' creates and that those parts leave unplaced. Page 23 shows two bytes of group 27 and page 24 six
    ' bytes of group 28, each moved through the group by its page picker (NumericUpDown1/2).
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        '
        'TabPage23
        '
        Me.TabPage23.Controls.Add(Me.NumericUpDown1)
        Me.TabPage23.Controls.Add(Me.GroupBox23)
        Me.TabPage23.Location = New System.Drawing.Point(4, 40)
        Me.TabPage23.Name = "TabPage23"
        Me.TabPage23.Size = New System.Drawing.Size(865, 526)
        Me.TabPage23.TabIndex = 22
        Me.TabPage23.Tag = "24"
        Me.TabPage23.Text = "TabPage23"
        Me.TabPage23.UseVisualStyleBackColor = True
        '
        'GroupBox23
        '
        Me.GroupBox23.Controls.Add(Me.CheckBox705)
        Me.GroupBox23.Controls.Add(Me.CheckBox707)
        Me.GroupBox23.Controls.Add(Me.CheckBox709)
        Me.GroupBox23.Controls.Add(Me.CheckBox711)
        Me.GroupBox23.Controls.Add(Me.CheckBox713)
        Me.GroupBox23.Controls.Add(Me.CheckBox715)
        Me.GroupBox23.Controls.Add(Me.CheckBox717)
        Me.GroupBox23.Controls.Add(Me.CheckBox719)
        Me.GroupBox23.Controls.Add(Me.CheckBox720)
        Me.GroupBox23.Controls.Add(Me.CheckBox724)
        Me.GroupBox23.Controls.Add(Me.CheckBox726)
        Me.GroupBox23.Controls.Add(Me.CheckBox728)
        Me.GroupBox23.Controls.Add(Me.CheckBox730)
        Me.GroupBox23.Controls.Add(Me.CheckBox732)
        Me.GroupBox23.Controls.Add(Me.CheckBox734)
        Me.GroupBox23.Controls.Add(Me.CheckBox736)
        Me.GroupBox23.Location = New System.Drawing.Point(66, 55)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Size = New System.Drawing.Size(643, 399)
        Me.GroupBox23.TabIndex = 130
        Me.GroupBox23.TabStop = False
        '
        'CheckBox705
        '
        Me.CheckBox705.AccessibleDescription = "88"
        Me.CheckBox705.AccessibleName = "0"
        Me.CheckBox705.AutoSize = True
        Me.CheckBox705.Location = New System.Drawing.Point(22, 22)
        Me.CheckBox705.Name = "CheckBox705"
        Me.CheckBox705.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox705.TabIndex = 76
        Me.CheckBox705.Tag = " "
        Me.CheckBox705.Text = " "
        Me.CheckBox705.UseVisualStyleBackColor = True
        '
        'CheckBox707
        '
        Me.CheckBox707.AccessibleDescription = "88"
        Me.CheckBox707.AccessibleName = "1"
        Me.CheckBox707.AutoSize = True
        Me.CheckBox707.Location = New System.Drawing.Point(22, 45)
        Me.CheckBox707.Name = "CheckBox707"
        Me.CheckBox707.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox707.TabIndex = 77
        Me.CheckBox707.Tag = " "
        Me.CheckBox707.Text = " "
        Me.CheckBox707.UseVisualStyleBackColor = True
        '
        'CheckBox709
        '
        Me.CheckBox709.AccessibleDescription = "88"
        Me.CheckBox709.AccessibleName = "2"
        Me.CheckBox709.AutoSize = True
        Me.CheckBox709.Location = New System.Drawing.Point(22, 68)
        Me.CheckBox709.Name = "CheckBox709"
        Me.CheckBox709.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox709.TabIndex = 78
        Me.CheckBox709.Tag = " "
        Me.CheckBox709.Text = " "
        Me.CheckBox709.UseVisualStyleBackColor = True
        '
        'CheckBox711
        '
        Me.CheckBox711.AccessibleDescription = "88"
        Me.CheckBox711.AccessibleName = "3"
        Me.CheckBox711.AutoSize = True
        Me.CheckBox711.Location = New System.Drawing.Point(22, 91)
        Me.CheckBox711.Name = "CheckBox711"
        Me.CheckBox711.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox711.TabIndex = 79
        Me.CheckBox711.Tag = " "
        Me.CheckBox711.Text = " "
        Me.CheckBox711.UseVisualStyleBackColor = True
        '
        'CheckBox713
        '
        Me.CheckBox713.AccessibleDescription = "88"
        Me.CheckBox713.AccessibleName = "4"
        Me.CheckBox713.AutoSize = True
        Me.CheckBox713.Location = New System.Drawing.Point(22, 114)
        Me.CheckBox713.Name = "CheckBox713"
        Me.CheckBox713.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox713.TabIndex = 80
        Me.CheckBox713.Tag = " "
        Me.CheckBox713.Text = " "
        Me.CheckBox713.UseVisualStyleBackColor = True
        '
        'CheckBox715
        '
        Me.CheckBox715.AccessibleDescription = "88"
        Me.CheckBox715.AccessibleName = "5"
        Me.CheckBox715.AutoSize = True
        Me.CheckBox715.Location = New System.Drawing.Point(22, 137)
        Me.CheckBox715.Name = "CheckBox715"
        Me.CheckBox715.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox715.TabIndex = 81
        Me.CheckBox715.Tag = " "
        Me.CheckBox715.Text = " "
        Me.CheckBox715.UseVisualStyleBackColor = True
        '
        'CheckBox717
        '
        Me.CheckBox717.AccessibleDescription = "88"
        Me.CheckBox717.AccessibleName = "6"
        Me.CheckBox717.AutoSize = True
        Me.CheckBox717.Location = New System.Drawing.Point(22, 160)
        Me.CheckBox717.Name = "CheckBox717"
        Me.CheckBox717.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox717.TabIndex = 82
        Me.CheckBox717.Tag = " "
        Me.CheckBox717.Text = " "
        Me.CheckBox717.UseVisualStyleBackColor = True
        '
        'CheckBox719
        '
        Me.CheckBox719.AccessibleDescription = "88"
        Me.CheckBox719.AccessibleName = "7"
        Me.CheckBox719.AutoSize = True
        Me.CheckBox719.Location = New System.Drawing.Point(22, 183)
        Me.CheckBox719.Name = "CheckBox719"
        Me.CheckBox719.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox719.TabIndex = 83
        Me.CheckBox719.Tag = " "
        Me.CheckBox719.Text = " "
        Me.CheckBox719.UseVisualStyleBackColor = True
        '
        'CheckBox720
        '
        Me.CheckBox720.AccessibleDescription = "89"
        Me.CheckBox720.AccessibleName = "0"
        Me.CheckBox720.AutoSize = True
        Me.CheckBox720.Location = New System.Drawing.Point(22, 206)
        Me.CheckBox720.Name = "CheckBox720"
        Me.CheckBox720.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox720.TabIndex = 84
        Me.CheckBox720.Tag = " "
        Me.CheckBox720.Text = " "
        Me.CheckBox720.UseVisualStyleBackColor = True
        '
        'CheckBox724
        '
        Me.CheckBox724.AccessibleDescription = "89"
        Me.CheckBox724.AccessibleName = "1"
        Me.CheckBox724.AutoSize = True
        Me.CheckBox724.Location = New System.Drawing.Point(22, 229)
        Me.CheckBox724.Name = "CheckBox724"
        Me.CheckBox724.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox724.TabIndex = 85
        Me.CheckBox724.Tag = " "
        Me.CheckBox724.Text = " "
        Me.CheckBox724.UseVisualStyleBackColor = True
        '
        'CheckBox726
        '
        Me.CheckBox726.AccessibleDescription = "89"
        Me.CheckBox726.AccessibleName = "2"
        Me.CheckBox726.AutoSize = True
        Me.CheckBox726.Location = New System.Drawing.Point(22, 252)
        Me.CheckBox726.Name = "CheckBox726"
        Me.CheckBox726.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox726.TabIndex = 86
        Me.CheckBox726.Tag = " "
        Me.CheckBox726.Text = " "
        Me.CheckBox726.UseVisualStyleBackColor = True
        '
        'CheckBox728
        '
        Me.CheckBox728.AccessibleDescription = "89"
        Me.CheckBox728.AccessibleName = "3"
        Me.CheckBox728.AutoSize = True
        Me.CheckBox728.Location = New System.Drawing.Point(22, 275)
        Me.CheckBox728.Name = "CheckBox728"
        Me.CheckBox728.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox728.TabIndex = 87
        Me.CheckBox728.Tag = " "
        Me.CheckBox728.Text = " "
        Me.CheckBox728.UseVisualStyleBackColor = True
        '
        'CheckBox730
        '
        Me.CheckBox730.AccessibleDescription = "89"
        Me.CheckBox730.AccessibleName = "4"
        Me.CheckBox730.AutoSize = True
        Me.CheckBox730.Location = New System.Drawing.Point(22, 298)
        Me.CheckBox730.Name = "CheckBox730"
        Me.CheckBox730.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox730.TabIndex = 88
        Me.CheckBox730.Tag = " "
        Me.CheckBox730.Text = " "
        Me.CheckBox730.UseVisualStyleBackColor = True
        '
        'CheckBox732
        '
        Me.CheckBox732.AccessibleDescription = "89"
        Me.CheckBox732.AccessibleName = "5"
        Me.CheckBox732.AutoSize = True
        Me.CheckBox732.Location = New System.Drawing.Point(22, 321)
        Me.CheckBox732.Name = "CheckBox732"
        Me.CheckBox732.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox732.TabIndex = 89
        Me.CheckBox732.Tag = " "
        Me.CheckBox732.Text = " "
        Me.CheckBox732.UseVisualStyleBackColor = True
        '
        'CheckBox734
        '
        Me.CheckBox734.AccessibleDescription = "89"
        Me.CheckBox734.AccessibleName = "6"
        Me.CheckBox734.AutoSize = True
        Me.CheckBox734.Location = New System.Drawing.Point(22, 344)
        Me.CheckBox734.Name = "CheckBox734"
        Me.CheckBox734.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox734.TabIndex = 90
        Me.CheckBox734.Tag = " "
        Me.CheckBox734.Text = " "
        Me.CheckBox734.UseVisualStyleBackColor = True
        '
        'CheckBox736
        '
        Me.CheckBox736.AccessibleDescription = "89"
        Me.CheckBox736.AccessibleName = "7"
        Me.CheckBox736.AutoSize = True
        Me.CheckBox736.Location = New System.Drawing.Point(22, 367)
        Me.CheckBox736.Name = "CheckBox736"
        Me.CheckBox736.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox736.TabIndex = 91
        Me.CheckBox736.Tag = " "
        Me.CheckBox736.Text = " "
        Me.CheckBox736.UseVisualStyleBackColor = True
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Location = New System.Drawing.Point(66, 15)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {40, 0, 0, 0})
        Me.NumericUpDown1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(60, 20)
        Me.NumericUpDown1.TabIndex = 129
        Me.NumericUpDown1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'TabPage24
        '
        Me.TabPage24.Controls.Add(Me.NumericUpDown2)
        Me.TabPage24.Controls.Add(Me.GroupBox24)
        Me.TabPage24.Location = New System.Drawing.Point(4, 40)
        Me.TabPage24.Name = "TabPage24"
        Me.TabPage24.Size = New System.Drawing.Size(865, 526)
        Me.TabPage24.TabIndex = 23
        Me.TabPage24.Tag = "25"
        Me.TabPage24.Text = "TabPage24"
        Me.TabPage24.UseVisualStyleBackColor = True
        '
        'GroupBox24
        '
        Me.GroupBox24.Controls.Add(Me.CheckBox737)
        Me.GroupBox24.Controls.Add(Me.CheckBox738)
        Me.GroupBox24.Controls.Add(Me.CheckBox739)
        Me.GroupBox24.Controls.Add(Me.CheckBox740)
        Me.GroupBox24.Controls.Add(Me.CheckBox741)
        Me.GroupBox24.Controls.Add(Me.CheckBox742)
        Me.GroupBox24.Controls.Add(Me.CheckBox743)
        Me.GroupBox24.Controls.Add(Me.CheckBox744)
        Me.GroupBox24.Controls.Add(Me.CheckBox745)
        Me.GroupBox24.Controls.Add(Me.CheckBox746)
        Me.GroupBox24.Controls.Add(Me.CheckBox747)
        Me.GroupBox24.Controls.Add(Me.CheckBox748)
        Me.GroupBox24.Controls.Add(Me.CheckBox749)
        Me.GroupBox24.Controls.Add(Me.CheckBox750)
        Me.GroupBox24.Controls.Add(Me.CheckBox751)
        Me.GroupBox24.Controls.Add(Me.CheckBox752)
        Me.GroupBox24.Controls.Add(Me.CheckBox753)
        Me.GroupBox24.Controls.Add(Me.CheckBox754)
        Me.GroupBox24.Controls.Add(Me.CheckBox755)
        Me.GroupBox24.Controls.Add(Me.CheckBox756)
        Me.GroupBox24.Controls.Add(Me.CheckBox757)
        Me.GroupBox24.Controls.Add(Me.CheckBox758)
        Me.GroupBox24.Controls.Add(Me.CheckBox759)
        Me.GroupBox24.Controls.Add(Me.CheckBox760)
        Me.GroupBox24.Controls.Add(Me.CheckBox761)
        Me.GroupBox24.Controls.Add(Me.CheckBox762)
        Me.GroupBox24.Controls.Add(Me.CheckBox763)
        Me.GroupBox24.Controls.Add(Me.CheckBox764)
        Me.GroupBox24.Controls.Add(Me.CheckBox765)
        Me.GroupBox24.Controls.Add(Me.CheckBox766)
        Me.GroupBox24.Controls.Add(Me.CheckBox767)
        Me.GroupBox24.Controls.Add(Me.CheckBox768)
        Me.GroupBox24.Controls.Add(Me.CheckBox769)
        Me.GroupBox24.Controls.Add(Me.CheckBox770)
        Me.GroupBox24.Controls.Add(Me.CheckBox771)
        Me.GroupBox24.Controls.Add(Me.CheckBox772)
        Me.GroupBox24.Controls.Add(Me.CheckBox773)
        Me.GroupBox24.Controls.Add(Me.CheckBox774)
        Me.GroupBox24.Controls.Add(Me.CheckBox775)
        Me.GroupBox24.Controls.Add(Me.CheckBox776)
        Me.GroupBox24.Controls.Add(Me.CheckBox777)
        Me.GroupBox24.Controls.Add(Me.CheckBox778)
        Me.GroupBox24.Controls.Add(Me.CheckBox779)
        Me.GroupBox24.Controls.Add(Me.CheckBox780)
        Me.GroupBox24.Controls.Add(Me.CheckBox781)
        Me.GroupBox24.Controls.Add(Me.CheckBox782)
        Me.GroupBox24.Controls.Add(Me.CheckBox783)
        Me.GroupBox24.Controls.Add(Me.CheckBox784)
        Me.GroupBox24.Location = New System.Drawing.Point(8, 55)
        Me.GroupBox24.Name = "GroupBox24"
        Me.GroupBox24.Size = New System.Drawing.Size(850, 399)
        Me.GroupBox24.TabIndex = 131
        Me.GroupBox24.TabStop = False
        '
        'CheckBox737
        '
        Me.CheckBox737.AccessibleDescription = "0"
        Me.CheckBox737.AccessibleName = "0"
        Me.CheckBox737.AutoSize = True
        Me.CheckBox737.Location = New System.Drawing.Point(22, 22)
        Me.CheckBox737.Name = "CheckBox737"
        Me.CheckBox737.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox737.TabIndex = 76
        Me.CheckBox737.Tag = " "
        Me.CheckBox737.Text = " "
        Me.CheckBox737.UseVisualStyleBackColor = True
        '
        'CheckBox738
        '
        Me.CheckBox738.AccessibleDescription = "0"
        Me.CheckBox738.AccessibleName = "1"
        Me.CheckBox738.AutoSize = True
        Me.CheckBox738.Location = New System.Drawing.Point(22, 45)
        Me.CheckBox738.Name = "CheckBox738"
        Me.CheckBox738.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox738.TabIndex = 77
        Me.CheckBox738.Tag = " "
        Me.CheckBox738.Text = " "
        Me.CheckBox738.UseVisualStyleBackColor = True
        '
        'CheckBox739
        '
        Me.CheckBox739.AccessibleDescription = "0"
        Me.CheckBox739.AccessibleName = "2"
        Me.CheckBox739.AutoSize = True
        Me.CheckBox739.Location = New System.Drawing.Point(22, 68)
        Me.CheckBox739.Name = "CheckBox739"
        Me.CheckBox739.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox739.TabIndex = 78
        Me.CheckBox739.Tag = " "
        Me.CheckBox739.Text = " "
        Me.CheckBox739.UseVisualStyleBackColor = True
        '
        'CheckBox740
        '
        Me.CheckBox740.AccessibleDescription = "0"
        Me.CheckBox740.AccessibleName = "3"
        Me.CheckBox740.AutoSize = True
        Me.CheckBox740.Location = New System.Drawing.Point(22, 91)
        Me.CheckBox740.Name = "CheckBox740"
        Me.CheckBox740.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox740.TabIndex = 79
        Me.CheckBox740.Tag = " "
        Me.CheckBox740.Text = " "
        Me.CheckBox740.UseVisualStyleBackColor = True
        '
        'CheckBox741
        '
        Me.CheckBox741.AccessibleDescription = "0"
        Me.CheckBox741.AccessibleName = "4"
        Me.CheckBox741.AutoSize = True
        Me.CheckBox741.Location = New System.Drawing.Point(22, 114)
        Me.CheckBox741.Name = "CheckBox741"
        Me.CheckBox741.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox741.TabIndex = 80
        Me.CheckBox741.Tag = " "
        Me.CheckBox741.Text = " "
        Me.CheckBox741.UseVisualStyleBackColor = True
        '
        'CheckBox742
        '
        Me.CheckBox742.AccessibleDescription = "0"
        Me.CheckBox742.AccessibleName = "5"
        Me.CheckBox742.AutoSize = True
        Me.CheckBox742.Location = New System.Drawing.Point(22, 137)
        Me.CheckBox742.Name = "CheckBox742"
        Me.CheckBox742.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox742.TabIndex = 81
        Me.CheckBox742.Tag = " "
        Me.CheckBox742.Text = " "
        Me.CheckBox742.UseVisualStyleBackColor = True
        '
        'CheckBox743
        '
        Me.CheckBox743.AccessibleDescription = "0"
        Me.CheckBox743.AccessibleName = "6"
        Me.CheckBox743.AutoSize = True
        Me.CheckBox743.Location = New System.Drawing.Point(22, 160)
        Me.CheckBox743.Name = "CheckBox743"
        Me.CheckBox743.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox743.TabIndex = 82
        Me.CheckBox743.Tag = " "
        Me.CheckBox743.Text = " "
        Me.CheckBox743.UseVisualStyleBackColor = True
        '
        'CheckBox744
        '
        Me.CheckBox744.AccessibleDescription = "0"
        Me.CheckBox744.AccessibleName = "7"
        Me.CheckBox744.AutoSize = True
        Me.CheckBox744.Location = New System.Drawing.Point(22, 183)
        Me.CheckBox744.Name = "CheckBox744"
        Me.CheckBox744.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox744.TabIndex = 83
        Me.CheckBox744.Tag = " "
        Me.CheckBox744.Text = " "
        Me.CheckBox744.UseVisualStyleBackColor = True
        '
        'CheckBox745
        '
        Me.CheckBox745.AccessibleDescription = "1"
        Me.CheckBox745.AccessibleName = "0"
        Me.CheckBox745.AutoSize = True
        Me.CheckBox745.Location = New System.Drawing.Point(22, 206)
        Me.CheckBox745.Name = "CheckBox745"
        Me.CheckBox745.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox745.TabIndex = 84
        Me.CheckBox745.Tag = " "
        Me.CheckBox745.Text = " "
        Me.CheckBox745.UseVisualStyleBackColor = True
        '
        'CheckBox746
        '
        Me.CheckBox746.AccessibleDescription = "1"
        Me.CheckBox746.AccessibleName = "1"
        Me.CheckBox746.AutoSize = True
        Me.CheckBox746.Location = New System.Drawing.Point(22, 229)
        Me.CheckBox746.Name = "CheckBox746"
        Me.CheckBox746.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox746.TabIndex = 85
        Me.CheckBox746.Tag = " "
        Me.CheckBox746.Text = " "
        Me.CheckBox746.UseVisualStyleBackColor = True
        '
        'CheckBox747
        '
        Me.CheckBox747.AccessibleDescription = "1"
        Me.CheckBox747.AccessibleName = "2"
        Me.CheckBox747.AutoSize = True
        Me.CheckBox747.Location = New System.Drawing.Point(22, 252)
        Me.CheckBox747.Name = "CheckBox747"
        Me.CheckBox747.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox747.TabIndex = 86
        Me.CheckBox747.Tag = " "
        Me.CheckBox747.Text = " "
        Me.CheckBox747.UseVisualStyleBackColor = True
        '
        'CheckBox748
        '
        Me.CheckBox748.AccessibleDescription = "1"
        Me.CheckBox748.AccessibleName = "3"
        Me.CheckBox748.AutoSize = True
        Me.CheckBox748.Location = New System.Drawing.Point(22, 275)
        Me.CheckBox748.Name = "CheckBox748"
        Me.CheckBox748.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox748.TabIndex = 87
        Me.CheckBox748.Tag = " "
        Me.CheckBox748.Text = " "
        Me.CheckBox748.UseVisualStyleBackColor = True
        '
        'CheckBox749
        '
        Me.CheckBox749.AccessibleDescription = "1"
        Me.CheckBox749.AccessibleName = "4"
        Me.CheckBox749.AutoSize = True
        Me.CheckBox749.Location = New System.Drawing.Point(22, 298)
        Me.CheckBox749.Name = "CheckBox749"
        Me.CheckBox749.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox749.TabIndex = 88
        Me.CheckBox749.Tag = " "
        Me.CheckBox749.Text = " "
        Me.CheckBox749.UseVisualStyleBackColor = True
        '
        'CheckBox750
        '
        Me.CheckBox750.AccessibleDescription = "1"
        Me.CheckBox750.AccessibleName = "5"
        Me.CheckBox750.AutoSize = True
        Me.CheckBox750.Location = New System.Drawing.Point(22, 321)
        Me.CheckBox750.Name = "CheckBox750"
        Me.CheckBox750.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox750.TabIndex = 89
        Me.CheckBox750.Tag = " "
        Me.CheckBox750.Text = " "
        Me.CheckBox750.UseVisualStyleBackColor = True
        '
        'CheckBox751
        '
        Me.CheckBox751.AccessibleDescription = "1"
        Me.CheckBox751.AccessibleName = "6"
        Me.CheckBox751.AutoSize = True
        Me.CheckBox751.Location = New System.Drawing.Point(22, 344)
        Me.CheckBox751.Name = "CheckBox751"
        Me.CheckBox751.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox751.TabIndex = 90
        Me.CheckBox751.Tag = " "
        Me.CheckBox751.Text = " "
        Me.CheckBox751.UseVisualStyleBackColor = True
        '
        'CheckBox752
        '
        Me.CheckBox752.AccessibleDescription = "1"
        Me.CheckBox752.AccessibleName = "7"
        Me.CheckBox752.AutoSize = True
        Me.CheckBox752.Location = New System.Drawing.Point(22, 367)
        Me.CheckBox752.Name = "CheckBox752"
        Me.CheckBox752.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox752.TabIndex = 91
        Me.CheckBox752.Tag = " "
        Me.CheckBox752.Text = " "
        Me.CheckBox752.UseVisualStyleBackColor = True
        '
        'CheckBox753
        '
        Me.CheckBox753.AccessibleDescription = "2"
        Me.CheckBox753.AccessibleName = "0"
        Me.CheckBox753.AutoSize = True
        Me.CheckBox753.Location = New System.Drawing.Point(302, 22)
        Me.CheckBox753.Name = "CheckBox753"
        Me.CheckBox753.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox753.TabIndex = 92
        Me.CheckBox753.Tag = " "
        Me.CheckBox753.Text = " "
        Me.CheckBox753.UseVisualStyleBackColor = True
        '
        'CheckBox754
        '
        Me.CheckBox754.AccessibleDescription = "2"
        Me.CheckBox754.AccessibleName = "1"
        Me.CheckBox754.AutoSize = True
        Me.CheckBox754.Location = New System.Drawing.Point(302, 45)
        Me.CheckBox754.Name = "CheckBox754"
        Me.CheckBox754.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox754.TabIndex = 93
        Me.CheckBox754.Tag = " "
        Me.CheckBox754.Text = " "
        Me.CheckBox754.UseVisualStyleBackColor = True
        '
        'CheckBox755
        '
        Me.CheckBox755.AccessibleDescription = "2"
        Me.CheckBox755.AccessibleName = "2"
        Me.CheckBox755.AutoSize = True
        Me.CheckBox755.Location = New System.Drawing.Point(302, 68)
        Me.CheckBox755.Name = "CheckBox755"
        Me.CheckBox755.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox755.TabIndex = 94
        Me.CheckBox755.Tag = " "
        Me.CheckBox755.Text = " "
        Me.CheckBox755.UseVisualStyleBackColor = True
        '
        'CheckBox756
        '
        Me.CheckBox756.AccessibleDescription = "2"
        Me.CheckBox756.AccessibleName = "3"
        Me.CheckBox756.AutoSize = True
        Me.CheckBox756.Location = New System.Drawing.Point(302, 91)
        Me.CheckBox756.Name = "CheckBox756"
        Me.CheckBox756.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox756.TabIndex = 95
        Me.CheckBox756.Tag = " "
        Me.CheckBox756.Text = " "
        Me.CheckBox756.UseVisualStyleBackColor = True
        '
        'CheckBox757
        '
        Me.CheckBox757.AccessibleDescription = "2"
        Me.CheckBox757.AccessibleName = "4"
        Me.CheckBox757.AutoSize = True
        Me.CheckBox757.Location = New System.Drawing.Point(302, 114)
        Me.CheckBox757.Name = "CheckBox757"
        Me.CheckBox757.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox757.TabIndex = 96
        Me.CheckBox757.Tag = " "
        Me.CheckBox757.Text = " "
        Me.CheckBox757.UseVisualStyleBackColor = True
        '
        'CheckBox758
        '
        Me.CheckBox758.AccessibleDescription = "2"
        Me.CheckBox758.AccessibleName = "5"
        Me.CheckBox758.AutoSize = True
        Me.CheckBox758.Location = New System.Drawing.Point(302, 137)
        Me.CheckBox758.Name = "CheckBox758"
        Me.CheckBox758.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox758.TabIndex = 97
        Me.CheckBox758.Tag = " "
        Me.CheckBox758.Text = " "
        Me.CheckBox758.UseVisualStyleBackColor = True
        '
        'CheckBox759
        '
        Me.CheckBox759.AccessibleDescription = "2"
        Me.CheckBox759.AccessibleName = "6"
        Me.CheckBox759.AutoSize = True
        Me.CheckBox759.Location = New System.Drawing.Point(302, 160)
        Me.CheckBox759.Name = "CheckBox759"
        Me.CheckBox759.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox759.TabIndex = 98
        Me.CheckBox759.Tag = " "
        Me.CheckBox759.Text = " "
        Me.CheckBox759.UseVisualStyleBackColor = True
        '
        'CheckBox760
        '
        Me.CheckBox760.AccessibleDescription = "2"
        Me.CheckBox760.AccessibleName = "7"
        Me.CheckBox760.AutoSize = True
        Me.CheckBox760.Location = New System.Drawing.Point(302, 183)
        Me.CheckBox760.Name = "CheckBox760"
        Me.CheckBox760.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox760.TabIndex = 99
        Me.CheckBox760.Tag = " "
        Me.CheckBox760.Text = " "
        Me.CheckBox760.UseVisualStyleBackColor = True
        '
        'CheckBox761
        '
        Me.CheckBox761.AccessibleDescription = "3"
        Me.CheckBox761.AccessibleName = "0"
        Me.CheckBox761.AutoSize = True
        Me.CheckBox761.Location = New System.Drawing.Point(302, 206)
        Me.CheckBox761.Name = "CheckBox761"
        Me.CheckBox761.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox761.TabIndex = 100
        Me.CheckBox761.Tag = " "
        Me.CheckBox761.Text = " "
        Me.CheckBox761.UseVisualStyleBackColor = True
        '
        'CheckBox762
        '
        Me.CheckBox762.AccessibleDescription = "3"
        Me.CheckBox762.AccessibleName = "1"
        Me.CheckBox762.AutoSize = True
        Me.CheckBox762.Location = New System.Drawing.Point(302, 229)
        Me.CheckBox762.Name = "CheckBox762"
        Me.CheckBox762.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox762.TabIndex = 101
        Me.CheckBox762.Tag = " "
        Me.CheckBox762.Text = " "
        Me.CheckBox762.UseVisualStyleBackColor = True
        '
        'CheckBox763
        '
        Me.CheckBox763.AccessibleDescription = "3"
        Me.CheckBox763.AccessibleName = "2"
        Me.CheckBox763.AutoSize = True
        Me.CheckBox763.Location = New System.Drawing.Point(302, 252)
        Me.CheckBox763.Name = "CheckBox763"
        Me.CheckBox763.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox763.TabIndex = 102
        Me.CheckBox763.Tag = " "
        Me.CheckBox763.Text = " "
        Me.CheckBox763.UseVisualStyleBackColor = True
        '
        'CheckBox764
        '
        Me.CheckBox764.AccessibleDescription = "3"
        Me.CheckBox764.AccessibleName = "3"
        Me.CheckBox764.AutoSize = True
        Me.CheckBox764.Location = New System.Drawing.Point(302, 275)
        Me.CheckBox764.Name = "CheckBox764"
        Me.CheckBox764.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox764.TabIndex = 103
        Me.CheckBox764.Tag = " "
        Me.CheckBox764.Text = " "
        Me.CheckBox764.UseVisualStyleBackColor = True
        '
        'CheckBox765
        '
        Me.CheckBox765.AccessibleDescription = "3"
        Me.CheckBox765.AccessibleName = "4"
        Me.CheckBox765.AutoSize = True
        Me.CheckBox765.Location = New System.Drawing.Point(302, 298)
        Me.CheckBox765.Name = "CheckBox765"
        Me.CheckBox765.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox765.TabIndex = 104
        Me.CheckBox765.Tag = " "
        Me.CheckBox765.Text = " "
        Me.CheckBox765.UseVisualStyleBackColor = True
        '
        'CheckBox766
        '
        Me.CheckBox766.AccessibleDescription = "3"
        Me.CheckBox766.AccessibleName = "5"
        Me.CheckBox766.AutoSize = True
        Me.CheckBox766.Location = New System.Drawing.Point(302, 321)
        Me.CheckBox766.Name = "CheckBox766"
        Me.CheckBox766.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox766.TabIndex = 105
        Me.CheckBox766.Tag = " "
        Me.CheckBox766.Text = " "
        Me.CheckBox766.UseVisualStyleBackColor = True
        '
        'CheckBox767
        '
        Me.CheckBox767.AccessibleDescription = "3"
        Me.CheckBox767.AccessibleName = "6"
        Me.CheckBox767.AutoSize = True
        Me.CheckBox767.Location = New System.Drawing.Point(302, 344)
        Me.CheckBox767.Name = "CheckBox767"
        Me.CheckBox767.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox767.TabIndex = 106
        Me.CheckBox767.Tag = " "
        Me.CheckBox767.Text = " "
        Me.CheckBox767.UseVisualStyleBackColor = True
        '
        'CheckBox768
        '
        Me.CheckBox768.AccessibleDescription = "3"
        Me.CheckBox768.AccessibleName = "7"
        Me.CheckBox768.AutoSize = True
        Me.CheckBox768.Location = New System.Drawing.Point(302, 367)
        Me.CheckBox768.Name = "CheckBox768"
        Me.CheckBox768.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox768.TabIndex = 107
        Me.CheckBox768.Tag = " "
        Me.CheckBox768.Text = " "
        Me.CheckBox768.UseVisualStyleBackColor = True
        '
        'CheckBox769
        '
        Me.CheckBox769.AccessibleDescription = "4"
        Me.CheckBox769.AccessibleName = "0"
        Me.CheckBox769.AutoSize = True
        Me.CheckBox769.Location = New System.Drawing.Point(582, 22)
        Me.CheckBox769.Name = "CheckBox769"
        Me.CheckBox769.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox769.TabIndex = 108
        Me.CheckBox769.Tag = " "
        Me.CheckBox769.Text = " "
        Me.CheckBox769.UseVisualStyleBackColor = True
        '
        'CheckBox770
        '
        Me.CheckBox770.AccessibleDescription = "4"
        Me.CheckBox770.AccessibleName = "1"
        Me.CheckBox770.AutoSize = True
        Me.CheckBox770.Location = New System.Drawing.Point(582, 45)
        Me.CheckBox770.Name = "CheckBox770"
        Me.CheckBox770.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox770.TabIndex = 109
        Me.CheckBox770.Tag = " "
        Me.CheckBox770.Text = " "
        Me.CheckBox770.UseVisualStyleBackColor = True
        '
        'CheckBox771
        '
        Me.CheckBox771.AccessibleDescription = "4"
        Me.CheckBox771.AccessibleName = "2"
        Me.CheckBox771.AutoSize = True
        Me.CheckBox771.Location = New System.Drawing.Point(582, 68)
        Me.CheckBox771.Name = "CheckBox771"
        Me.CheckBox771.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox771.TabIndex = 110
        Me.CheckBox771.Tag = " "
        Me.CheckBox771.Text = " "
        Me.CheckBox771.UseVisualStyleBackColor = True
        '
        'CheckBox772
        '
        Me.CheckBox772.AccessibleDescription = "4"
        Me.CheckBox772.AccessibleName = "3"
        Me.CheckBox772.AutoSize = True
        Me.CheckBox772.Location = New System.Drawing.Point(582, 91)
        Me.CheckBox772.Name = "CheckBox772"
        Me.CheckBox772.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox772.TabIndex = 111
        Me.CheckBox772.Tag = " "
        Me.CheckBox772.Text = " "
        Me.CheckBox772.UseVisualStyleBackColor = True
        '
        'CheckBox773
        '
        Me.CheckBox773.AccessibleDescription = "4"
        Me.CheckBox773.AccessibleName = "4"
        Me.CheckBox773.AutoSize = True
        Me.CheckBox773.Location = New System.Drawing.Point(582, 114)
        Me.CheckBox773.Name = "CheckBox773"
        Me.CheckBox773.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox773.TabIndex = 112
        Me.CheckBox773.Tag = " "
        Me.CheckBox773.Text = " "
        Me.CheckBox773.UseVisualStyleBackColor = True
        '
        'CheckBox774
        '
        Me.CheckBox774.AccessibleDescription = "4"
        Me.CheckBox774.AccessibleName = "5"
        Me.CheckBox774.AutoSize = True
        Me.CheckBox774.Location = New System.Drawing.Point(582, 137)
        Me.CheckBox774.Name = "CheckBox774"
        Me.CheckBox774.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox774.TabIndex = 113
        Me.CheckBox774.Tag = " "
        Me.CheckBox774.Text = " "
        Me.CheckBox774.UseVisualStyleBackColor = True
        '
        'CheckBox775
        '
        Me.CheckBox775.AccessibleDescription = "4"
        Me.CheckBox775.AccessibleName = "6"
        Me.CheckBox775.AutoSize = True
        Me.CheckBox775.Location = New System.Drawing.Point(582, 160)
        Me.CheckBox775.Name = "CheckBox775"
        Me.CheckBox775.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox775.TabIndex = 114
        Me.CheckBox775.Tag = " "
        Me.CheckBox775.Text = " "
        Me.CheckBox775.UseVisualStyleBackColor = True
        '
        'CheckBox776
        '
        Me.CheckBox776.AccessibleDescription = "4"
        Me.CheckBox776.AccessibleName = "7"
        Me.CheckBox776.AutoSize = True
        Me.CheckBox776.Location = New System.Drawing.Point(582, 183)
        Me.CheckBox776.Name = "CheckBox776"
        Me.CheckBox776.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox776.TabIndex = 115
        Me.CheckBox776.Tag = " "
        Me.CheckBox776.Text = " "
        Me.CheckBox776.UseVisualStyleBackColor = True
        '
        'CheckBox777
        '
        Me.CheckBox777.AccessibleDescription = "5"
        Me.CheckBox777.AccessibleName = "0"
        Me.CheckBox777.AutoSize = True
        Me.CheckBox777.Location = New System.Drawing.Point(582, 206)
        Me.CheckBox777.Name = "CheckBox777"
        Me.CheckBox777.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox777.TabIndex = 116
        Me.CheckBox777.Tag = " "
        Me.CheckBox777.Text = " "
        Me.CheckBox777.UseVisualStyleBackColor = True
        '
        'CheckBox778
        '
        Me.CheckBox778.AccessibleDescription = "5"
        Me.CheckBox778.AccessibleName = "1"
        Me.CheckBox778.AutoSize = True
        Me.CheckBox778.Location = New System.Drawing.Point(582, 229)
        Me.CheckBox778.Name = "CheckBox778"
        Me.CheckBox778.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox778.TabIndex = 117
        Me.CheckBox778.Tag = " "
        Me.CheckBox778.Text = " "
        Me.CheckBox778.UseVisualStyleBackColor = True
        '
        'CheckBox779
        '
        Me.CheckBox779.AccessibleDescription = "5"
        Me.CheckBox779.AccessibleName = "2"
        Me.CheckBox779.AutoSize = True
        Me.CheckBox779.Location = New System.Drawing.Point(582, 252)
        Me.CheckBox779.Name = "CheckBox779"
        Me.CheckBox779.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox779.TabIndex = 118
        Me.CheckBox779.Tag = " "
        Me.CheckBox779.Text = " "
        Me.CheckBox779.UseVisualStyleBackColor = True
        '
        'CheckBox780
        '
        Me.CheckBox780.AccessibleDescription = "5"
        Me.CheckBox780.AccessibleName = "3"
        Me.CheckBox780.AutoSize = True
        Me.CheckBox780.Location = New System.Drawing.Point(582, 275)
        Me.CheckBox780.Name = "CheckBox780"
        Me.CheckBox780.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox780.TabIndex = 119
        Me.CheckBox780.Tag = " "
        Me.CheckBox780.Text = " "
        Me.CheckBox780.UseVisualStyleBackColor = True
        '
        'CheckBox781
        '
        Me.CheckBox781.AccessibleDescription = "5"
        Me.CheckBox781.AccessibleName = "4"
        Me.CheckBox781.AutoSize = True
        Me.CheckBox781.Location = New System.Drawing.Point(582, 298)
        Me.CheckBox781.Name = "CheckBox781"
        Me.CheckBox781.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox781.TabIndex = 120
        Me.CheckBox781.Tag = " "
        Me.CheckBox781.Text = " "
        Me.CheckBox781.UseVisualStyleBackColor = True
        '
        'CheckBox782
        '
        Me.CheckBox782.AccessibleDescription = "5"
        Me.CheckBox782.AccessibleName = "5"
        Me.CheckBox782.AutoSize = True
        Me.CheckBox782.Location = New System.Drawing.Point(582, 321)
        Me.CheckBox782.Name = "CheckBox782"
        Me.CheckBox782.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox782.TabIndex = 121
        Me.CheckBox782.Tag = " "
        Me.CheckBox782.Text = " "
        Me.CheckBox782.UseVisualStyleBackColor = True
        '
        'CheckBox783
        '
        Me.CheckBox783.AccessibleDescription = "5"
        Me.CheckBox783.AccessibleName = "6"
        Me.CheckBox783.AutoSize = True
        Me.CheckBox783.Location = New System.Drawing.Point(582, 344)
        Me.CheckBox783.Name = "CheckBox783"
        Me.CheckBox783.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox783.TabIndex = 122
        Me.CheckBox783.Tag = " "
        Me.CheckBox783.Text = " "
        Me.CheckBox783.UseVisualStyleBackColor = True
        '
        'CheckBox784
        '
        Me.CheckBox784.AccessibleDescription = "5"
        Me.CheckBox784.AccessibleName = "7"
        Me.CheckBox784.AutoSize = True
        Me.CheckBox784.Location = New System.Drawing.Point(582, 367)
        Me.CheckBox784.Name = "CheckBox784"
        Me.CheckBox784.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox784.TabIndex = 123
        Me.CheckBox784.Tag = " "
        Me.CheckBox784.Text = " "
        Me.CheckBox784.UseVisualStyleBackColor = True
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.Location = New System.Drawing.Point(8, 15)
        Me.NumericUpDown2.Maximum = New Decimal(New Integer() {40, 0, 0, 0})
        Me.NumericUpDown2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.Size = New System.Drawing.Size(60, 20)
        Me.NumericUpDown2.TabIndex = 130
        Me.NumericUpDown2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Timer1
        '
        Me.Timer1.Interval = 500
        '
        'FrmMenuRidotto
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(893, 583)
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "FrmMenuRidotto"
        Me.Text = "Menu ridotto"
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.TabPage7.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.TabPage8.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.TabPage9.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.TabPage10.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.TabPage11.ResumeLayout(False)
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.TabPage12.ResumeLayout(False)
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.TabPage13.ResumeLayout(False)
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.TabPage14.ResumeLayout(False)
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.TabPage15.ResumeLayout(False)
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        Me.TabPage16.ResumeLayout(False)
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        Me.TabPage17.ResumeLayout(False)
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        Me.TabPage18.ResumeLayout(False)
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox18.PerformLayout()
        Me.TabPage19.ResumeLayout(False)
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox19.PerformLayout()
        Me.TabPage20.ResumeLayout(False)
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox20.PerformLayout()
        Me.TabPage21.ResumeLayout(False)
        Me.GroupBox21.ResumeLayout(False)
        Me.GroupBox21.PerformLayout()
        Me.TabPage22.ResumeLayout(False)
        Me.GroupBox22.ResumeLayout(False)
        Me.GroupBox22.PerformLayout()
        Me.TabPage23.ResumeLayout(False)
        Me.GroupBox23.ResumeLayout(False)
        Me.GroupBox23.PerformLayout()
        Me.TabPage24.ResumeLayout(False)
        Me.GroupBox24.ResumeLayout(False)
        Me.GroupBox24.PerformLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.ResumeLayout(False)
    End Sub
End Class
