Partial Class FrmMenuRidotto
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'CheckBox27
        '
        Me.CheckBox27.Tag = " "
        Me.CheckBox27.Text = " "
        Me.CheckBox27.UseVisualStyleBackColor = True
        '
        'CheckBox5
        '
        Me.CheckBox5.AccessibleDescription = "0"
        Me.CheckBox5.AccessibleName = "4"
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.Location = New System.Drawing.Point(22, 114)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox5.TabIndex = 80
        Me.CheckBox5.Tag = " "
        Me.CheckBox5.Text = " "
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'CheckBox28
        '
        Me.CheckBox28.AccessibleDescription = "3"
        Me.CheckBox28.AccessibleName = "3"
        Me.CheckBox28.AutoSize = True
        Me.CheckBox28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox28.Location = New System.Drawing.Point(331, 275)
        Me.CheckBox28.Name = "CheckBox28"
        Me.CheckBox28.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox28.TabIndex = 102
        Me.CheckBox28.Tag = " "
        Me.CheckBox28.Text = " "
        Me.CheckBox28.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        Me.CheckBox4.AccessibleDescription = "0"
        Me.CheckBox4.AccessibleName = "3"
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Location = New System.Drawing.Point(22, 91)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox4.TabIndex = 81
        Me.CheckBox4.Tag = " "
        Me.CheckBox4.Text = " "
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'CheckBox29
        '
        Me.CheckBox29.AccessibleDescription = "3"
        Me.CheckBox29.AccessibleName = "4"
        Me.CheckBox29.AutoSize = True
        Me.CheckBox29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox29.Location = New System.Drawing.Point(331, 298)
        Me.CheckBox29.Name = "CheckBox29"
        Me.CheckBox29.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox29.TabIndex = 101
        Me.CheckBox29.Tag = " "
        Me.CheckBox29.Text = " "
        Me.CheckBox29.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        Me.CheckBox3.AccessibleDescription = "0"
        Me.CheckBox3.AccessibleName = "2"
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Location = New System.Drawing.Point(22, 68)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox3.TabIndex = 82
        Me.CheckBox3.Tag = " "
        Me.CheckBox3.Text = " "
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.AccessibleDescription = "0"
        Me.CheckBox2.AccessibleName = "1"
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Location = New System.Drawing.Point(22, 45)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox2.TabIndex = 83
        Me.CheckBox2.Tag = " "
        Me.CheckBox2.Text = " "
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'CheckBox18
        '
        Me.CheckBox18.AccessibleDescription = "2"
        Me.CheckBox18.AccessibleName = "1"
        Me.CheckBox18.AutoSize = True
        Me.CheckBox18.Location = New System.Drawing.Point(331, 45)
        Me.CheckBox18.Name = "CheckBox18"
        Me.CheckBox18.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox18.TabIndex = 99
        Me.CheckBox18.Tag = " "
        Me.CheckBox18.Text = " "
        Me.CheckBox18.UseVisualStyleBackColor = True
        '
        'CheckBox17
        '
        Me.CheckBox17.AccessibleDescription = "2"
        Me.CheckBox17.AccessibleName = "0"
        Me.CheckBox17.AutoSize = True
        Me.CheckBox17.Location = New System.Drawing.Point(331, 22)
        Me.CheckBox17.Name = "CheckBox17"
        Me.CheckBox17.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox17.TabIndex = 84
        Me.CheckBox17.Tag = " "
        Me.CheckBox17.UseVisualStyleBackColor = True
        '
        'CheckBox19
        '
        Me.CheckBox19.AccessibleDescription = "2"
        Me.CheckBox19.AccessibleName = "2"
        Me.CheckBox19.AutoSize = True
        Me.CheckBox19.Location = New System.Drawing.Point(331, 68)
        Me.CheckBox19.Name = "CheckBox19"
        Me.CheckBox19.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox19.TabIndex = 98
        Me.CheckBox19.Tag = " "
        Me.CheckBox19.Text = " "
        Me.CheckBox19.UseVisualStyleBackColor = True
        '
        'CheckBox16
        '
        Me.CheckBox16.AccessibleDescription = "1"
        Me.CheckBox16.AccessibleName = "7"
        Me.CheckBox16.AutoSize = True
        Me.CheckBox16.Location = New System.Drawing.Point(22, 367)
        Me.CheckBox16.Name = "CheckBox16"
        Me.CheckBox16.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox16.TabIndex = 85
        Me.CheckBox16.Tag = " "
        Me.CheckBox16.Text = " "
        Me.CheckBox16.UseVisualStyleBackColor = True
        '
        'CheckBox20
        '
        Me.CheckBox20.AccessibleDescription = "2"
        Me.CheckBox20.AccessibleName = "3"
        Me.CheckBox20.AutoSize = True
        Me.CheckBox20.Location = New System.Drawing.Point(331, 91)
        Me.CheckBox20.Name = "CheckBox20"
        Me.CheckBox20.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox20.TabIndex = 97
        Me.CheckBox20.Tag = " "
        Me.CheckBox20.Text = " "
        Me.CheckBox20.UseVisualStyleBackColor = True
        '
        'CheckBox15
        '
        Me.CheckBox15.AccessibleDescription = "1"
        Me.CheckBox15.AccessibleName = "6"
        Me.CheckBox15.AutoSize = True
        Me.CheckBox15.Location = New System.Drawing.Point(22, 344)
        Me.CheckBox15.Name = "CheckBox15"
        Me.CheckBox15.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox15.TabIndex = 86
        Me.CheckBox15.Tag = " "
        Me.CheckBox15.Text = " "
        Me.CheckBox15.UseVisualStyleBackColor = True
        '
        'CheckBox21
        '
        Me.CheckBox21.AccessibleDescription = "2"
        Me.CheckBox21.AccessibleName = "4"
        Me.CheckBox21.AutoSize = True
        Me.CheckBox21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox21.Location = New System.Drawing.Point(331, 114)
        Me.CheckBox21.Name = "CheckBox21"
        Me.CheckBox21.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox21.TabIndex = 96
        Me.CheckBox21.Tag = " "
        Me.CheckBox21.Text = " "
        Me.CheckBox21.UseVisualStyleBackColor = True
        '
        'CheckBox14
        '
        Me.CheckBox14.AccessibleDescription = "1"
        Me.CheckBox14.AccessibleName = "5"
        Me.CheckBox14.AutoSize = True
        Me.CheckBox14.Location = New System.Drawing.Point(22, 321)
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox14.TabIndex = 87
        Me.CheckBox14.Tag = " "
        Me.CheckBox14.Text = " "
        Me.CheckBox14.UseVisualStyleBackColor = True
        '
        'CheckBox22
        '
        Me.CheckBox22.AccessibleDescription = "2"
        Me.CheckBox22.AccessibleName = "5"
        Me.CheckBox22.AutoSize = True
        Me.CheckBox22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox22.Location = New System.Drawing.Point(331, 137)
        Me.CheckBox22.Name = "CheckBox22"
        Me.CheckBox22.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox22.TabIndex = 95
        Me.CheckBox22.Tag = " "
        Me.CheckBox22.Text = " "
        Me.CheckBox22.UseVisualStyleBackColor = True
        '
        'CheckBox13
        '
        Me.CheckBox13.AccessibleDescription = "1"
        Me.CheckBox13.AccessibleName = "4"
        Me.CheckBox13.AutoSize = True
        Me.CheckBox13.Location = New System.Drawing.Point(22, 298)
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox13.TabIndex = 88
        Me.CheckBox13.Tag = " "
        Me.CheckBox13.Text = " "
        Me.CheckBox13.UseVisualStyleBackColor = True
        '
        'CheckBox23
        '
        Me.CheckBox23.AccessibleDescription = "2"
        Me.CheckBox23.AccessibleName = "6"
        Me.CheckBox23.AutoSize = True
        Me.CheckBox23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox23.Location = New System.Drawing.Point(331, 160)
        Me.CheckBox23.Name = "CheckBox23"
        Me.CheckBox23.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox23.TabIndex = 94
        Me.CheckBox23.Tag = " "
        Me.CheckBox23.Text = " "
        Me.CheckBox23.UseVisualStyleBackColor = True
        '
        'CheckBox12
        '
        Me.CheckBox12.AccessibleDescription = "1"
        Me.CheckBox12.AccessibleName = "3"
        Me.CheckBox12.AutoSize = True
        Me.CheckBox12.Location = New System.Drawing.Point(22, 275)
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox12.TabIndex = 89
        Me.CheckBox12.Tag = " "
        Me.CheckBox12.Text = " "
        Me.CheckBox12.UseVisualStyleBackColor = True
        '
        'CheckBox24
        '
        Me.CheckBox24.AccessibleDescription = "2"
        Me.CheckBox24.AccessibleName = "7"
        Me.CheckBox24.AutoSize = True
        Me.CheckBox24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox24.Location = New System.Drawing.Point(331, 183)
        Me.CheckBox24.Name = "CheckBox24"
        Me.CheckBox24.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox24.TabIndex = 93
        Me.CheckBox24.Tag = " "
        Me.CheckBox24.Text = " "
        Me.CheckBox24.UseVisualStyleBackColor = True
        '
        'CheckBox11
        '
        Me.CheckBox11.AccessibleDescription = "1"
        Me.CheckBox11.AccessibleName = "2"
        Me.CheckBox11.AutoSize = True
        Me.CheckBox11.Location = New System.Drawing.Point(22, 252)
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox11.TabIndex = 90
        Me.CheckBox11.Tag = " "
        Me.CheckBox11.Text = " "
        Me.CheckBox11.UseVisualStyleBackColor = True
        '
        'CheckBox25
        '
        Me.CheckBox25.AccessibleDescription = "3"
        Me.CheckBox25.AccessibleName = "0"
        Me.CheckBox25.AutoSize = True
        Me.CheckBox25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox25.Location = New System.Drawing.Point(331, 206)
        Me.CheckBox25.Name = "CheckBox25"
        Me.CheckBox25.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox25.TabIndex = 92
        Me.CheckBox25.Tag = " "
        Me.CheckBox25.Text = " "
        Me.CheckBox25.UseVisualStyleBackColor = True
        '
        'CheckBox10
        '
        Me.CheckBox10.AccessibleDescription = "1"
        Me.CheckBox10.AccessibleName = "1"
        Me.CheckBox10.AutoSize = True
        Me.CheckBox10.Location = New System.Drawing.Point(22, 229)
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox10.TabIndex = 91
        Me.CheckBox10.Tag = " "
        Me.CheckBox10.Text = " "
        Me.CheckBox10.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.GroupBox2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 40)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(865, 526)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Tag = "3"
        Me.TabPage2.Text = "TabPage2"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.CheckBox33)
        Me.GroupBox2.Controls.Add(Me.CheckBox34)
        Me.GroupBox2.Controls.Add(Me.CheckBox35)
        Me.GroupBox2.Controls.Add(Me.CheckBox36)
        Me.GroupBox2.Controls.Add(Me.CheckBox37)
        Me.GroupBox2.Controls.Add(Me.CheckBox38)
        Me.GroupBox2.Controls.Add(Me.CheckBox39)
        Me.GroupBox2.Controls.Add(Me.CheckBox40)
        Me.GroupBox2.Controls.Add(Me.CheckBox41)
        Me.GroupBox2.Controls.Add(Me.CheckBox42)
        Me.GroupBox2.Controls.Add(Me.CheckBox43)
        Me.GroupBox2.Controls.Add(Me.CheckBox44)
        Me.GroupBox2.Controls.Add(Me.CheckBox45)
        Me.GroupBox2.Controls.Add(Me.CheckBox46)
        Me.GroupBox2.Controls.Add(Me.CheckBox47)
        Me.GroupBox2.Controls.Add(Me.CheckBox48)
        Me.GroupBox2.Controls.Add(Me.CheckBox49)
        Me.GroupBox2.Controls.Add(Me.CheckBox50)
        Me.GroupBox2.Controls.Add(Me.CheckBox51)
        Me.GroupBox2.Controls.Add(Me.CheckBox52)
        Me.GroupBox2.Controls.Add(Me.CheckBox53)
        Me.GroupBox2.Controls.Add(Me.CheckBox54)
        Me.GroupBox2.Controls.Add(Me.CheckBox55)
        Me.GroupBox2.Controls.Add(Me.CheckBox56)
        Me.GroupBox2.Controls.Add(Me.CheckBox57)
        Me.GroupBox2.Controls.Add(Me.CheckBox58)
        Me.GroupBox2.Controls.Add(Me.CheckBox59)
        Me.GroupBox2.Controls.Add(Me.CheckBox60)
        Me.GroupBox2.Controls.Add(Me.CheckBox61)
        Me.GroupBox2.Controls.Add(Me.CheckBox62)
        Me.GroupBox2.Controls.Add(Me.CheckBox63)
        Me.GroupBox2.Controls.Add(Me.CheckBox64)
        Me.GroupBox2.Location = New System.Drawing.Point(67, 45)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(643, 399)
        Me.GroupBox2.TabIndex = 109
        Me.GroupBox2.TabStop = False
        '
        'CheckBox33
        '
        Me.CheckBox33.AccessibleDescription = "4"
        Me.CheckBox33.AccessibleName = "0"
        Me.CheckBox33.AutoSize = True
        Me.CheckBox33.Location = New System.Drawing.Point(22, 22)
        Me.CheckBox33.Name = "CheckBox33"
        Me.CheckBox33.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox33.TabIndex = 100
        Me.CheckBox33.Tag = " "
        Me.CheckBox33.Text = " "
        Me.CheckBox33.UseVisualStyleBackColor = True
        '
        'CheckBox34
        '
        Me.CheckBox34.AccessibleDescription = "7"
        Me.CheckBox34.AccessibleName = "6"
        Me.CheckBox34.AutoSize = True
        Me.CheckBox34.Location = New System.Drawing.Point(331, 344)
        Me.CheckBox34.Name = "CheckBox34"
        Me.CheckBox34.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox34.TabIndex = 107
        Me.CheckBox34.Tag = " "
        Me.CheckBox34.Text = " "
        Me.CheckBox34.UseVisualStyleBackColor = True
        '
        'CheckBox35
        '
        Me.CheckBox35.AccessibleDescription = "5"
        Me.CheckBox35.AccessibleName = "0"
        Me.CheckBox35.AutoSize = True
        Me.CheckBox35.Location = New System.Drawing.Point(22, 206)
        Me.CheckBox35.Name = "CheckBox35"
        Me.CheckBox35.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox35.TabIndex = 76
        Me.CheckBox35.Tag = " "
        Me.CheckBox35.Text = " "
        Me.CheckBox35.UseVisualStyleBackColor = True
        '
        'CheckBox36
        '
        Me.CheckBox36.AccessibleDescription = "7"
        Me.CheckBox36.AccessibleName = "7"
        Me.CheckBox36.AutoSize = True
        Me.CheckBox36.Location = New System.Drawing.Point(331, 367)
        Me.CheckBox36.Name = "CheckBox36"
        Me.CheckBox36.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox36.TabIndex = 106
        Me.CheckBox36.Tag = " "
        Me.CheckBox36.Text = " "
        Me.CheckBox36.UseVisualStyleBackColor = True
        '
        'CheckBox37
        '
        Me.CheckBox37.AccessibleDescription = "4"
        Me.CheckBox37.AccessibleName = "7"
        Me.CheckBox37.AutoSize = True
        Me.CheckBox37.Location = New System.Drawing.Point(22, 183)
        Me.CheckBox37.Name = "CheckBox37"
        Me.CheckBox37.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox37.TabIndex = 77
        Me.CheckBox37.Tag = " "
        Me.CheckBox37.Text = " "
        Me.CheckBox37.UseVisualStyleBackColor = True
        '
        'CheckBox38
        '
        Me.CheckBox38.AccessibleDescription = "7"
        Me.CheckBox38.AccessibleName = "5"
        Me.CheckBox38.AutoSize = True
        Me.CheckBox38.Location = New System.Drawing.Point(331, 321)
        Me.CheckBox38.Name = "CheckBox38"
        Me.CheckBox38.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox38.TabIndex = 105
        Me.CheckBox38.Tag = " "
        Me.CheckBox38.Text = " "
        Me.CheckBox38.UseVisualStyleBackColor = True
        '
        'CheckBox39
        '
        Me.CheckBox39.AccessibleDescription = "4"
        Me.CheckBox39.AccessibleName = "6"
        Me.CheckBox39.AutoSize = True
        Me.CheckBox39.Location = New System.Drawing.Point(22, 160)
        Me.CheckBox39.Name = "CheckBox39"
        Me.CheckBox39.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox39.TabIndex = 78
        Me.CheckBox39.Tag = " "
        Me.CheckBox39.Text = " "
        Me.CheckBox39.UseVisualStyleBackColor = True
        '
        'CheckBox40
        '
        Me.CheckBox40.AccessibleDescription = "7"
        Me.CheckBox40.AccessibleName = "1"
        Me.CheckBox40.AutoSize = True
        Me.CheckBox40.Location = New System.Drawing.Point(331, 229)
        Me.CheckBox40.Name = "CheckBox40"
        Me.CheckBox40.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox40.TabIndex = 104
        Me.CheckBox40.Tag = " "
        Me.CheckBox40.Text = " "
        Me.CheckBox40.UseVisualStyleBackColor = True
        '
        'CheckBox41
        '
        Me.CheckBox41.AccessibleDescription = "4"
        Me.CheckBox41.AccessibleName = "5"
        Me.CheckBox41.AutoSize = True
        Me.CheckBox41.Location = New System.Drawing.Point(22, 137)
        Me.CheckBox41.Name = "CheckBox41"
        Me.CheckBox41.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox41.TabIndex = 79
        Me.CheckBox41.Tag = " "
        Me.CheckBox41.Text = " "
        Me.CheckBox41.UseVisualStyleBackColor = True
        '
        'CheckBox42
        '
        Me.CheckBox42.AccessibleDescription = "7"
        Me.CheckBox42.AccessibleName = "2"
        Me.CheckBox42.AutoSize = True
        Me.CheckBox42.Location = New System.Drawing.Point(331, 252)
        Me.CheckBox42.Name = "CheckBox42"
        Me.CheckBox42.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox42.TabIndex = 103
        Me.CheckBox42.Tag = " "
        Me.CheckBox42.Text = " "
        Me.CheckBox42.UseVisualStyleBackColor = True
        '
        'CheckBox43
        '
        Me.CheckBox43.AccessibleDescription = "4"
        Me.CheckBox43.AccessibleName = "4"
        Me.CheckBox43.AutoSize = True
        Me.CheckBox43.Location = New System.Drawing.Point(22, 114)
        Me.CheckBox43.Name = "CheckBox43"
        Me.CheckBox43.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox43.TabIndex = 80
        Me.CheckBox43.Tag = " "
        Me.CheckBox43.Text = " "
        Me.CheckBox43.UseVisualStyleBackColor = True
        '
        'CheckBox44
        '
        Me.CheckBox44.AccessibleDescription = "7"
        Me.CheckBox44.AccessibleName = "3"
        Me.CheckBox44.AutoSize = True
        Me.CheckBox44.Location = New System.Drawing.Point(331, 275)
        Me.CheckBox44.Name = "CheckBox44"
        Me.CheckBox44.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox44.TabIndex = 102
        Me.CheckBox44.Tag = " "
        Me.CheckBox44.Text = " "
        Me.CheckBox44.UseVisualStyleBackColor = True
        '
        'CheckBox45
        '
        Me.CheckBox45.AccessibleDescription = "4"
        Me.CheckBox45.AccessibleName = "3"
        Me.CheckBox45.AutoSize = True
        Me.CheckBox45.Location = New System.Drawing.Point(22, 91)
        Me.CheckBox45.Name = "CheckBox45"
        Me.CheckBox45.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox45.TabIndex = 81
        Me.CheckBox45.Tag = " "
        Me.CheckBox45.Text = " "
        Me.CheckBox45.UseVisualStyleBackColor = True
        '
        'CheckBox46
        '
        Me.CheckBox46.AccessibleDescription = "7"
        Me.CheckBox46.AccessibleName = "4"
        Me.CheckBox46.AutoSize = True
        Me.CheckBox46.Location = New System.Drawing.Point(331, 298)
        Me.CheckBox46.Name = "CheckBox46"
        Me.CheckBox46.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox46.TabIndex = 101
        Me.CheckBox46.Tag = " "
        Me.CheckBox46.Text = " "
        Me.CheckBox46.UseVisualStyleBackColor = True
        '
        'CheckBox47
        '
        Me.CheckBox47.AccessibleDescription = "4"
        Me.CheckBox47.AccessibleName = "2"
        Me.CheckBox47.AutoSize = True
        Me.CheckBox47.Location = New System.Drawing.Point(22, 68)
        Me.CheckBox47.Name = "CheckBox47"
        Me.CheckBox47.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox47.TabIndex = 82
        Me.CheckBox47.Tag = " "
        Me.CheckBox47.Text = " "
        Me.CheckBox47.UseVisualStyleBackColor = True
        '
        'CheckBox48
        '
        Me.CheckBox48.AccessibleDescription = "4"
        Me.CheckBox48.AccessibleName = "1"
        Me.CheckBox48.AutoSize = True
        Me.CheckBox48.Location = New System.Drawing.Point(22, 45)
        Me.CheckBox48.Name = "CheckBox48"
        Me.CheckBox48.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox48.TabIndex = 83
        Me.CheckBox48.Tag = " "
        Me.CheckBox48.Text = " "
        Me.CheckBox48.UseVisualStyleBackColor = True
        '
        'CheckBox49
        '
        Me.CheckBox49.AccessibleDescription = "6"
        Me.CheckBox49.AccessibleName = "1"
        Me.CheckBox49.AutoSize = True
        Me.CheckBox49.Location = New System.Drawing.Point(331, 45)
        Me.CheckBox49.Name = "CheckBox49"
        Me.CheckBox49.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox49.TabIndex = 99
        Me.CheckBox49.Tag = " "
        Me.CheckBox49.Text = " "
        Me.CheckBox49.UseVisualStyleBackColor = True
        '
        'CheckBox50
        '
        Me.CheckBox50.AccessibleDescription = "6"
        Me.CheckBox50.AccessibleName = "0"
        Me.CheckBox50.AutoSize = True
        Me.CheckBox50.Location = New System.Drawing.Point(331, 22)
        Me.CheckBox50.Name = "CheckBox50"
        Me.CheckBox50.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox50.TabIndex = 84
        Me.CheckBox50.Tag = " "
        Me.CheckBox50.Text = " "
        Me.CheckBox50.UseVisualStyleBackColor = True
        '
        'CheckBox51
        '
        Me.CheckBox51.AccessibleDescription = "6"
        Me.CheckBox51.AccessibleName = "2"
        Me.CheckBox51.AutoSize = True
        Me.CheckBox51.Location = New System.Drawing.Point(331, 68)
        Me.CheckBox51.Name = "CheckBox51"
        Me.CheckBox51.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox51.TabIndex = 98
        Me.CheckBox51.Tag = " "
        Me.CheckBox51.Text = " "
        Me.CheckBox51.UseVisualStyleBackColor = True
        '
        'CheckBox52
        '
        Me.CheckBox52.AccessibleDescription = "5"
        Me.CheckBox52.AccessibleName = "7"
        Me.CheckBox52.AutoSize = True
        Me.CheckBox52.Location = New System.Drawing.Point(22, 367)
        Me.CheckBox52.Name = "CheckBox52"
        Me.CheckBox52.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox52.TabIndex = 85
        Me.CheckBox52.Tag = " "
        Me.CheckBox52.Text = " "
        Me.CheckBox52.UseVisualStyleBackColor = True
        '
        'CheckBox53
        '
        Me.CheckBox53.AccessibleDescription = "6"
        Me.CheckBox53.AccessibleName = "3"
        Me.CheckBox53.AutoSize = True
        Me.CheckBox53.Location = New System.Drawing.Point(331, 91)
        Me.CheckBox53.Name = "CheckBox53"
        Me.CheckBox53.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox53.TabIndex = 97
        Me.CheckBox53.Tag = " "
        Me.CheckBox53.Text = " "
        Me.CheckBox53.UseVisualStyleBackColor = True
        '
        'CheckBox54
        '
        Me.CheckBox54.AccessibleDescription = "5"
        Me.CheckBox54.AccessibleName = "6"
        Me.CheckBox54.AutoSize = True
        Me.CheckBox54.Location = New System.Drawing.Point(22, 344)
        Me.CheckBox54.Name = "CheckBox54"
        Me.CheckBox54.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox54.TabIndex = 86
        Me.CheckBox54.Tag = " "
        Me.CheckBox54.Text = " "
        Me.CheckBox54.UseVisualStyleBackColor = True
        '
        'CheckBox55
        '
        Me.CheckBox55.AccessibleDescription = "6"
        Me.CheckBox55.AccessibleName = "4"
        Me.CheckBox55.AutoSize = True
        Me.CheckBox55.Location = New System.Drawing.Point(331, 114)
        Me.CheckBox55.Name = "CheckBox55"
        Me.CheckBox55.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox55.TabIndex = 96
        Me.CheckBox55.Tag = " "
        Me.CheckBox55.Text = " "
        Me.CheckBox55.UseVisualStyleBackColor = True
        '
        'CheckBox56
        '
        Me.CheckBox56.AccessibleDescription = "5"
        Me.CheckBox56.AccessibleName = "5"
        Me.CheckBox56.AutoSize = True
        Me.CheckBox56.Location = New System.Drawing.Point(22, 321)
        Me.CheckBox56.Name = "CheckBox56"
        Me.CheckBox56.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox56.TabIndex = 87
        Me.CheckBox56.Tag = " "
        Me.CheckBox56.Text = " "
        Me.CheckBox56.UseVisualStyleBackColor = True
        '
        'CheckBox57
        '
        Me.CheckBox57.AccessibleDescription = "6"
        Me.CheckBox57.AccessibleName = "5"
        Me.CheckBox57.AutoSize = True
        Me.CheckBox57.Location = New System.Drawing.Point(331, 137)
        Me.CheckBox57.Name = "CheckBox57"
        Me.CheckBox57.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox57.TabIndex = 95
        Me.CheckBox57.Tag = " "
        Me.CheckBox57.Text = " "
        Me.CheckBox57.UseVisualStyleBackColor = True
        '
        'CheckBox58
        '
        Me.CheckBox58.AccessibleDescription = "5"
        Me.CheckBox58.AccessibleName = "4"
        Me.CheckBox58.AutoSize = True
        Me.CheckBox58.Location = New System.Drawing.Point(22, 298)
        Me.CheckBox58.Name = "CheckBox58"
        Me.CheckBox58.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox58.TabIndex = 88
        Me.CheckBox58.Tag = " "
        Me.CheckBox58.Text = " "
        Me.CheckBox58.UseVisualStyleBackColor = True
        '
        'CheckBox59
        '
        Me.CheckBox59.AccessibleDescription = "6"
        Me.CheckBox59.AccessibleName = "6"
        Me.CheckBox59.AutoSize = True
        Me.CheckBox59.Location = New System.Drawing.Point(331, 160)
        Me.CheckBox59.Name = "CheckBox59"
        Me.CheckBox59.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox59.TabIndex = 94
        Me.CheckBox59.Tag = " "
        Me.CheckBox59.Text = " "
        Me.CheckBox59.UseVisualStyleBackColor = True
        '
        'CheckBox60
        '
        Me.CheckBox60.AccessibleDescription = "5"
        Me.CheckBox60.AccessibleName = "3"
        Me.CheckBox60.AutoSize = True
        Me.CheckBox60.Location = New System.Drawing.Point(22, 275)
        Me.CheckBox60.Name = "CheckBox60"
        Me.CheckBox60.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox60.TabIndex = 89
        Me.CheckBox60.Tag = " "
        Me.CheckBox60.Text = " "
        Me.CheckBox60.UseVisualStyleBackColor = True
        '
        'CheckBox61
        '
        Me.CheckBox61.AccessibleDescription = "6"
        Me.CheckBox61.AccessibleName = "7"
        Me.CheckBox61.AutoSize = True
        Me.CheckBox61.Location = New System.Drawing.Point(331, 183)
        Me.CheckBox61.Name = "CheckBox61"
        Me.CheckBox61.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox61.TabIndex = 93
        Me.CheckBox61.Tag = " "
        Me.CheckBox61.Text = " "
        Me.CheckBox61.UseVisualStyleBackColor = True
        '
        'CheckBox62
        '
        Me.CheckBox62.AccessibleDescription = "5"
        Me.CheckBox62.AccessibleName = "2"
        Me.CheckBox62.AutoSize = True
        Me.CheckBox62.Location = New System.Drawing.Point(22, 252)
        Me.CheckBox62.Name = "CheckBox62"
        Me.CheckBox62.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox62.TabIndex = 90
        Me.CheckBox62.Tag = " "
        Me.CheckBox62.Text = " "
        Me.CheckBox62.UseVisualStyleBackColor = True
        '
        'CheckBox63
        '
        Me.CheckBox63.AccessibleDescription = "7"
        Me.CheckBox63.AccessibleName = "0"
        Me.CheckBox63.AutoSize = True
        Me.CheckBox63.Location = New System.Drawing.Point(331, 206)
        Me.CheckBox63.Name = "CheckBox63"
        Me.CheckBox63.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox63.TabIndex = 92
        Me.CheckBox63.Tag = " "
        Me.CheckBox63.Text = " "
        Me.CheckBox63.UseVisualStyleBackColor = True
        '
        'CheckBox64
        '
        Me.CheckBox64.AccessibleDescription = "5"
        Me.CheckBox64.AccessibleName = "1"
        Me.CheckBox64.AutoSize = True
        Me.CheckBox64.Location = New System.Drawing.Point(22, 229)
        Me.CheckBox64.Name = "CheckBox64"
        Me.CheckBox64.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox64.TabIndex = 91
        Me.CheckBox64.Tag = " "
        Me.CheckBox64.Text = " "
        Me.CheckBox64.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.GroupBox3)
        Me.TabPage3.Location = New System.Drawing.Point(4, 40)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(865, 526)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Tag = "4"
        Me.TabPage3.Text = "TabPage3"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.CheckBox65)
        Me.GroupBox3.Controls.Add(Me.CheckBox66)
        Me.GroupBox3.Controls.Add(Me.CheckBox67)
        Me.GroupBox3.Controls.Add(Me.CheckBox68)
        Me.GroupBox3.Controls.Add(Me.CheckBox69)
        Me.GroupBox3.Controls.Add(Me.CheckBox70)
        Me.GroupBox3.Controls.Add(Me.CheckBox71)
        Me.GroupBox3.Controls.Add(Me.CheckBox72)
        Me.GroupBox3.Controls.Add(Me.CheckBox73)
        Me.GroupBox3.Controls.Add(Me.CheckBox74)
        Me.GroupBox3.Controls.Add(Me.CheckBox75)
        Me.GroupBox3.Controls.Add(Me.CheckBox76)
        Me.GroupBox3.Controls.Add(Me.CheckBox77)
        Me.GroupBox3.Controls.Add(Me.CheckBox78)
        Me.GroupBox3.Controls.Add(Me.CheckBox79)
        Me.GroupBox3.Controls.Add(Me.CheckBox80)
        Me.GroupBox3.Controls.Add(Me.CheckBox81)
        Me.GroupBox3.Controls.Add(Me.CheckBox82)
        Me.GroupBox3.Controls.Add(Me.CheckBox83)
        Me.GroupBox3.Controls.Add(Me.CheckBox84)
        Me.GroupBox3.Controls.Add(Me.CheckBox85)
        Me.GroupBox3.Controls.Add(Me.CheckBox86)
        Me.GroupBox3.Controls.Add(Me.CheckBox87)
        Me.GroupBox3.Controls.Add(Me.CheckBox88)
        Me.GroupBox3.Controls.Add(Me.CheckBox89)
        Me.GroupBox3.Controls.Add(Me.CheckBox90)
        Me.GroupBox3.Controls.Add(Me.CheckBox91)
        Me.GroupBox3.Controls.Add(Me.CheckBox92)
        Me.GroupBox3.Controls.Add(Me.CheckBox93)
        Me.GroupBox3.Controls.Add(Me.CheckBox94)
        Me.GroupBox3.Controls.Add(Me.CheckBox95)
        Me.GroupBox3.Controls.Add(Me.CheckBox96)
        Me.GroupBox3.Location = New System.Drawing.Point(66, 55)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(643, 399)
        Me.GroupBox3.TabIndex = 110
        Me.GroupBox3.TabStop = False
        '
        'CheckBox65
        '
        Me.CheckBox65.AccessibleDescription = "8"
        Me.CheckBox65.AccessibleName = "0"
        Me.CheckBox65.AutoSize = True
        Me.CheckBox65.Location = New System.Drawing.Point(22, 22)
        Me.CheckBox65.Name = "CheckBox65"
        Me.CheckBox65.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox65.TabIndex = 100
        Me.CheckBox65.Tag = " "
        Me.CheckBox65.UseVisualStyleBackColor = True
        '
        'CheckBox66
        '
        Me.CheckBox66.AccessibleDescription = "11"
        Me.CheckBox66.AccessibleName = "6"
        Me.CheckBox66.AutoSize = True
        Me.CheckBox66.Location = New System.Drawing.Point(331, 344)
        Me.CheckBox66.Name = "CheckBox66"
        Me.CheckBox66.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox66.TabIndex = 107
        Me.CheckBox66.Tag = " "
        Me.CheckBox66.UseVisualStyleBackColor = True
        '
        'CheckBox67
        '
        Me.CheckBox67.AccessibleDescription = "9"
        Me.CheckBox67.AccessibleName = "0"
        Me.CheckBox67.AutoSize = True
        Me.CheckBox67.Location = New System.Drawing.Point(22, 206)
        Me.CheckBox67.Name = "CheckBox67"
        Me.CheckBox67.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox67.TabIndex = 76
        Me.CheckBox67.Tag = " "
        Me.CheckBox67.UseVisualStyleBackColor = True
        '
        'CheckBox68
        '
        Me.CheckBox68.AccessibleDescription = "11"
        Me.CheckBox68.AccessibleName = "7"
        Me.CheckBox68.AutoSize = True
        Me.CheckBox68.Location = New System.Drawing.Point(331, 367)
        Me.CheckBox68.Name = "CheckBox68"
        Me.CheckBox68.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox68.TabIndex = 106
        Me.CheckBox68.Tag = " "
        Me.CheckBox68.UseVisualStyleBackColor = True
        '
        'CheckBox69
        '
        Me.CheckBox69.AccessibleDescription = "8"
        Me.CheckBox69.AccessibleName = "7"
        Me.CheckBox69.AutoSize = True
        Me.CheckBox69.Location = New System.Drawing.Point(22, 183)
        Me.CheckBox69.Name = "CheckBox69"
        Me.CheckBox69.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox69.TabIndex = 77
        Me.CheckBox69.Tag = " "
        Me.CheckBox69.UseVisualStyleBackColor = True
        '
        'CheckBox70
        '
        Me.CheckBox70.AccessibleDescription = "11"
        Me.CheckBox70.AccessibleName = "5"
        Me.CheckBox70.AutoSize = True
        Me.CheckBox70.Location = New System.Drawing.Point(331, 321)
        Me.CheckBox70.Name = "CheckBox70"
        Me.CheckBox70.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox70.TabIndex = 105
        Me.CheckBox70.Tag = " "
        Me.CheckBox70.UseVisualStyleBackColor = True
        '
        'CheckBox71
        '
        Me.CheckBox71.AccessibleDescription = "8"
        Me.CheckBox71.AccessibleName = "6"
        Me.CheckBox71.AutoSize = True
        Me.CheckBox71.Location = New System.Drawing.Point(22, 160)
        Me.CheckBox71.Name = "CheckBox71"
        Me.CheckBox71.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox71.TabIndex = 78
        Me.CheckBox71.Tag = " "
        Me.CheckBox71.UseVisualStyleBackColor = True
        '
        'CheckBox72
        '
        Me.CheckBox72.AccessibleDescription = "11"
        Me.CheckBox72.AccessibleName = "1"
        Me.CheckBox72.AutoSize = True
        Me.CheckBox72.Location = New System.Drawing.Point(331, 229)
        Me.CheckBox72.Name = "CheckBox72"
        Me.CheckBox72.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox72.TabIndex = 104
        Me.CheckBox72.Tag = " "
        Me.CheckBox72.UseVisualStyleBackColor = True
        '
        'CheckBox73
        '
        Me.CheckBox73.AccessibleDescription = "8"
        Me.CheckBox73.AccessibleName = "5"
        Me.CheckBox73.AutoSize = True
        Me.CheckBox73.Location = New System.Drawing.Point(22, 137)
        Me.CheckBox73.Name = "CheckBox73"
        Me.CheckBox73.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox73.TabIndex = 79
        Me.CheckBox73.Tag = " "
        Me.CheckBox73.UseVisualStyleBackColor = True
        '
        'CheckBox74
        '
        Me.CheckBox74.AccessibleDescription = "11"
        Me.CheckBox74.AccessibleName = "2"
        Me.CheckBox74.AutoSize = True
        Me.CheckBox74.Location = New System.Drawing.Point(331, 252)
        Me.CheckBox74.Name = "CheckBox74"
        Me.CheckBox74.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox74.TabIndex = 103
        Me.CheckBox74.Tag = " "
        Me.CheckBox74.UseVisualStyleBackColor = True
        '
        'CheckBox75
        '
        Me.CheckBox75.AccessibleDescription = "8"
        Me.CheckBox75.AccessibleName = "4"
        Me.CheckBox75.AutoSize = True
        Me.CheckBox75.Location = New System.Drawing.Point(22, 114)
        Me.CheckBox75.Name = "CheckBox75"
        Me.CheckBox75.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox75.TabIndex = 80
        Me.CheckBox75.Tag = " "
        Me.CheckBox75.UseVisualStyleBackColor = True
        '
        'CheckBox76
        '
        Me.CheckBox76.AccessibleDescription = "11"
        Me.CheckBox76.AccessibleName = "3"
        Me.CheckBox76.AutoSize = True
        Me.CheckBox76.Location = New System.Drawing.Point(331, 275)
        Me.CheckBox76.Name = "CheckBox76"
        Me.CheckBox76.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox76.TabIndex = 102
        Me.CheckBox76.Tag = " "
        Me.CheckBox76.UseVisualStyleBackColor = True
        '
        'CheckBox77
        '
        Me.CheckBox77.AccessibleDescription = "8"
        Me.CheckBox77.AccessibleName = "3"
        Me.CheckBox77.AutoSize = True
        Me.CheckBox77.Location = New System.Drawing.Point(22, 91)
        Me.CheckBox77.Name = "CheckBox77"
        Me.CheckBox77.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox77.TabIndex = 81
        Me.CheckBox77.Tag = " "
        Me.CheckBox77.UseVisualStyleBackColor = True
        '
        'CheckBox78
        '
        Me.CheckBox78.AccessibleDescription = "11"
        Me.CheckBox78.AccessibleName = "4"
        Me.CheckBox78.AutoSize = True
        Me.CheckBox78.Location = New System.Drawing.Point(331, 298)
        Me.CheckBox78.Name = "CheckBox78"
        Me.CheckBox78.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox78.TabIndex = 101
        Me.CheckBox78.Tag = " "
        Me.CheckBox78.UseVisualStyleBackColor = True
        '
        'CheckBox79
        '
        Me.CheckBox79.AccessibleDescription = "8"
        Me.CheckBox79.AccessibleName = "2"
        Me.CheckBox79.AutoSize = True
        Me.CheckBox79.Location = New System.Drawing.Point(22, 68)
        Me.CheckBox79.Name = "CheckBox79"
        Me.CheckBox79.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox79.TabIndex = 82
        Me.CheckBox79.Tag = " "
        Me.CheckBox79.UseVisualStyleBackColor = True
        '
        'CheckBox80
        '
        Me.CheckBox80.AccessibleDescription = "8"
        Me.CheckBox80.AccessibleName = "1"
        Me.CheckBox80.AutoSize = True
        Me.CheckBox80.Location = New System.Drawing.Point(22, 45)
        Me.CheckBox80.Name = "CheckBox80"
        Me.CheckBox80.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox80.TabIndex = 83
        Me.CheckBox80.Tag = " "
        Me.CheckBox80.UseVisualStyleBackColor = True
        '
        'CheckBox81
        '
        Me.CheckBox81.AccessibleDescription = "10"
        Me.CheckBox81.AccessibleName = "1"
        Me.CheckBox81.AutoSize = True
        Me.CheckBox81.Location = New System.Drawing.Point(331, 45)
        Me.CheckBox81.Name = "CheckBox81"
        Me.CheckBox81.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox81.TabIndex = 99
        Me.CheckBox81.Tag = " "
        Me.CheckBox81.UseVisualStyleBackColor = True
        '
        'CheckBox82
        '
        Me.CheckBox82.AccessibleDescription = "10"
        Me.CheckBox82.AccessibleName = "0"
        Me.CheckBox82.AutoSize = True
        Me.CheckBox82.Location = New System.Drawing.Point(331, 22)
        Me.CheckBox82.Name = "CheckBox82"
        Me.CheckBox82.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox82.TabIndex = 84
        Me.CheckBox82.Tag = " "
        Me.CheckBox82.UseVisualStyleBackColor = True
        '
        'CheckBox83
        '
        Me.CheckBox83.AccessibleDescription = "10"
        Me.CheckBox83.AccessibleName = "2"
        Me.CheckBox83.AutoSize = True
        Me.CheckBox83.Location = New System.Drawing.Point(331, 68)
        Me.CheckBox83.Name = "CheckBox83"
        Me.CheckBox83.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox83.TabIndex = 98
        Me.CheckBox83.Tag = " "
        Me.CheckBox83.UseVisualStyleBackColor = True
        '
        'CheckBox84
        '
        Me.CheckBox84.AccessibleDescription = "9"
        Me.CheckBox84.AccessibleName = "7"
        Me.CheckBox84.AutoSize = True
        Me.CheckBox84.Location = New System.Drawing.Point(22, 367)
        Me.CheckBox84.Name = "CheckBox84"
        Me.CheckBox84.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox84.TabIndex = 85
        Me.CheckBox84.Tag = " "
        Me.CheckBox84.UseVisualStyleBackColor = True
        '
        'CheckBox85
        '
        Me.CheckBox85.AccessibleDescription = "10"
        Me.CheckBox85.AccessibleName = "3"
        Me.CheckBox85.AutoSize = True
        Me.CheckBox85.Location = New System.Drawing.Point(331, 91)
        Me.CheckBox85.Name = "CheckBox85"
        Me.CheckBox85.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox85.TabIndex = 97
        Me.CheckBox85.Tag = " "
        Me.CheckBox85.UseVisualStyleBackColor = True
        '
        'CheckBox86
        '
        Me.CheckBox86.AccessibleDescription = "9"
        Me.CheckBox86.AccessibleName = "6"
        Me.CheckBox86.AutoSize = True
        Me.CheckBox86.Location = New System.Drawing.Point(22, 344)
        Me.CheckBox86.Name = "CheckBox86"
        Me.CheckBox86.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox86.TabIndex = 86
        Me.CheckBox86.Tag = " "
        Me.CheckBox86.UseVisualStyleBackColor = True
        '
        'CheckBox87
        '
        Me.CheckBox87.AccessibleDescription = "10"
        Me.CheckBox87.AccessibleName = "4"
        Me.CheckBox87.AutoSize = True
        Me.CheckBox87.Location = New System.Drawing.Point(331, 114)
        Me.CheckBox87.Name = "CheckBox87"
        Me.CheckBox87.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox87.TabIndex = 96
        Me.CheckBox87.Tag = " "
        Me.CheckBox87.UseVisualStyleBackColor = True
        '
        'CheckBox88
        '
        Me.CheckBox88.AccessibleDescription = "9"
        Me.CheckBox88.AccessibleName = "5"
        Me.CheckBox88.AutoSize = True
        Me.CheckBox88.Location = New System.Drawing.Point(22, 321)
        Me.CheckBox88.Name = "CheckBox88"
        Me.CheckBox88.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox88.TabIndex = 87
        Me.CheckBox88.Tag = " "
        Me.CheckBox88.UseVisualStyleBackColor = True
        '
        'CheckBox89
        '
        Me.CheckBox89.AccessibleDescription = "10"
        Me.CheckBox89.AccessibleName = "5"
        Me.CheckBox89.AutoSize = True
        Me.CheckBox89.Location = New System.Drawing.Point(331, 137)
        Me.CheckBox89.Name = "CheckBox89"
        Me.CheckBox89.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox89.TabIndex = 95
        Me.CheckBox89.Tag = " "
        Me.CheckBox89.UseVisualStyleBackColor = True
        '
        'CheckBox90
        '
        Me.CheckBox90.AccessibleDescription = "9"
        Me.CheckBox90.AccessibleName = "4"
        Me.CheckBox90.AutoSize = True
        Me.CheckBox90.Location = New System.Drawing.Point(22, 298)
        Me.CheckBox90.Name = "CheckBox90"
        Me.CheckBox90.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox90.TabIndex = 88
        Me.CheckBox90.Tag = " "
        Me.CheckBox90.UseVisualStyleBackColor = True
        '
        'CheckBox91
        '
        Me.CheckBox91.AccessibleDescription = "10"
        Me.CheckBox91.AccessibleName = "6"
        Me.CheckBox91.AutoSize = True
        Me.CheckBox91.Location = New System.Drawing.Point(331, 160)
        Me.CheckBox91.Name = "CheckBox91"
        Me.CheckBox91.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox91.TabIndex = 94
        Me.CheckBox91.Tag = " "
        Me.CheckBox91.UseVisualStyleBackColor = True
        '
        'CheckBox92
        '
        Me.CheckBox92.AccessibleDescription = "9"
        Me.CheckBox92.AccessibleName = "3"
        Me.CheckBox92.AutoSize = True
        Me.CheckBox92.Location = New System.Drawing.Point(22, 275)
        Me.CheckBox92.Name = "CheckBox92"
        Me.CheckBox92.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox92.TabIndex = 89
        Me.CheckBox92.Tag = " "
        Me.CheckBox92.UseVisualStyleBackColor = True
        '
        'CheckBox93
        '
        Me.CheckBox93.AccessibleDescription = "10"
        Me.CheckBox93.AccessibleName = "7"
        Me.CheckBox93.AutoSize = True
        Me.CheckBox93.Location = New System.Drawing.Point(331, 183)
        Me.CheckBox93.Name = "CheckBox93"
        Me.CheckBox93.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox93.TabIndex = 93
        Me.CheckBox93.Tag = " "
        Me.CheckBox93.UseVisualStyleBackColor = True
        '
        'CheckBox94
        '
        Me.CheckBox94.AccessibleDescription = "9"
        Me.CheckBox94.AccessibleName = "2"
        Me.CheckBox94.AutoSize = True
        Me.CheckBox94.Location = New System.Drawing.Point(22, 252)
        Me.CheckBox94.Name = "CheckBox94"
        Me.CheckBox94.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox94.TabIndex = 90
        Me.CheckBox94.Tag = " "
        Me.CheckBox94.UseVisualStyleBackColor = True
        '
        'CheckBox95
        '
        Me.CheckBox95.AccessibleDescription = "11"
        Me.CheckBox95.AccessibleName = "0"
        Me.CheckBox95.AutoSize = True
        Me.CheckBox95.Location = New System.Drawing.Point(331, 206)
        Me.CheckBox95.Name = "CheckBox95"
        Me.CheckBox95.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox95.TabIndex = 92
        Me.CheckBox95.Tag = " "
        Me.CheckBox95.UseVisualStyleBackColor = True
        '
        'CheckBox96
        '
        Me.CheckBox96.AccessibleDescription = "9"
        Me.CheckBox96.AccessibleName = "1"
        Me.CheckBox96.AutoSize = True
        Me.CheckBox96.Location = New System.Drawing.Point(22, 229)
        Me.CheckBox96.Name = "CheckBox96"
        Me.CheckBox96.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox96.TabIndex = 91
        Me.CheckBox96.Tag = " "
        Me.CheckBox96.UseVisualStyleBackColor = True
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.GroupBox4)
        Me.TabPage4.Location = New System.Drawing.Point(4, 40)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(865, 526)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Tag = "5"
        Me.TabPage4.Text = "TabPage4"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.CheckBox97)
        Me.GroupBox4.Controls.Add(Me.CheckBox98)
        Me.GroupBox4.Controls.Add(Me.CheckBox99)
        Me.GroupBox4.Controls.Add(Me.CheckBox100)
        Me.GroupBox4.Controls.Add(Me.CheckBox101)
        Me.GroupBox4.Controls.Add(Me.CheckBox102)
        Me.GroupBox4.Controls.Add(Me.CheckBox103)
        Me.GroupBox4.Controls.Add(Me.CheckBox104)
        Me.GroupBox4.Controls.Add(Me.CheckBox105)
        Me.GroupBox4.Controls.Add(Me.CheckBox106)
        Me.GroupBox4.Controls.Add(Me.CheckBox107)
        Me.GroupBox4.Controls.Add(Me.CheckBox108)
        Me.GroupBox4.Controls.Add(Me.CheckBox109)
        Me.GroupBox4.Controls.Add(Me.CheckBox110)
        Me.GroupBox4.Controls.Add(Me.CheckBox111)
        Me.GroupBox4.Controls.Add(Me.CheckBox112)
        Me.GroupBox4.Controls.Add(Me.CheckBox113)
        Me.GroupBox4.Controls.Add(Me.CheckBox114)
        Me.GroupBox4.Controls.Add(Me.CheckBox115)
        Me.GroupBox4.Controls.Add(Me.CheckBox116)
        Me.GroupBox4.Controls.Add(Me.CheckBox117)
        Me.GroupBox4.Controls.Add(Me.CheckBox118)
        Me.GroupBox4.Controls.Add(Me.CheckBox119)
        Me.GroupBox4.Controls.Add(Me.CheckBox120)
        Me.GroupBox4.Controls.Add(Me.CheckBox121)
        Me.GroupBox4.Controls.Add(Me.CheckBox122)
        Me.GroupBox4.Controls.Add(Me.CheckBox123)
        Me.GroupBox4.Controls.Add(Me.CheckBox124)
        Me.GroupBox4.Controls.Add(Me.CheckBox125)
        Me.GroupBox4.Controls.Add(Me.CheckBox126)
        Me.GroupBox4.Controls.Add(Me.CheckBox127)
        Me.GroupBox4.Controls.Add(Me.CheckBox128)
        Me.GroupBox4.Location = New System.Drawing.Point(66, 55)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(643, 399)
        Me.GroupBox4.TabIndex = 111
        Me.GroupBox4.TabStop = False
        '
        'CheckBox97
        '
        Me.CheckBox97.AccessibleDescription = "12"
        Me.CheckBox97.AccessibleName = "0"
        Me.CheckBox97.AutoSize = True
        Me.CheckBox97.Location = New System.Drawing.Point(22, 22)
        Me.CheckBox97.Name = "CheckBox97"
        Me.CheckBox97.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox97.TabIndex = 100
        Me.CheckBox97.Tag = " "
        Me.CheckBox97.Text = " "
        Me.CheckBox97.UseVisualStyleBackColor = True
        '
        'CheckBox98
        '
        Me.CheckBox98.AccessibleDescription = "15"
        Me.CheckBox98.AccessibleName = "6"
        Me.CheckBox98.AutoSize = True
        Me.CheckBox98.Location = New System.Drawing.Point(331, 344)
        Me.CheckBox98.Name = "CheckBox98"
        Me.CheckBox98.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox98.TabIndex = 107
        Me.CheckBox98.Tag = " "
        Me.CheckBox98.Text = " "
        Me.CheckBox98.UseVisualStyleBackColor = True
        '
        'CheckBox99
        '
        Me.CheckBox99.AccessibleDescription = "13"
        Me.CheckBox99.AccessibleName = "0"
        Me.CheckBox99.AutoSize = True
        Me.CheckBox99.Location = New System.Drawing.Point(22, 206)
        Me.CheckBox99.Name = "CheckBox99"
        Me.CheckBox99.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox99.TabIndex = 76
        Me.CheckBox99.Tag = " "
        Me.CheckBox99.Text = " "
        Me.CheckBox99.UseVisualStyleBackColor = True
        '
        'CheckBox100
        '
        Me.CheckBox100.AccessibleDescription = "15"
        Me.CheckBox100.AccessibleName = "7"
        Me.CheckBox100.AutoSize = True
        Me.CheckBox100.Location = New System.Drawing.Point(331, 367)
        Me.CheckBox100.Name = "CheckBox100"
        Me.CheckBox100.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox100.TabIndex = 106
        Me.CheckBox100.Tag = " "
        Me.CheckBox100.Text = " "

    End Sub
End Class
