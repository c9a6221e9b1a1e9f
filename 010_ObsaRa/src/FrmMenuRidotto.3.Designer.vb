Partial Class FrmMenuRidotto
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()

        Me.CheckBox100.UseVisualStyleBackColor = True
        '
        'CheckBox101
        '
        Me.CheckBox101.AccessibleDescription = "12"
        Me.CheckBox101.AccessibleName = "7"
        Me.CheckBox101.AutoSize = True
        Me.CheckBox101.Location = New System.Drawing.Point(22, 183)
        Me.CheckBox101.Name = "CheckBox101"
        Me.CheckBox101.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox101.TabIndex = 77
        Me.CheckBox101.Tag = " "
        Me.CheckBox101.Text = " "
        Me.CheckBox101.UseVisualStyleBackColor = True
        '
        'CheckBox102
        '
        Me.CheckBox102.AccessibleDescription = "15"
        Me.CheckBox102.AccessibleName = "5"
        Me.CheckBox102.AutoSize = True
        Me.CheckBox102.Location = New System.Drawing.Point(331, 321)
        Me.CheckBox102.Name = "CheckBox102"
        Me.CheckBox102.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox102.TabIndex = 105
        Me.CheckBox102.Tag = " "
        Me.CheckBox102.Text = " "
        Me.CheckBox102.UseVisualStyleBackColor = True
        '
        'CheckBox103
        '
        Me.CheckBox103.AccessibleDescription = "12"
        Me.CheckBox103.AccessibleName = "6"
        Me.CheckBox103.AutoSize = True
        Me.CheckBox103.Location = New System.Drawing.Point(22, 160)
        Me.CheckBox103.Name = "CheckBox103"
        Me.CheckBox103.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox103.TabIndex = 78
        Me.CheckBox103.Tag = " "
        Me.CheckBox103.Text = " "
        Me.CheckBox103.UseVisualStyleBackColor = True
        '
        'CheckBox104
        '
        Me.CheckBox104.AccessibleDescription = "15"
        Me.CheckBox104.AccessibleName = "1"
        Me.CheckBox104.AutoSize = True
        Me.CheckBox104.Location = New System.Drawing.Point(331, 229)
        Me.CheckBox104.Name = "CheckBox104"
        Me.CheckBox104.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox104.TabIndex = 104
        Me.CheckBox104.Tag = " "
        Me.CheckBox104.Text = " "
        Me.CheckBox104.UseVisualStyleBackColor = True
        '
        'CheckBox105
        '
        Me.CheckBox105.AccessibleDescription = "12"
        Me.CheckBox105.AccessibleName = "5"
        Me.CheckBox105.AutoSize = True
        Me.CheckBox105.Location = New System.Drawing.Point(22, 137)
        Me.CheckBox105.Name = "CheckBox105"
        Me.CheckBox105.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox105.TabIndex = 79
        Me.CheckBox105.Tag = " "
        Me.CheckBox105.Text = " "
        Me.CheckBox105.UseVisualStyleBackColor = True
        '
        'CheckBox106
        '
        Me.CheckBox106.AccessibleDescription = "15"
        Me.CheckBox106.AccessibleName = "2"
        Me.CheckBox106.AutoSize = True
        Me.CheckBox106.Location = New System.Drawing.Point(331, 252)
        Me.CheckBox106.Name = "CheckBox106"
        Me.CheckBox106.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox106.TabIndex = 103
        Me.CheckBox106.Tag = " "
        Me.CheckBox106.Text = " "
        Me.CheckBox106.UseVisualStyleBackColor = True
        '
        'CheckBox107
        '
        Me.CheckBox107.AccessibleDescription = "12"
        Me.CheckBox107.AccessibleName = "4"
        Me.CheckBox107.AutoSize = True
        Me.CheckBox107.Location = New System.Drawing.Point(22, 114)
        Me.CheckBox107.Name = "CheckBox107"
        Me.CheckBox107.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox107.TabIndex = 80
        Me.CheckBox107.Tag = " "
        Me.CheckBox107.Text = " "
        Me.CheckBox107.UseVisualStyleBackColor = True
        '
        'CheckBox108
        '
        Me.CheckBox108.AccessibleDescription = "15"
        Me.CheckBox108.AccessibleName = "3"
        Me.CheckBox108.AutoSize = True
        Me.CheckBox108.Location = New System.Drawing.Point(331, 275)
        Me.CheckBox108.Name = "CheckBox108"
        Me.CheckBox108.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox108.TabIndex = 102
        Me.CheckBox108.Tag = " "
        Me.CheckBox108.Text = " "
        Me.CheckBox108.UseVisualStyleBackColor = True
        '
        'CheckBox109
        '
        Me.CheckBox109.AccessibleDescription = "12"
        Me.CheckBox109.AccessibleName = "3"
        Me.CheckBox109.AutoSize = True
        Me.CheckBox109.Location = New System.Drawing.Point(22, 91)
        Me.CheckBox109.Name = "CheckBox109"
        Me.CheckBox109.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox109.TabIndex = 81
        Me.CheckBox109.Tag = " "
        Me.CheckBox109.Text = " "
        Me.CheckBox109.UseVisualStyleBackColor = True
        '
        'CheckBox110
        '
        Me.CheckBox110.AccessibleDescription = "15"
        Me.CheckBox110.AccessibleName = "4"
        Me.CheckBox110.AutoSize = True
        Me.CheckBox110.Location = New System.Drawing.Point(331, 298)
        Me.CheckBox110.Name = "CheckBox110"
        Me.CheckBox110.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox110.TabIndex = 101
        Me.CheckBox110.Tag = " "
        Me.CheckBox110.Text = " "
        Me.CheckBox110.UseVisualStyleBackColor = True
        '
        'CheckBox111
        '
        Me.CheckBox111.AccessibleDescription = "12"
        Me.CheckBox111.AccessibleName = "2"
        Me.CheckBox111.AutoSize = True
        Me.CheckBox111.Location = New System.Drawing.Point(22, 68)
        Me.CheckBox111.Name = "CheckBox111"
        Me.CheckBox111.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox111.TabIndex = 82
        Me.CheckBox111.Tag = " "
        Me.CheckBox111.Text = " "
        Me.CheckBox111.UseVisualStyleBackColor = True
        '
        'CheckBox112
        '
        Me.CheckBox112.AccessibleDescription = "12"
        Me.CheckBox112.AccessibleName = "1"
        Me.CheckBox112.AutoSize = True
        Me.CheckBox112.Location = New System.Drawing.Point(22, 45)
        Me.CheckBox112.Name = "CheckBox112"
        Me.CheckBox112.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox112.TabIndex = 83
        Me.CheckBox112.Tag = " "
        Me.CheckBox112.Text = " "
        Me.CheckBox112.UseVisualStyleBackColor = True
        '
        'CheckBox113
        '
        Me.CheckBox113.AccessibleDescription = "14"
        Me.CheckBox113.AccessibleName = "1"
        Me.CheckBox113.AutoSize = True
        Me.CheckBox113.Location = New System.Drawing.Point(331, 45)
        Me.CheckBox113.Name = "CheckBox113"
        Me.CheckBox113.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox113.TabIndex = 99
        Me.CheckBox113.Tag = " "
        Me.CheckBox113.Text = " "
        Me.CheckBox113.UseVisualStyleBackColor = True
        '
        'CheckBox114
        '
        Me.CheckBox114.AccessibleDescription = "14"
        Me.CheckBox114.AccessibleName = "0"
        Me.CheckBox114.AutoSize = True
        Me.CheckBox114.Location = New System.Drawing.Point(331, 22)
        Me.CheckBox114.Name = "CheckBox114"
        Me.CheckBox114.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox114.TabIndex = 84
        Me.CheckBox114.Tag = " "
        Me.CheckBox114.Text = " "
        Me.CheckBox114.UseVisualStyleBackColor = True
        '
        'CheckBox115
        '
        Me.CheckBox115.AccessibleDescription = "14"
        Me.CheckBox115.AccessibleName = "2"
        Me.CheckBox115.AutoSize = True
        Me.CheckBox115.Location = New System.Drawing.Point(331, 68)
        Me.CheckBox115.Name = "CheckBox115"
        Me.CheckBox115.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox115.TabIndex = 98
        Me.CheckBox115.Tag = " "
        Me.CheckBox115.Text = " "
        Me.CheckBox115.UseVisualStyleBackColor = True
        '
        'CheckBox116
        '
        Me.CheckBox116.AccessibleDescription = "13"
        Me.CheckBox116.AccessibleName = "7"
        Me.CheckBox116.AutoSize = True
        Me.CheckBox116.Location = New System.Drawing.Point(22, 367)
        Me.CheckBox116.Name = "CheckBox116"
        Me.CheckBox116.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox116.TabIndex = 85
        Me.CheckBox116.Tag = " "
        Me.CheckBox116.Text = " "
        Me.CheckBox116.UseVisualStyleBackColor = True
        '
        'CheckBox117
        '
        Me.CheckBox117.AccessibleDescription = "14"
        Me.CheckBox117.AccessibleName = "3"
        Me.CheckBox117.AutoSize = True
        Me.CheckBox117.Location = New System.Drawing.Point(331, 91)
        Me.CheckBox117.Name = "CheckBox117"
        Me.CheckBox117.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox117.TabIndex = 97
        Me.CheckBox117.Tag = " "
        Me.CheckBox117.Text = " "
        Me.CheckBox117.UseVisualStyleBackColor = True
        '
        'CheckBox118
        '
        Me.CheckBox118.AccessibleDescription = "13"
        Me.CheckBox118.AccessibleName = "6"
        Me.CheckBox118.AutoSize = True
        Me.CheckBox118.Location = New System.Drawing.Point(22, 344)
        Me.CheckBox118.Name = "CheckBox118"
        Me.CheckBox118.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox118.TabIndex = 86
        Me.CheckBox118.Tag = " "
        Me.CheckBox118.Text = " "
        Me.CheckBox118.UseVisualStyleBackColor = True
        '
        'CheckBox119
        '
        Me.CheckBox119.AccessibleDescription = "14"
        Me.CheckBox119.AccessibleName = "4"
        Me.CheckBox119.AutoSize = True
        Me.CheckBox119.Location = New System.Drawing.Point(331, 114)
        Me.CheckBox119.Name = "CheckBox119"
        Me.CheckBox119.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox119.TabIndex = 96
        Me.CheckBox119.Tag = " "
        Me.CheckBox119.Text = " "
        Me.CheckBox119.UseVisualStyleBackColor = True
        '
        'CheckBox120
        '
        Me.CheckBox120.AccessibleDescription = "13"
        Me.CheckBox120.AccessibleName = "5"
        Me.CheckBox120.AutoSize = True
        Me.CheckBox120.Location = New System.Drawing.Point(22, 321)
        Me.CheckBox120.Name = "CheckBox120"
        Me.CheckBox120.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox120.TabIndex = 87
        Me.CheckBox120.Tag = " "
        Me.CheckBox120.Text = " "
        Me.CheckBox120.UseVisualStyleBackColor = True
        '
        'CheckBox121
        '
        Me.CheckBox121.AccessibleDescription = "14"
        Me.CheckBox121.AccessibleName = "5"
        Me.CheckBox121.AutoSize = True
        Me.CheckBox121.Location = New System.Drawing.Point(331, 137)
        Me.CheckBox121.Name = "CheckBox121"
        Me.CheckBox121.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox121.TabIndex = 95
        Me.CheckBox121.Tag = " "
        Me.CheckBox121.Text = " "
        Me.CheckBox121.UseVisualStyleBackColor = True
        '
        'CheckBox122
        '
        Me.CheckBox122.AccessibleDescription = "13"
        Me.CheckBox122.AccessibleName = "4"
        Me.CheckBox122.AutoSize = True
        Me.CheckBox122.Location = New System.Drawing.Point(22, 298)
        Me.CheckBox122.Name = "CheckBox122"
        Me.CheckBox122.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox122.TabIndex = 88
        Me.CheckBox122.Tag = " "
        Me.CheckBox122.Text = " "
        Me.CheckBox122.UseVisualStyleBackColor = True
        '
        'CheckBox123
        '
        Me.CheckBox123.AccessibleDescription = "14"
        Me.CheckBox123.AccessibleName = "6"
        Me.CheckBox123.AutoSize = True
        Me.CheckBox123.Location = New System.Drawing.Point(331, 160)
        Me.CheckBox123.Name = "CheckBox123"
        Me.CheckBox123.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox123.TabIndex = 94
        Me.CheckBox123.Tag = " "
        Me.CheckBox123.Text = " "
        Me.CheckBox123.UseVisualStyleBackColor = True
        '
        'CheckBox124
        '
        Me.CheckBox124.AccessibleDescription = "13"
        Me.CheckBox124.AccessibleName = "3"
        Me.CheckBox124.AutoSize = True
        Me.CheckBox124.Location = New System.Drawing.Point(22, 275)
        Me.CheckBox124.Name = "CheckBox124"
        Me.CheckBox124.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox124.TabIndex = 89
        Me.CheckBox124.Tag = " "
        Me.CheckBox124.Text = " "
        Me.CheckBox124.UseVisualStyleBackColor = True
        '
        'CheckBox125
        '
        Me.CheckBox125.AccessibleDescription = "14"
        Me.CheckBox125.AccessibleName = "7"
        Me.CheckBox125.AutoSize = True
        Me.CheckBox125.Location = New System.Drawing.Point(331, 183)
        Me.CheckBox125.Name = "CheckBox125"
        Me.CheckBox125.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox125.TabIndex = 93
        Me.CheckBox125.Tag = " "
        Me.CheckBox125.Text = " "
        Me.CheckBox125.UseVisualStyleBackColor = True
        '
        'CheckBox126
        '
        Me.CheckBox126.AccessibleDescription = "13"
        Me.CheckBox126.AccessibleName = "2"
        Me.CheckBox126.AutoSize = True
        Me.CheckBox126.Location = New System.Drawing.Point(22, 252)
        Me.CheckBox126.Name = "CheckBox126"
        Me.CheckBox126.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox126.TabIndex = 90
        Me.CheckBox126.Tag = " "
        Me.CheckBox126.Text = " "
        Me.CheckBox126.UseVisualStyleBackColor = True
        '
        'CheckBox127
        '
        Me.CheckBox127.AccessibleDescription = "15"
        Me.CheckBox127.AccessibleName = "0"
        Me.CheckBox127.AutoSize = True
        Me.CheckBox127.Location = New System.Drawing.Point(331, 206)
        Me.CheckBox127.Name = "CheckBox127"
        Me.CheckBox127.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox127.TabIndex = 92
        Me.CheckBox127.Tag = " "
        Me.CheckBox127.Text = " "
        Me.CheckBox127.UseVisualStyleBackColor = True
        '
        'CheckBox128
        '
        Me.CheckBox128.AccessibleDescription = "13"
        Me.CheckBox128.AccessibleName = "1"
        Me.CheckBox128.AutoSize = True
        Me.CheckBox128.Location = New System.Drawing.Point(22, 229)
        Me.CheckBox128.Name = "CheckBox128"
        Me.CheckBox128.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox128.TabIndex = 91
        Me.CheckBox128.Tag = " "
        Me.CheckBox128.Text = " "
        Me.CheckBox128.UseVisualStyleBackColor = True
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.GroupBox5)
        Me.TabPage5.Location = New System.Drawing.Point(4, 40)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(865, 526)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Tag = "6"
        Me.TabPage5.Text = "TabPage5"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.CheckBox129)
        Me.GroupBox5.Controls.Add(Me.CheckBox130)
        Me.GroupBox5.Controls.Add(Me.CheckBox131)
        Me.GroupBox5.Controls.Add(Me.CheckBox132)
        Me.GroupBox5.Controls.Add(Me.CheckBox133)
        Me.GroupBox5.Controls.Add(Me.CheckBox134)
        Me.GroupBox5.Controls.Add(Me.CheckBox135)
        Me.GroupBox5.Controls.Add(Me.CheckBox136)
        Me.GroupBox5.Controls.Add(Me.CheckBox137)
        Me.GroupBox5.Controls.Add(Me.CheckBox138)
        Me.GroupBox5.Controls.Add(Me.CheckBox139)
        Me.GroupBox5.Controls.Add(Me.CheckBox140)
        Me.GroupBox5.Controls.Add(Me.CheckBox141)
        Me.GroupBox5.Controls.Add(Me.CheckBox142)
        Me.GroupBox5.Controls.Add(Me.CheckBox143)
        Me.GroupBox5.Controls.Add(Me.CheckBox144)
        Me.GroupBox5.Controls.Add(Me.CheckBox145)
        Me.GroupBox5.Controls.Add(Me.CheckBox146)
        Me.GroupBox5.Controls.Add(Me.CheckBox147)
        Me.GroupBox5.Controls.Add(Me.CheckBox148)
        Me.GroupBox5.Controls.Add(Me.CheckBox149)
        Me.GroupBox5.Controls.Add(Me.CheckBox150)
        Me.GroupBox5.Controls.Add(Me.CheckBox151)
        Me.GroupBox5.Controls.Add(Me.CheckBox152)
        Me.GroupBox5.Controls.Add(Me.CheckBox153)
        Me.GroupBox5.Controls.Add(Me.CheckBox154)
        Me.GroupBox5.Controls.Add(Me.CheckBox155)
        Me.GroupBox5.Controls.Add(Me.CheckBox156)
        Me.GroupBox5.Controls.Add(Me.CheckBox157)
        Me.GroupBox5.Controls.Add(Me.CheckBox158)
        Me.GroupBox5.Controls.Add(Me.CheckBox159)
        Me.GroupBox5.Controls.Add(Me.CheckBox160)
        Me.GroupBox5.Location = New System.Drawing.Point(66, 55)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(643, 399)
        Me.GroupBox5.TabIndex = 112
        Me.GroupBox5.TabStop = False
        '
        'CheckBox129
        '
        Me.CheckBox129.AccessibleDescription = "16"
        Me.CheckBox129.AccessibleName = "0"
        Me.CheckBox129.AutoSize = True
        Me.CheckBox129.Location = New System.Drawing.Point(22, 22)
        Me.CheckBox129.Name = "CheckBox129"
        Me.CheckBox129.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox129.TabIndex = 100
        Me.CheckBox129.Tag = " "
        Me.CheckBox129.Text = " "
        Me.CheckBox129.UseVisualStyleBackColor = True
        '
        'CheckBox130
        '
        Me.CheckBox130.AccessibleDescription = "19"
        Me.CheckBox130.AccessibleName = "6"
        Me.CheckBox130.AutoSize = True
        Me.CheckBox130.Location = New System.Drawing.Point(331, 344)
        Me.CheckBox130.Name = "CheckBox130"
        Me.CheckBox130.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox130.TabIndex = 107
        Me.CheckBox130.Tag = " "
        Me.CheckBox130.Text = " "
        Me.CheckBox130.UseVisualStyleBackColor = True
        '
        'CheckBox131
        '
        Me.CheckBox131.AccessibleDescription = "17"
        Me.CheckBox131.AccessibleName = "0"
        Me.CheckBox131.AutoSize = True
        Me.CheckBox131.Location = New System.Drawing.Point(22, 206)
        Me.CheckBox131.Name = "CheckBox131"
        Me.CheckBox131.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox131.TabIndex = 76
        Me.CheckBox131.Tag = " "
        Me.CheckBox131.Text = " "
        Me.CheckBox131.UseVisualStyleBackColor = True
        '
        'CheckBox132
        '
        Me.CheckBox132.AccessibleDescription = "19"
        Me.CheckBox132.AccessibleName = "7"
        Me.CheckBox132.AutoSize = True
        Me.CheckBox132.Location = New System.Drawing.Point(331, 367)
        Me.CheckBox132.Name = "CheckBox132"
        Me.CheckBox132.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox132.TabIndex = 106
        Me.CheckBox132.Tag = " "
        Me.CheckBox132.Text = " "
        Me.CheckBox132.UseVisualStyleBackColor = True
        '
        'CheckBox133
        '
        Me.CheckBox133.AccessibleDescription = "16"
        Me.CheckBox133.AccessibleName = "7"
        Me.CheckBox133.AutoSize = True
        Me.CheckBox133.Location = New System.Drawing.Point(22, 183)
        Me.CheckBox133.Name = "CheckBox133"
        Me.CheckBox133.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox133.TabIndex = 77
        Me.CheckBox133.Tag = " "
        Me.CheckBox133.Text = " "
        Me.CheckBox133.UseVisualStyleBackColor = True
        '
        'CheckBox134
        '
        Me.CheckBox134.AccessibleDescription = "19"
        Me.CheckBox134.AccessibleName = "5"
        Me.CheckBox134.AutoSize = True
        Me.CheckBox134.Location = New System.Drawing.Point(331, 321)
        Me.CheckBox134.Name = "CheckBox134"
        Me.CheckBox134.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox134.TabIndex = 105
        Me.CheckBox134.Tag = " "
        Me.CheckBox134.Text = " "
        Me.CheckBox134.UseVisualStyleBackColor = True
        '
        'CheckBox135
        '
        Me.CheckBox135.AccessibleDescription = "16"
        Me.CheckBox135.AccessibleName = "6"
        Me.CheckBox135.AutoSize = True
        Me.CheckBox135.Location = New System.Drawing.Point(22, 160)
        Me.CheckBox135.Name = "CheckBox135"
        Me.CheckBox135.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox135.TabIndex = 78
        Me.CheckBox135.Tag = " "
        Me.CheckBox135.Text = " "
        Me.CheckBox135.UseVisualStyleBackColor = True
        '
        'CheckBox136
        '
        Me.CheckBox136.AccessibleDescription = "19"
        Me.CheckBox136.AccessibleName = "1"
        Me.CheckBox136.AutoSize = True
        Me.CheckBox136.Location = New System.Drawing.Point(331, 229)
        Me.CheckBox136.Name = "CheckBox136"
        Me.CheckBox136.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox136.TabIndex = 104
        Me.CheckBox136.Tag = " "
        Me.CheckBox136.Text = " "
        Me.CheckBox136.UseVisualStyleBackColor = True
        '
        'CheckBox137
        '
        Me.CheckBox137.AccessibleDescription = "16"
        Me.CheckBox137.AccessibleName = "5"
        Me.CheckBox137.AutoSize = True
        Me.CheckBox137.Location = New System.Drawing.Point(22, 137)
        Me.CheckBox137.Name = "CheckBox137"
        Me.CheckBox137.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox137.TabIndex = 79
        Me.CheckBox137.Tag = " "
        Me.CheckBox137.Text = " "
        Me.CheckBox137.UseVisualStyleBackColor = True
        '
        'CheckBox138
        '
        Me.CheckBox138.AccessibleDescription = "19"
        Me.CheckBox138.AccessibleName = "2"
        Me.CheckBox138.AutoSize = True
        Me.CheckBox138.Location = New System.Drawing.Point(331, 252)
        Me.CheckBox138.Name = "CheckBox138"
        Me.CheckBox138.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox138.TabIndex = 103
        Me.CheckBox138.Tag = " "
        Me.CheckBox138.Text = " "
        Me.CheckBox138.UseVisualStyleBackColor = True
        '
        'CheckBox139
        '
        Me.CheckBox139.AccessibleDescription = "16"
        Me.CheckBox139.AccessibleName = "4"
        Me.CheckBox139.AutoSize = True
        Me.CheckBox139.Location = New System.Drawing.Point(22, 114)
        Me.CheckBox139.Name = "CheckBox139"
        Me.CheckBox139.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox139.TabIndex = 80
        Me.CheckBox139.Tag = " "
        Me.CheckBox139.Text = " "
        Me.CheckBox139.UseVisualStyleBackColor = True
        '
        'CheckBox140
        '
        Me.CheckBox140.AccessibleDescription = "19"
        Me.CheckBox140.AccessibleName = "3"
        Me.CheckBox140.AutoSize = True
        Me.CheckBox140.Location = New System.Drawing.Point(331, 275)
        Me.CheckBox140.Name = "CheckBox140"
        Me.CheckBox140.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox140.TabIndex = 102
        Me.CheckBox140.Tag = " "
        Me.CheckBox140.Text = " "
        Me.CheckBox140.UseVisualStyleBackColor = True
        '
        'CheckBox141
        '
        Me.CheckBox141.AccessibleDescription = "16"
        Me.CheckBox141.AccessibleName = "3"
        Me.CheckBox141.AutoSize = True
        Me.CheckBox141.Location = New System.Drawing.Point(22, 91)
        Me.CheckBox141.Name = "CheckBox141"
        Me.CheckBox141.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox141.TabIndex = 81
        Me.CheckBox141.Tag = " "
        Me.CheckBox141.Text = " "
        Me.CheckBox141.UseVisualStyleBackColor = True
        '
        'CheckBox142
        '
        Me.CheckBox142.AccessibleDescription = "19"
        Me.CheckBox142.AccessibleName = "4"
        Me.CheckBox142.AutoSize = True
        Me.CheckBox142.Location = New System.Drawing.Point(331, 298)
        Me.CheckBox142.Name = "CheckBox142"
        Me.CheckBox142.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox142.TabIndex = 101
        Me.CheckBox142.Tag = " "
        Me.CheckBox142.Text = " "
        Me.CheckBox142.UseVisualStyleBackColor = True
        '
        'CheckBox143
        '
        Me.CheckBox143.AccessibleDescription = "16"
        Me.CheckBox143.AccessibleName = "2"
        Me.CheckBox143.AutoSize = True
        Me.CheckBox143.Location = New System.Drawing.Point(22, 68)
        Me.CheckBox143.Name = "CheckBox143"
        Me.CheckBox143.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox143.TabIndex = 82
        Me.CheckBox143.Tag = " "
        Me.CheckBox143.Text = " "
        Me.CheckBox143.UseVisualStyleBackColor = True
        '
        'CheckBox144
        '
        Me.CheckBox144.AccessibleDescription = "16"
        Me.CheckBox144.AccessibleName = "1"
        Me.CheckBox144.AutoSize = True
        Me.CheckBox144.Location = New System.Drawing.Point(22, 45)
        Me.CheckBox144.Name = "CheckBox144"
        Me.CheckBox144.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox144.TabIndex = 83
        Me.CheckBox144.Tag = " "
        Me.CheckBox144.Text = " "
        Me.CheckBox144.UseVisualStyleBackColor = True
        '
        'CheckBox145
        '
        Me.CheckBox145.AccessibleDescription = "18"
        Me.CheckBox145.AccessibleName = "1"
        Me.CheckBox145.AutoSize = True
        Me.CheckBox145.Location = New System.Drawing.Point(331, 45)
        Me.CheckBox145.Name = "CheckBox145"
        Me.CheckBox145.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox145.TabIndex = 99
        Me.CheckBox145.Tag = " "
        Me.CheckBox145.Text = " "
        Me.CheckBox145.UseVisualStyleBackColor = True
        '
        'CheckBox146
        '
        Me.CheckBox146.AccessibleDescription = "18"
        Me.CheckBox146.AccessibleName = "0"
        Me.CheckBox146.AutoSize = True
        Me.CheckBox146.Location = New System.Drawing.Point(331, 22)
        Me.CheckBox146.Name = "CheckBox146"
        Me.CheckBox146.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox146.TabIndex = 84
        Me.CheckBox146.Tag = " "
        Me.CheckBox146.Text = " "
        Me.CheckBox146.UseVisualStyleBackColor = True
        '
        'CheckBox147
        '
        Me.CheckBox147.AccessibleDescription = "18"
        Me.CheckBox147.AccessibleName = "2"
        Me.CheckBox147.AutoSize = True
        Me.CheckBox147.Location = New System.Drawing.Point(331, 68)
        Me.CheckBox147.Name = "CheckBox147"
        Me.CheckBox147.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox147.TabIndex = 98
        Me.CheckBox147.Tag = " "
        Me.CheckBox147.Text = " "
        Me.CheckBox147.UseVisualStyleBackColor = True
        '
        'CheckBox148
        '
        Me.CheckBox148.AccessibleDescription = "17"
        Me.CheckBox148.AccessibleName = "7"
        Me.CheckBox148.AutoSize = True
        Me.CheckBox148.Location = New System.Drawing.Point(22, 367)
        Me.CheckBox148.Name = "CheckBox148"
        Me.CheckBox148.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox148.TabIndex = 85
        Me.CheckBox148.Tag = " "
        Me.CheckBox148.Text = " "
        Me.CheckBox148.UseVisualStyleBackColor = True
        '
        'CheckBox149
        '
        Me.CheckBox149.AccessibleDescription = "18"
        Me.CheckBox149.AccessibleName = "3"
        Me.CheckBox149.AutoSize = True
        Me.CheckBox149.Location = New System.Drawing.Point(331, 91)
        Me.CheckBox149.Name = "CheckBox149"
        Me.CheckBox149.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox149.TabIndex = 97
        Me.CheckBox149.Tag = " "
        Me.CheckBox149.Text = " "
        Me.CheckBox149.UseVisualStyleBackColor = True
        '
        'CheckBox150
        '
        Me.CheckBox150.AccessibleDescription = "17"
        Me.CheckBox150.AccessibleName = "6"
        Me.CheckBox150.AutoSize = True
        Me.CheckBox150.Location = New System.Drawing.Point(22, 344)
        Me.CheckBox150.Name = "CheckBox150"
        Me.CheckBox150.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox150.TabIndex = 86
        Me.CheckBox150.Tag = " "
        Me.CheckBox150.Text = " "
        Me.CheckBox150.UseVisualStyleBackColor = True
        '
        'CheckBox151
        '
        Me.CheckBox151.AccessibleDescription = "18"
        Me.CheckBox151.AccessibleName = "4"
        Me.CheckBox151.AutoSize = True
        Me.CheckBox151.Location = New System.Drawing.Point(331, 114)
        Me.CheckBox151.Name = "CheckBox151"
        Me.CheckBox151.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox151.TabIndex = 96
        Me.CheckBox151.Tag = " "
        Me.CheckBox151.Text = " "
        Me.CheckBox151.UseVisualStyleBackColor = True
        '
        'CheckBox152
        '
        Me.CheckBox152.AccessibleDescription = "17"
        Me.CheckBox152.AccessibleName = "5"
        Me.CheckBox152.AutoSize = True
        Me.CheckBox152.Location = New System.Drawing.Point(22, 321)
        Me.CheckBox152.Name = "CheckBox152"
        Me.CheckBox152.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox152.TabIndex = 87
        Me.CheckBox152.Tag = " "
        Me.CheckBox152.Text = " "
        Me.CheckBox152.UseVisualStyleBackColor = True
        '
        'CheckBox153
        '
        Me.CheckBox153.AccessibleDescription = "18"
        Me.CheckBox153.AccessibleName = "5"
        Me.CheckBox153.AutoSize = True
        Me.CheckBox153.Location = New System.Drawing.Point(331, 137)
        Me.CheckBox153.Name = "CheckBox153"
        Me.CheckBox153.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox153.TabIndex = 95
        Me.CheckBox153.Tag = " "
        Me.CheckBox153.Text = " "
        Me.CheckBox153.UseVisualStyleBackColor = True
        '
        'CheckBox154
        '
        Me.CheckBox154.AccessibleDescription = "17"
        Me.CheckBox154.AccessibleName = "4"
        Me.CheckBox154.AutoSize = True
        Me.CheckBox154.Location = New System.Drawing.Point(22, 298)
        Me.CheckBox154.Name = "CheckBox154"
        Me.CheckBox154.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox154.TabIndex = 88
        Me.CheckBox154.Tag = " "
        Me.CheckBox154.Text = " "
        Me.CheckBox154.UseVisualStyleBackColor = True
        '
        'CheckBox155
        '
        Me.CheckBox155.AccessibleDescription = "18"
        Me.CheckBox155.AccessibleName = "6"
        Me.CheckBox155.AutoSize = True
        Me.CheckBox155.Location = New System.Drawing.Point(331, 160)
        Me.CheckBox155.Name = "CheckBox155"
        Me.CheckBox155.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox155.TabIndex = 94
        Me.CheckBox155.Tag = " "
        Me.CheckBox155.Text = " "
        Me.CheckBox155.UseVisualStyleBackColor = True
        '
        'CheckBox156
        '
        Me.CheckBox156.AccessibleDescription = "17"
        Me.CheckBox156.AccessibleName = "3"
        Me.CheckBox156.AutoSize = True
        Me.CheckBox156.Location = New System.Drawing.Point(22, 275)
        Me.CheckBox156.Name = "CheckBox156"
        Me.CheckBox156.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox156.TabIndex = 89
        Me.CheckBox156.Tag = " "
        Me.CheckBox156.Text = " "
        Me.CheckBox156.UseVisualStyleBackColor = True
        '
        'CheckBox157
        '
        Me.CheckBox157.AccessibleDescription = "18"
        Me.CheckBox157.AccessibleName = "7"
        Me.CheckBox157.AutoSize = True
        Me.CheckBox157.Location = New System.Drawing.Point(331, 183)
        Me.CheckBox157.Name = "CheckBox157"
        Me.CheckBox157.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox157.TabIndex = 93
        Me.CheckBox157.Tag = " "
        Me.CheckBox157.Text = " "
        Me.CheckBox157.UseVisualStyleBackColor = True
        '
        'CheckBox158
        '
        Me.CheckBox158.AccessibleDescription = "17"
        Me.CheckBox158.AccessibleName = "2"
        Me.CheckBox158.AutoSize = True
        Me.CheckBox158.Location = New System.Drawing.Point(22, 252)
        Me.CheckBox158.Name = "CheckBox158"
        Me.CheckBox158.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox158.TabIndex = 90
        Me.CheckBox158.Tag = " "
        Me.CheckBox158.Text = " "
        Me.CheckBox158.UseVisualStyleBackColor = True
        '
        'CheckBox159
        '
        Me.CheckBox159.AccessibleDescription = "19"
        Me.CheckBox159.AccessibleName = "0"
        Me.CheckBox159.AutoSize = True
        Me.CheckBox159.Location = New System.Drawing.Point(331, 206)
        Me.CheckBox159.Name = "CheckBox159"
        Me.CheckBox159.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox159.TabIndex = 92
        Me.CheckBox159.Tag = " "
        Me.CheckBox159.Text = " "
        Me.CheckBox159.UseVisualStyleBackColor = True
        '
        'CheckBox160
        '
        Me.CheckBox160.AccessibleDescription = "17"
        Me.CheckBox160.AccessibleName = "1"
        Me.CheckBox160.AutoSize = True
        Me.CheckBox160.Location = New System.Drawing.Point(22, 229)
        Me.CheckBox160.Name = "CheckBox160"
        Me.CheckBox160.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox160.TabIndex = 91
        Me.CheckBox160.Tag = " "
        Me.CheckBox160.Text = " "
        Me.CheckBox160.UseVisualStyleBackColor = True
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.GroupBox6)
        Me.TabPage6.Location = New System.Drawing.Point(4, 40)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(865, 526)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Tag = "7"
        Me.TabPage6.Text = "TabPage6"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.CheckBox161)
        Me.GroupBox6.Controls.Add(Me.CheckBox162)
        Me.GroupBox6.Controls.Add(Me.CheckBox163)
        Me.GroupBox6.Controls.Add(Me.CheckBox164)
        Me.GroupBox6.Controls.Add(Me.CheckBox165)
        Me.GroupBox6.Controls.Add(Me.CheckBox166)
        Me.GroupBox6.Controls.Add(Me.CheckBox167)
        Me.GroupBox6.Controls.Add(Me.CheckBox168)
        Me.GroupBox6.Controls.Add(Me.CheckBox169)
        Me.GroupBox6.Controls.Add(Me.CheckBox170)
        Me.GroupBox6.Controls.Add(Me.CheckBox171)
        Me.GroupBox6.Controls.Add(Me.CheckBox172)
        Me.GroupBox6.Controls.Add(Me.CheckBox173)
        Me.GroupBox6.Controls.Add(Me.CheckBox174)
        Me.GroupBox6.Controls.Add(Me.CheckBox175)
        Me.GroupBox6.Controls.Add(Me.CheckBox176)
        Me.GroupBox6.Controls.Add(Me.CheckBox177)
        Me.GroupBox6.Controls.Add(Me.CheckBox178)
        Me.GroupBox6.Controls.Add(Me.CheckBox179)
        Me.GroupBox6.Controls.Add(Me.CheckBox180)
        Me.GroupBox6.Controls.Add(Me.CheckBox181)
        Me.GroupBox6.Controls.Add(Me.CheckBox182)
        Me.GroupBox6.Controls.Add(Me.CheckBox183)
        Me.GroupBox6.Controls.Add(Me.CheckBox184)
        Me.GroupBox6.Controls.Add(Me.CheckBox185)
        Me.GroupBox6.Controls.Add(Me.CheckBox186)
        Me.GroupBox6.Controls.Add(Me.CheckBox187)
        Me.GroupBox6.Controls.Add(Me.CheckBox188)
        Me.GroupBox6.Controls.Add(Me.CheckBox189)
        Me.GroupBox6.Controls.Add(Me.CheckBox190)
        Me.GroupBox6.Controls.Add(Me.CheckBox191)
        Me.GroupBox6.Controls.Add(Me.CheckBox192)
        Me.GroupBox6.Location = New System.Drawing.Point(66, 55)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(643, 399)
        Me.GroupBox6.TabIndex = 113
        Me.GroupBox6.TabStop = False
        '
        'CheckBox161
        '
        Me.CheckBox161.AccessibleDescription = "20"
        Me.CheckBox161.AccessibleName = "0"
        Me.CheckBox161.AutoSize = True
        Me.CheckBox161.Location = New System.Drawing.Point(22, 22)
        Me.CheckBox161.Name = "CheckBox161"
        Me.CheckBox161.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox161.TabIndex = 100
        Me.CheckBox161.Tag = " "
        Me.CheckBox161.Text = " "
        Me.CheckBox161.UseVisualStyleBackColor = True
        '
        'CheckBox162
        '
        Me.CheckBox162.AccessibleDescription = "23"
        Me.CheckBox162.AccessibleName = "6"
        Me.CheckBox162.AutoSize = True
        Me.CheckBox162.Location = New System.Drawing.Point(331, 344)
        Me.CheckBox162.Name = "CheckBox162"
        Me.CheckBox162.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox162.TabIndex = 107
        Me.CheckBox162.Tag = " "
        Me.CheckBox162.Text = " "
        Me.CheckBox162.UseVisualStyleBackColor = True
        '
        'CheckBox163
        '
        Me.CheckBox163.AccessibleDescription = "21"
        Me.CheckBox163.AccessibleName = "0"
        Me.CheckBox163.AutoSize = True
        Me.CheckBox163.Location = New System.Drawing.Point(22, 206)
        Me.CheckBox163.Name = "CheckBox163"
        Me.CheckBox163.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox163.TabIndex = 76
        Me.CheckBox163.Tag = " "
        Me.CheckBox163.Text = " "
        Me.CheckBox163.UseVisualStyleBackColor = True
        '
        'CheckBox164
        '
        Me.CheckBox164.AccessibleDescription = "23"
        Me.CheckBox164.AccessibleName = "7"
        Me.CheckBox164.AutoSize = True
        Me.CheckBox164.Location = New System.Drawing.Point(331, 367)
        Me.CheckBox164.Name = "CheckBox164"
        Me.CheckBox164.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox164.TabIndex = 106
        Me.CheckBox164.Tag = " "
        Me.CheckBox164.Text = " "
        Me.CheckBox164.UseVisualStyleBackColor = True
        '
        'CheckBox165
        '
        Me.CheckBox165.AccessibleDescription = "20"
        Me.CheckBox165.AccessibleName = "7"
        Me.CheckBox165.AutoSize = True
        Me.CheckBox165.Location = New System.Drawing.Point(22, 183)
        Me.CheckBox165.Name = "CheckBox165"
        Me.CheckBox165.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox165.TabIndex = 77
        Me.CheckBox165.Tag = " "
        Me.CheckBox165.Text = " "
        Me.CheckBox165.UseVisualStyleBackColor = True
        '
        'CheckBox166
        '
        Me.CheckBox166.AccessibleDescription = "23"
        Me.CheckBox166.AccessibleName = "5"
        Me.CheckBox166.AutoSize = True
        Me.CheckBox166.Location = New System.Drawing.Point(331, 321)
        Me.CheckBox166.Name = "CheckBox166"
        Me.CheckBox166.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox166.TabIndex = 105
        Me.CheckBox166.Tag = " "
        Me.CheckBox166.Text = " "
        Me.CheckBox166.UseVisualStyleBackColor = True
        '
        'CheckBox167
        '
        Me.CheckBox167.AccessibleDescription = "20"
        Me.CheckBox167.AccessibleName = "6"
        Me.CheckBox167.AutoSize = True
        Me.CheckBox167.Location = New System.Drawing.Point(22, 160)
        Me.CheckBox167.Name = "CheckBox167"
        Me.CheckBox167.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox167.TabIndex = 78
        Me.CheckBox167.Tag = " "
        Me.CheckBox167.Text = " "
        Me.CheckBox167.UseVisualStyleBackColor = True
        '
        'CheckBox168
        '
        Me.CheckBox168.AccessibleDescription = "23"
        Me.CheckBox168.AccessibleName = "1"
        Me.CheckBox168.AutoSize = True
        Me.CheckBox168.Location = New System.Drawing.Point(331, 229)
        Me.CheckBox168.Name = "CheckBox168"
        Me.CheckBox168.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox168.TabIndex = 104
        Me.CheckBox168.Tag = " "
        Me.CheckBox168.Text = " "
        Me.CheckBox168.UseVisualStyleBackColor = True
        '
        'CheckBox169
        '
        Me.CheckBox169.AccessibleDescription = "20"
        Me.CheckBox169.AccessibleName = "5"
        Me.CheckBox169.AutoSize = True
        Me.CheckBox169.Location = New System.Drawing.Point(22, 137)
        Me.CheckBox169.Name = "CheckBox169"
        Me.CheckBox169.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox169.TabIndex = 79
        Me.CheckBox169.Tag = " "
        Me.CheckBox169.Text = " "
        Me.CheckBox169.UseVisualStyleBackColor = True
        '
        'CheckBox170
        '
        Me.CheckBox170.AccessibleDescription = "23"
        Me.CheckBox170.AccessibleName = "2"
        Me.CheckBox170.AutoSize = True
        Me.CheckBox170.Location = New System.Drawing.Point(331, 252)
        Me.CheckBox170.Name = "CheckBox170"
        Me.CheckBox170.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox170.TabIndex = 103
        Me.CheckBox170.Tag = " "
        Me.CheckBox170.Text = " "
        Me.CheckBox170.UseVisualStyleBackColor = True
        '
        'CheckBox171
        '
        Me.CheckBox171.AccessibleDescription = "20"
        Me.CheckBox171.AccessibleName = "4"
        Me.CheckBox171.AutoSize = True
        Me.CheckBox171.Location = New System.Drawing.Point(22, 114)
        Me.CheckBox171.Name = "CheckBox171"
        Me.CheckBox171.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox171.TabIndex = 80
        Me.CheckBox171.Tag = " "
        Me.CheckBox171.Text = " "
        Me.CheckBox171.UseVisualStyleBackColor = True
        '
        'CheckBox172
        '
        Me.CheckBox172.AccessibleDescription = "23"
        Me.CheckBox172.AccessibleName = "3"
        Me.CheckBox172.AutoSize = True
        Me.CheckBox172.Location = New System.Drawing.Point(331, 275)
        Me.CheckBox172.Name = "CheckBox172"
        Me.CheckBox172.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox172.TabIndex = 102
        Me.CheckBox172.Tag = " "
        Me.CheckBox172.Text = " "
        Me.CheckBox172.UseVisualStyleBackColor = True
        '
        'CheckBox173
        '
        Me.CheckBox173.AccessibleDescription = "20"
        Me.CheckBox173.AccessibleName = "3"
        Me.CheckBox173.AutoSize = True
        Me.CheckBox173.Location = New System.Drawing.Point(22, 91)
        Me.CheckBox173.Name = "CheckBox173"
        Me.CheckBox173.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox173.TabIndex = 81
        Me.CheckBox173.Tag = " "
        Me.CheckBox173.Text = " "
        Me.CheckBox173.UseVisualStyleBackColor = True
        '
        'CheckBox174
        '
        Me.CheckBox174.AccessibleDescription = "23"
        Me.CheckBox174.AccessibleName = "4"
        Me.CheckBox174.AutoSize = True
        Me.CheckBox174.Location = New System.Drawing.Point(331, 298)
        Me.CheckBox174.Name = "CheckBox174"
        Me.CheckBox174.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox174.TabIndex = 101
        Me.CheckBox174.Tag = " "
        Me.CheckBox174.Text = " "
        Me.CheckBox174.UseVisualStyleBackColor = True
        '
        'CheckBox175
        '
        Me.CheckBox175.AccessibleDescription = "20"
        Me.CheckBox175.AccessibleName = "2"
        Me.CheckBox175.AutoSize = True
        Me.CheckBox175.Location = New System.Drawing.Point(22, 68)
        Me.CheckBox175.Name = "CheckBox175"
        Me.CheckBox175.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox175.TabIndex = 82
        Me.CheckBox175.Tag = " "
        Me.CheckBox175.Text = " "
        Me.CheckBox175.UseVisualStyleBackColor = True
        '
        'CheckBox176
        '
        Me.CheckBox176.AccessibleDescription = "20"
        Me.CheckBox176.AccessibleName = "1"
        Me.CheckBox176.AutoSize = True
        Me.CheckBox176.Location = New System.Drawing.Point(22, 45)
        Me.CheckBox176.Name = "CheckBox176"
        Me.CheckBox176.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox176.TabIndex = 83
        Me.CheckBox176.Tag = " "
        Me.CheckBox176.Text = " "
        Me.CheckBox176.UseVisualStyleBackColor = True
        '
        'CheckBox177
        '
        Me.CheckBox177.AccessibleDescription = "22"
        Me.CheckBox177.AccessibleName = "1"
        Me.CheckBox177.AutoSize = True
        Me.CheckBox177.Location = New System.Drawing.Point(331, 45)
        Me.CheckBox177.Name = "CheckBox177"
        Me.CheckBox177.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox177.TabIndex = 99
        Me.CheckBox177.Tag = " "
        Me.CheckBox177.Text = " "
        Me.CheckBox177.UseVisualStyleBackColor = True
        '
        'CheckBox178
        '
        Me.CheckBox178.AccessibleDescription = "22"
        Me.CheckBox178.AccessibleName = "0"
        Me.CheckBox178.AutoSize = True
        Me.CheckBox178.Location = New System.Drawing.Point(331, 22)
        Me.CheckBox178.Name = "CheckBox178"
        Me.CheckBox178.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox178.TabIndex = 84
        Me.CheckBox178.Tag = " "
        Me.CheckBox178.Text = " "
        Me.CheckBox178.UseVisualStyleBackColor = True
        '
        'CheckBox179
        '
        Me.CheckBox179.AccessibleDescription = "22"
        Me.CheckBox179.AccessibleName = "2"
        Me.CheckBox179.AutoSize = True
        Me.CheckBox179.Location = New System.Drawing.Point(331, 68)
        Me.CheckBox179.Name = "CheckBox179"
        Me.CheckBox179.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox179.TabIndex = 98
        Me.CheckBox179.Tag = " "
        Me.CheckBox179.Text = " "
        Me.CheckBox179.UseVisualStyleBackColor = True
        '
        'CheckBox180
        '
        Me.CheckBox180.AccessibleDescription = "21"
        Me.CheckBox180.AccessibleName = "7"
        Me.CheckBox180.AutoSize = True
        Me.CheckBox180.Location = New System.Drawing.Point(22, 367)
        Me.CheckBox180.Name = "CheckBox180"
        Me.CheckBox180.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox180.TabIndex = 85
        Me.CheckBox180.Tag = " "
        Me.CheckBox180.Text = " "
        Me.CheckBox180.UseVisualStyleBackColor = True
        '
        'CheckBox181
        '
        Me.CheckBox181.AccessibleDescription = "22"
        Me.CheckBox181.AccessibleName = "3"
        Me.CheckBox181.AutoSize = True
        Me.CheckBox181.Location = New System.Drawing.Point(331, 91)
        Me.CheckBox181.Name = "CheckBox181"
        Me.CheckBox181.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox181.TabIndex = 97
        Me.CheckBox181.Tag = " "
        Me.CheckBox181.Text = " "
        Me.CheckBox181.UseVisualStyleBackColor = True
        '
        'CheckBox182
        '
        Me.CheckBox182.AccessibleDescription = "21"
        Me.CheckBox182.AccessibleName = "6"
        Me.CheckBox182.AutoSize = True
        Me.CheckBox182.Location = New System.Drawing.Point(22, 344)
        Me.CheckBox182.Name = "CheckBox182"
        Me.CheckBox182.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox182.TabIndex = 86
        Me.CheckBox182.Tag = " "
        Me.CheckBox182.Text = " "
        Me.CheckBox182.UseVisualStyleBackColor = True
        '
        'CheckBox183
        '
        Me.CheckBox183.AccessibleDescription = "22"
        Me.CheckBox183.AccessibleName = "4"
        Me.CheckBox183.AutoSize = True
        Me.CheckBox183.Location = New System.Drawing.Point(331, 114)
        Me.CheckBox183.Name = "CheckBox183"
        Me.CheckBox183.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox183.TabIndex = 96
        Me.CheckBox183.Tag = " "
        Me.CheckBox183.Text = " "
        Me.CheckBox183.UseVisualStyleBackColor = True
        '
        'CheckBox184
        '
        Me.CheckBox184.AccessibleDescription = "21"
        Me.CheckBox184.AccessibleName = "5"
        Me.CheckBox184.AutoSize = True
        Me.CheckBox184.Location = New System.Drawing.Point(22, 321)
        Me.CheckBox184.Name = "CheckBox184"
        Me.CheckBox184.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox184.TabIndex = 87
        Me.CheckBox184.Tag = " "
        Me.CheckBox184.Text = " "
        Me.CheckBox184.UseVisualStyleBackColor = True
        '
        'CheckBox185
        '
        Me.CheckBox185.AccessibleDescription = "22"
        Me.CheckBox185.AccessibleName = "5"
        Me.CheckBox185.AutoSize = True
        Me.CheckBox185.Location = New System.Drawing.Point(331, 137)
        Me.CheckBox185.Name = "CheckBox185"
        Me.CheckBox185.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox185.TabIndex = 95
        Me.CheckBox185.Tag = " "
        Me.CheckBox185.Text = " "
        Me.CheckBox185.UseVisualStyleBackColor = True
        '
        'CheckBox186
        '
        Me.CheckBox186.AccessibleDescription = "21"
        Me.CheckBox186.AccessibleName = "4"
        Me.CheckBox186.AutoSize = True
        Me.CheckBox186.Location = New System.Drawing.Point(22, 298)
        Me.CheckBox186.Name = "CheckBox186"
        Me.CheckBox186.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox186.TabIndex = 88
        Me.CheckBox186.Tag = " "
        Me.CheckBox186.Text = " "
        Me.CheckBox186.UseVisualStyleBackColor = True
        '
        'CheckBox187
        '
        Me.CheckBox187.AccessibleDescription = "22"
        Me.CheckBox187.AccessibleName = "6"
        Me.CheckBox187.AutoSize = True
        Me.CheckBox187.Location = New System.Drawing.Point(331, 160)
        Me.CheckBox187.Name = "CheckBox187"
        Me.CheckBox187.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox187.TabIndex = 94
        Me.CheckBox187.Tag = " "
        Me.CheckBox187.Text = " "
        Me.CheckBox187.UseVisualStyleBackColor = True
        '
        'CheckBox188
        '
        Me.CheckBox188.AccessibleDescription = "21"
        Me.CheckBox188.AccessibleName = "3"
        Me.CheckBox188.AutoSize = True
        Me.CheckBox188.Location = New System.Drawing.Point(22, 275)
        Me.CheckBox188.Name = "CheckBox188"
        Me.CheckBox188.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox188.TabIndex = 89
        Me.CheckBox188.Tag = " "
        Me.CheckBox188.Text = " "
        Me.CheckBox188.UseVisualStyleBackColor = True
        '
        'CheckBox189
        '
        Me.CheckBox189.AccessibleDescription = "22"
        Me.CheckBox189.AccessibleName = "7"
        Me.CheckBox189.AutoSize = True
        Me.CheckBox189.Location = New System.Drawing.Point(331, 183)
        Me.CheckBox189.Name = "CheckBox189"
        Me.CheckBox189.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox189.TabIndex = 93
        Me.CheckBox189.Tag = " "
        Me.CheckBox189.Text = " "
        Me.CheckBox189.UseVisualStyleBackColor = True
        '
        'CheckBox190
        '
        Me.CheckBox190.AccessibleDescription = "21"
        Me.CheckBox190.AccessibleName = "2"
        Me.CheckBox190.AutoSize = True
        Me.CheckBox190.Location = New System.Drawing.Point(22, 252)
        Me.CheckBox190.Name = "CheckBox190"
        Me.CheckBox190.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox190.TabIndex = 90
        Me.CheckBox190.Tag = " "
        Me.CheckBox190.Text = " "
        Me.CheckBox190.UseVisualStyleBackColor = True
        '
        'CheckBox191
        '
        Me.CheckBox191.AccessibleDescription = "23"
        Me.CheckBox191.AccessibleName = "0"
        Me.CheckBox191.AutoSize = True
        Me.CheckBox191.Location = New System.Drawing.Point(331, 206)
        Me.CheckBox191.Name = "CheckBox191"
        Me.CheckBox191.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox191.TabIndex = 92
        Me.CheckBox191.Tag = " "
        Me.CheckBox191.Text = " "
        Me.CheckBox191.UseVisualStyleBackColor = True
        '
        'CheckBox192
        '
        Me.CheckBox192.AccessibleDescription = "21"
        Me.CheckBox192.AccessibleName = "1"
        Me.CheckBox192.AutoSize = True
        Me.CheckBox192.Location = New System.Drawing.Point(22, 229)
        Me.CheckBox192.Name = "CheckBox192"
        Me.CheckBox192.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox192.TabIndex = 91
        Me.CheckBox192.Tag = " "
        Me.CheckBox192.Text = " "
        Me.CheckBox192.UseVisualStyleBackColor = True
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.GroupBox7)
        Me.TabPage7.Location = New System.Drawing.Point(4, 40)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(865, 526)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Tag = "8"
    End Sub

End Class
