Partial Class FrmMenuRidotto
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'TabPage7
        '
        Me.TabPage7.Text = "TabPage7"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.CheckBox193)
        Me.GroupBox7.Controls.Add(Me.CheckBox194)
        Me.GroupBox7.Controls.Add(Me.CheckBox195)
        Me.GroupBox7.Controls.Add(Me.CheckBox196)
        Me.GroupBox7.Controls.Add(Me.CheckBox197)
        Me.GroupBox7.Controls.Add(Me.CheckBox198)
        Me.GroupBox7.Controls.Add(Me.CheckBox199)
        Me.GroupBox7.Controls.Add(Me.CheckBox200)
        Me.GroupBox7.Controls.Add(Me.CheckBox201)
        Me.GroupBox7.Controls.Add(Me.CheckBox202)
        Me.GroupBox7.Controls.Add(Me.CheckBox203)
        Me.GroupBox7.Controls.Add(Me.CheckBox204)
        Me.GroupBox7.Controls.Add(Me.CheckBox205)
        Me.GroupBox7.Controls.Add(Me.CheckBox206)
        Me.GroupBox7.Controls.Add(Me.CheckBox207)
        Me.GroupBox7.Controls.Add(Me.CheckBox208)
        Me.GroupBox7.Controls.Add(Me.CheckBox209)
        Me.GroupBox7.Controls.Add(Me.CheckBox210)
        Me.GroupBox7.Controls.Add(Me.CheckBox211)
        Me.GroupBox7.Controls.Add(Me.CheckBox212)
        Me.GroupBox7.Controls.Add(Me.CheckBox213)
        Me.GroupBox7.Controls.Add(Me.CheckBox214)
        Me.GroupBox7.Controls.Add(Me.CheckBox215)
        Me.GroupBox7.Controls.Add(Me.CheckBox216)
        Me.GroupBox7.Controls.Add(Me.CheckBox217)
        Me.GroupBox7.Controls.Add(Me.CheckBox218)
        Me.GroupBox7.Controls.Add(Me.CheckBox219)
        Me.GroupBox7.Controls.Add(Me.CheckBox220)
        Me.GroupBox7.Controls.Add(Me.CheckBox221)
        Me.GroupBox7.Controls.Add(Me.CheckBox222)
        Me.GroupBox7.Controls.Add(Me.CheckBox223)
        Me.GroupBox7.Controls.Add(Me.CheckBox224)
        Me.GroupBox7.Location = New System.Drawing.Point(66, 55)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(643, 399)
        Me.GroupBox7.TabIndex = 114
        Me.GroupBox7.TabStop = False
        '
        'CheckBox193
        '
        Me.CheckBox193.AccessibleDescription = "24"
        Me.CheckBox193.AccessibleName = "0"
        Me.CheckBox193.AutoSize = True
        Me.CheckBox193.Location = New System.Drawing.Point(22, 22)
        Me.CheckBox193.Name = "CheckBox193"
        Me.CheckBox193.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox193.TabIndex = 100
        Me.CheckBox193.Tag = " "
        Me.CheckBox193.Text = " "
        Me.CheckBox193.UseVisualStyleBackColor = True
        '
        'CheckBox194
        '
        Me.CheckBox194.AccessibleDescription = "27"
        Me.CheckBox194.AccessibleName = "6"
        Me.CheckBox194.AutoSize = True
        Me.CheckBox194.Location = New System.Drawing.Point(331, 344)
        Me.CheckBox194.Name = "CheckBox194"
        Me.CheckBox194.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox194.TabIndex = 107
        Me.CheckBox194.Tag = " "
        Me.CheckBox194.Text = " "
        Me.CheckBox194.UseVisualStyleBackColor = True
        '
        'CheckBox195
        '
        Me.CheckBox195.AccessibleDescription = "25"
        Me.CheckBox195.AccessibleName = "0"
        Me.CheckBox195.AutoSize = True
        Me.CheckBox195.Location = New System.Drawing.Point(22, 206)
        Me.CheckBox195.Name = "CheckBox195"
        Me.CheckBox195.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox195.TabIndex = 76
        Me.CheckBox195.Tag = " "
        Me.CheckBox195.Text = " "
        Me.CheckBox195.UseVisualStyleBackColor = True
        '
        'CheckBox196
        '
        Me.CheckBox196.AccessibleDescription = "27"
        Me.CheckBox196.AccessibleName = "7"
        Me.CheckBox196.AutoSize = True
        Me.CheckBox196.Location = New System.Drawing.Point(331, 367)
        Me.CheckBox196.Name = "CheckBox196"
        Me.CheckBox196.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox196.TabIndex = 106
        Me.CheckBox196.Tag = " "
        Me.CheckBox196.Text = " "
        Me.CheckBox196.UseVisualStyleBackColor = True
        '
        'CheckBox197
        '
        Me.CheckBox197.AccessibleDescription = "24"
        Me.CheckBox197.AccessibleName = "7"
        Me.CheckBox197.AutoSize = True
        Me.CheckBox197.Location = New System.Drawing.Point(22, 183)
        Me.CheckBox197.Name = "CheckBox197"
        Me.CheckBox197.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox197.TabIndex = 77
        Me.CheckBox197.Tag = " "
        Me.CheckBox197.Text = " "
        Me.CheckBox197.UseVisualStyleBackColor = True
        '
        'CheckBox198
        '
        Me.CheckBox198.AccessibleDescription = "27"
        Me.CheckBox198.AccessibleName = "5"
        Me.CheckBox198.AutoSize = True
        Me.CheckBox198.Location = New System.Drawing.Point(331, 321)
        Me.CheckBox198.Name = "CheckBox198"
        Me.CheckBox198.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox198.TabIndex = 105
        Me.CheckBox198.Tag = " "
        Me.CheckBox198.Text = " "
        Me.CheckBox198.UseVisualStyleBackColor = True
        '
        'CheckBox199
        '
        Me.CheckBox199.AccessibleDescription = "24"
        Me.CheckBox199.AccessibleName = "6"
        Me.CheckBox199.AutoSize = True
        Me.CheckBox199.Location = New System.Drawing.Point(22, 160)
        Me.CheckBox199.Name = "CheckBox199"
        Me.CheckBox199.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox199.TabIndex = 78
        Me.CheckBox199.Tag = " "
        Me.CheckBox199.Text = " "
        Me.CheckBox199.UseVisualStyleBackColor = True
        '
        'CheckBox200
        '
        Me.CheckBox200.AccessibleDescription = "27"
        Me.CheckBox200.AccessibleName = "1"
        Me.CheckBox200.AutoSize = True
        Me.CheckBox200.Location = New System.Drawing.Point(331, 229)
        Me.CheckBox200.Name = "CheckBox200"
        Me.CheckBox200.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox200.TabIndex = 104
        Me.CheckBox200.Tag = " "
        Me.CheckBox200.Text = " "
        Me.CheckBox200.UseVisualStyleBackColor = True
        '
        'CheckBox201
        '
        Me.CheckBox201.AccessibleDescription = "24"
        Me.CheckBox201.AccessibleName = "5"
        Me.CheckBox201.AutoSize = True
        Me.CheckBox201.Location = New System.Drawing.Point(22, 137)
        Me.CheckBox201.Name = "CheckBox201"
        Me.CheckBox201.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox201.TabIndex = 79
        Me.CheckBox201.Tag = " "
        Me.CheckBox201.Text = " "
        Me.CheckBox201.UseVisualStyleBackColor = True
        '
        'CheckBox202
        '
        Me.CheckBox202.AccessibleDescription = "27"
        Me.CheckBox202.AccessibleName = "2"
        Me.CheckBox202.AutoSize = True
        Me.CheckBox202.Location = New System.Drawing.Point(331, 252)
        Me.CheckBox202.Name = "CheckBox202"
        Me.CheckBox202.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox202.TabIndex = 103
        Me.CheckBox202.Tag = " "
        Me.CheckBox202.Text = " "
        Me.CheckBox202.UseVisualStyleBackColor = True
        '
        'CheckBox203
        '
        Me.CheckBox203.AccessibleDescription = "24"
        Me.CheckBox203.AccessibleName = "4"
        Me.CheckBox203.AutoSize = True
        Me.CheckBox203.Location = New System.Drawing.Point(22, 114)
        Me.CheckBox203.Name = "CheckBox203"
        Me.CheckBox203.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox203.TabIndex = 80
        Me.CheckBox203.Tag = " "
        Me.CheckBox203.Text = " "
        Me.CheckBox203.UseVisualStyleBackColor = True
        '
        'CheckBox204
        '
        Me.CheckBox204.AccessibleDescription = "27"
        Me.CheckBox204.AccessibleName = "3"
        Me.CheckBox204.AutoSize = True
        Me.CheckBox204.Location = New System.Drawing.Point(331, 275)
        Me.CheckBox204.Name = "CheckBox204"
        Me.CheckBox204.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox204.TabIndex = 102
        Me.CheckBox204.Tag = " "
        Me.CheckBox204.Text = " "
        Me.CheckBox204.UseVisualStyleBackColor = True
        '
        'CheckBox205
        '
        Me.CheckBox205.AccessibleDescription = "24"
        Me.CheckBox205.AccessibleName = "3"
        Me.CheckBox205.AutoSize = True
        Me.CheckBox205.Location = New System.Drawing.Point(22, 91)
        Me.CheckBox205.Name = "CheckBox205"
        Me.CheckBox205.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox205.TabIndex = 81
        Me.CheckBox205.Tag = " "
        Me.CheckBox205.Text = " "
        Me.CheckBox205.UseVisualStyleBackColor = True
        '
        'CheckBox206
        '
        Me.CheckBox206.AccessibleDescription = "27"
        Me.CheckBox206.AccessibleName = "4"
        Me.CheckBox206.AutoSize = True
        Me.CheckBox206.Location = New System.Drawing.Point(331, 298)
        Me.CheckBox206.Name = "CheckBox206"
        Me.CheckBox206.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox206.TabIndex = 101
        Me.CheckBox206.Tag = " "
        Me.CheckBox206.Text = " "
        Me.CheckBox206.UseVisualStyleBackColor = True
        '
        'CheckBox207
        '
        Me.CheckBox207.AccessibleDescription = "24"
        Me.CheckBox207.AccessibleName = "2"
        Me.CheckBox207.AutoSize = True
        Me.CheckBox207.Location = New System.Drawing.Point(22, 68)
        Me.CheckBox207.Name = "CheckBox207"
        Me.CheckBox207.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox207.TabIndex = 82
        Me.CheckBox207.Tag = " "
        Me.CheckBox207.Text = " "
        Me.CheckBox207.UseVisualStyleBackColor = True
        '
        'CheckBox208
        '
        Me.CheckBox208.AccessibleDescription = "24"
        Me.CheckBox208.AccessibleName = "1"
        Me.CheckBox208.AutoSize = True
        Me.CheckBox208.Location = New System.Drawing.Point(22, 45)
        Me.CheckBox208.Name = "CheckBox208"
        Me.CheckBox208.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox208.TabIndex = 83
        Me.CheckBox208.Tag = " "
        Me.CheckBox208.Text = " "
        Me.CheckBox208.UseVisualStyleBackColor = True
        '
        'CheckBox209
        '
        Me.CheckBox209.AccessibleDescription = "26"
        Me.CheckBox209.AccessibleName = "1"
        Me.CheckBox209.AutoSize = True
        Me.CheckBox209.Location = New System.Drawing.Point(331, 45)
        Me.CheckBox209.Name = "CheckBox209"
        Me.CheckBox209.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox209.TabIndex = 99
        Me.CheckBox209.Tag = " "
        Me.CheckBox209.Text = " "
        Me.CheckBox209.UseVisualStyleBackColor = True
        '
        'CheckBox210
        '
        Me.CheckBox210.AccessibleDescription = "26"
        Me.CheckBox210.AccessibleName = "0"
        Me.CheckBox210.AutoSize = True
        Me.CheckBox210.Location = New System.Drawing.Point(331, 22)
        Me.CheckBox210.Name = "CheckBox210"
        Me.CheckBox210.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox210.TabIndex = 84
        Me.CheckBox210.Tag = " "
        Me.CheckBox210.Text = " "
        Me.CheckBox210.UseVisualStyleBackColor = True
        '
        'CheckBox211
        '
        Me.CheckBox211.AccessibleDescription = "26"
        Me.CheckBox211.AccessibleName = "2"
        Me.CheckBox211.AutoSize = True
        Me.CheckBox211.Location = New System.Drawing.Point(331, 68)
        Me.CheckBox211.Name = "CheckBox211"
        Me.CheckBox211.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox211.TabIndex = 98
        Me.CheckBox211.Tag = " "
        Me.CheckBox211.Text = " "
        Me.CheckBox211.UseVisualStyleBackColor = True
        '
        'CheckBox212
        '
        Me.CheckBox212.AccessibleDescription = "25"
        Me.CheckBox212.AccessibleName = "7"
        Me.CheckBox212.AutoSize = True
        Me.CheckBox212.Location = New System.Drawing.Point(22, 367)
        Me.CheckBox212.Name = "CheckBox212"
        Me.CheckBox212.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox212.TabIndex = 85
        Me.CheckBox212.Tag = " "
        Me.CheckBox212.Text = " "
        Me.CheckBox212.UseVisualStyleBackColor = True
        '
        'CheckBox213
        '
        Me.CheckBox213.AccessibleDescription = "26"
        Me.CheckBox213.AccessibleName = "3"
        Me.CheckBox213.AutoSize = True
        Me.CheckBox213.Location = New System.Drawing.Point(331, 91)
        Me.CheckBox213.Name = "CheckBox213"
        Me.CheckBox213.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox213.TabIndex = 97
        Me.CheckBox213.Tag = " "
        Me.CheckBox213.Text = " "
        Me.CheckBox213.UseVisualStyleBackColor = True
        '
        'CheckBox214
        '
        Me.CheckBox214.AccessibleDescription = "25"
        Me.CheckBox214.AccessibleName = "6"
        Me.CheckBox214.AutoSize = True
        Me.CheckBox214.Location = New System.Drawing.Point(22, 344)
        Me.CheckBox214.Name = "CheckBox214"
        Me.CheckBox214.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox214.TabIndex = 86
        Me.CheckBox214.Tag = " "
        Me.CheckBox214.Text = " "
        Me.CheckBox214.UseVisualStyleBackColor = True
        '
        'CheckBox215
        '
        Me.CheckBox215.AccessibleDescription = "26"
        Me.CheckBox215.AccessibleName = "4"
        Me.CheckBox215.AutoSize = True
        Me.CheckBox215.Location = New System.Drawing.Point(331, 114)
        Me.CheckBox215.Name = "CheckBox215"
        Me.CheckBox215.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox215.TabIndex = 96
        Me.CheckBox215.Tag = " "
        Me.CheckBox215.Text = " "
        Me.CheckBox215.UseVisualStyleBackColor = True
        '
        'CheckBox216
        '
        Me.CheckBox216.AccessibleDescription = "25"
        Me.CheckBox216.AccessibleName = "5"
        Me.CheckBox216.AutoSize = True
        Me.CheckBox216.Location = New System.Drawing.Point(22, 321)
        Me.CheckBox216.Name = "CheckBox216"
        Me.CheckBox216.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox216.TabIndex = 87
        Me.CheckBox216.Tag = " "
        Me.CheckBox216.Text = " "
        Me.CheckBox216.UseVisualStyleBackColor = True
        '
        'CheckBox217
        '
        Me.CheckBox217.AccessibleDescription = "26"
        Me.CheckBox217.AccessibleName = "5"
        Me.CheckBox217.AutoSize = True
        Me.CheckBox217.Location = New System.Drawing.Point(331, 137)
        Me.CheckBox217.Name = "CheckBox217"
        Me.CheckBox217.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox217.TabIndex = 95
        Me.CheckBox217.Tag = " "
        Me.CheckBox217.Text = " "
        Me.CheckBox217.UseVisualStyleBackColor = True
        '
        'CheckBox218
        '
        Me.CheckBox218.AccessibleDescription = "25"
        Me.CheckBox218.AccessibleName = "4"
        Me.CheckBox218.AutoSize = True
        Me.CheckBox218.Location = New System.Drawing.Point(22, 298)
        Me.CheckBox218.Name = "CheckBox218"
        Me.CheckBox218.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox218.TabIndex = 88
        Me.CheckBox218.Tag = " "
        Me.CheckBox218.Text = " "
        Me.CheckBox218.UseVisualStyleBackColor = True
        '
        'CheckBox219
        '
        Me.CheckBox219.AccessibleDescription = "26"
        Me.CheckBox219.AccessibleName = "6"
        Me.CheckBox219.AutoSize = True
        Me.CheckBox219.Location = New System.Drawing.Point(331, 160)
        Me.CheckBox219.Name = "CheckBox219"
        Me.CheckBox219.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox219.TabIndex = 94
        Me.CheckBox219.Tag = " "
        Me.CheckBox219.Text = " "
        Me.CheckBox219.UseVisualStyleBackColor = True
        '
        'CheckBox220
        '
        Me.CheckBox220.AccessibleDescription = "25"
        Me.CheckBox220.AccessibleName = "3"
        Me.CheckBox220.AutoSize = True
        Me.CheckBox220.Location = New System.Drawing.Point(22, 275)
        Me.CheckBox220.Name = "CheckBox220"
        Me.CheckBox220.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox220.TabIndex = 89
        Me.CheckBox220.Tag = " "
        Me.CheckBox220.Text = " "
        Me.CheckBox220.UseVisualStyleBackColor = True
        '
        'CheckBox221
        '
        Me.CheckBox221.AccessibleDescription = "26"
        Me.CheckBox221.AccessibleName = "7"
        Me.CheckBox221.AutoSize = True
        Me.CheckBox221.Location = New System.Drawing.Point(331, 183)
        Me.CheckBox221.Name = "CheckBox221"
        Me.CheckBox221.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox221.TabIndex = 93
        Me.CheckBox221.Tag = " "
        Me.CheckBox221.Text = " "
        Me.CheckBox221.UseVisualStyleBackColor = True
        '
        'CheckBox222
        '
        Me.CheckBox222.AccessibleDescription = "25"
        Me.CheckBox222.AccessibleName = "2"
        Me.CheckBox222.AutoSize = True
        Me.CheckBox222.Location = New System.Drawing.Point(22, 252)
        Me.CheckBox222.Name = "CheckBox222"
        Me.CheckBox222.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox222.TabIndex = 90
        Me.CheckBox222.Tag = " "
        Me.CheckBox222.Text = " "
        Me.CheckBox222.UseVisualStyleBackColor = True
        '
        'CheckBox223
        '
        Me.CheckBox223.AccessibleDescription = "27"
        Me.CheckBox223.AccessibleName = "0"
        Me.CheckBox223.AutoSize = True
        Me.CheckBox223.Location = New System.Drawing.Point(331, 206)
        Me.CheckBox223.Name = "CheckBox223"
        Me.CheckBox223.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox223.TabIndex = 92
        Me.CheckBox223.Tag = " "
        Me.CheckBox223.Text = " "
        Me.CheckBox223.UseVisualStyleBackColor = True
        '
        'CheckBox224
        '
        Me.CheckBox224.AccessibleDescription = "25"
        Me.CheckBox224.AccessibleName = "1"
        Me.CheckBox224.AutoSize = True
        Me.CheckBox224.Location = New System.Drawing.Point(22, 229)
        Me.CheckBox224.Name = "CheckBox224"
        Me.CheckBox224.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox224.TabIndex = 91
        Me.CheckBox224.Tag = " "
        Me.CheckBox224.Text = " "
        Me.CheckBox224.UseVisualStyleBackColor = True
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.GroupBox8)
        Me.TabPage8.Location = New System.Drawing.Point(4, 40)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Size = New System.Drawing.Size(865, 526)
        Me.TabPage8.TabIndex = 7
        Me.TabPage8.Tag = "9"
        Me.TabPage8.Text = "TabPage8"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.CheckBox225)
        Me.GroupBox8.Controls.Add(Me.CheckBox226)
        Me.GroupBox8.Controls.Add(Me.CheckBox227)
        Me.GroupBox8.Controls.Add(Me.CheckBox228)
        Me.GroupBox8.Controls.Add(Me.CheckBox229)
        Me.GroupBox8.Controls.Add(Me.CheckBox230)
        Me.GroupBox8.Controls.Add(Me.CheckBox231)
        Me.GroupBox8.Controls.Add(Me.CheckBox232)
        Me.GroupBox8.Controls.Add(Me.CheckBox233)
        Me.GroupBox8.Controls.Add(Me.CheckBox234)
        Me.GroupBox8.Controls.Add(Me.CheckBox235)
        Me.GroupBox8.Controls.Add(Me.CheckBox236)
        Me.GroupBox8.Controls.Add(Me.CheckBox237)
        Me.GroupBox8.Controls.Add(Me.CheckBox238)
        Me.GroupBox8.Controls.Add(Me.CheckBox239)
        Me.GroupBox8.Controls.Add(Me.CheckBox240)
        Me.GroupBox8.Controls.Add(Me.CheckBox241)
        Me.GroupBox8.Controls.Add(Me.CheckBox242)
        Me.GroupBox8.Controls.Add(Me.CheckBox243)
        Me.GroupBox8.Controls.Add(Me.CheckBox244)
        Me.GroupBox8.Controls.Add(Me.CheckBox245)
        Me.GroupBox8.Controls.Add(Me.CheckBox246)
        Me.GroupBox8.Controls.Add(Me.CheckBox247)
        Me.GroupBox8.Controls.Add(Me.CheckBox248)
        Me.GroupBox8.Controls.Add(Me.CheckBox249)
        Me.GroupBox8.Controls.Add(Me.CheckBox250)
        Me.GroupBox8.Controls.Add(Me.CheckBox251)
        Me.GroupBox8.Controls.Add(Me.CheckBox252)
        Me.GroupBox8.Controls.Add(Me.CheckBox253)
        Me.GroupBox8.Controls.Add(Me.CheckBox254)
        Me.GroupBox8.Controls.Add(Me.CheckBox255)
        Me.GroupBox8.Controls.Add(Me.CheckBox256)
        Me.GroupBox8.Location = New System.Drawing.Point(66, 55)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(643, 399)
        Me.GroupBox8.TabIndex = 115
        Me.GroupBox8.TabStop = False
        '
        'CheckBox225
        '
        Me.CheckBox225.AccessibleDescription = "28"
        Me.CheckBox225.AccessibleName = "0"
        Me.CheckBox225.AutoSize = True
        Me.CheckBox225.Location = New System.Drawing.Point(22, 22)
        Me.CheckBox225.Name = "CheckBox225"
        Me.CheckBox225.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox225.TabIndex = 100
        Me.CheckBox225.Tag = " "
        Me.CheckBox225.Text = " "
        Me.CheckBox225.UseVisualStyleBackColor = True
        '
        'CheckBox226
        '
        Me.CheckBox226.AccessibleDescription = "31"
        Me.CheckBox226.AccessibleName = "6"
        Me.CheckBox226.AutoSize = True
        Me.CheckBox226.Location = New System.Drawing.Point(331, 344)
        Me.CheckBox226.Name = "CheckBox226"
        Me.CheckBox226.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox226.TabIndex = 107
        Me.CheckBox226.Tag = " "
        Me.CheckBox226.Text = " "
        Me.CheckBox226.UseVisualStyleBackColor = True
        '
        'CheckBox227
        '
        Me.CheckBox227.AccessibleDescription = "29"
        Me.CheckBox227.AccessibleName = "0"
        Me.CheckBox227.AutoSize = True
        Me.CheckBox227.Location = New System.Drawing.Point(22, 206)
        Me.CheckBox227.Name = "CheckBox227"
        Me.CheckBox227.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox227.TabIndex = 76
        Me.CheckBox227.Tag = " "
        Me.CheckBox227.Text = " "
        Me.CheckBox227.UseVisualStyleBackColor = True
        '
        'CheckBox228
        '
        Me.CheckBox228.AccessibleDescription = "31"
        Me.CheckBox228.AccessibleName = "7"
        Me.CheckBox228.AutoSize = True
        Me.CheckBox228.Location = New System.Drawing.Point(331, 367)
        Me.CheckBox228.Name = "CheckBox228"
        Me.CheckBox228.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox228.TabIndex = 106
        Me.CheckBox228.Tag = " "
        Me.CheckBox228.Text = " "
        Me.CheckBox228.UseVisualStyleBackColor = True
        '
        'CheckBox229
        '
        Me.CheckBox229.AccessibleDescription = "28"
        Me.CheckBox229.AccessibleName = "7"
        Me.CheckBox229.AutoSize = True
        Me.CheckBox229.Location = New System.Drawing.Point(22, 183)
        Me.CheckBox229.Name = "CheckBox229"
        Me.CheckBox229.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox229.TabIndex = 77
        Me.CheckBox229.Tag = " "
        Me.CheckBox229.Text = " "
        Me.CheckBox229.UseVisualStyleBackColor = True
        '
        'CheckBox230
        '
        Me.CheckBox230.AccessibleDescription = "31"
        Me.CheckBox230.AccessibleName = "5"
        Me.CheckBox230.AutoSize = True
        Me.CheckBox230.Location = New System.Drawing.Point(331, 321)
        Me.CheckBox230.Name = "CheckBox230"
        Me.CheckBox230.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox230.TabIndex = 105
        Me.CheckBox230.Tag = " "
        Me.CheckBox230.Text = " "
        Me.CheckBox230.UseVisualStyleBackColor = True
        '
        'CheckBox231
        '
        Me.CheckBox231.AccessibleDescription = "28"
        Me.CheckBox231.AccessibleName = "6"
        Me.CheckBox231.AutoSize = True
        Me.CheckBox231.Location = New System.Drawing.Point(22, 160)
        Me.CheckBox231.Name = "CheckBox231"
        Me.CheckBox231.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox231.TabIndex = 78
        Me.CheckBox231.Tag = " "
        Me.CheckBox231.Text = " "
        Me.CheckBox231.UseVisualStyleBackColor = True
        '
        'CheckBox232
        '
        Me.CheckBox232.AccessibleDescription = "31"
        Me.CheckBox232.AccessibleName = "1"
        Me.CheckBox232.AutoSize = True
        Me.CheckBox232.Location = New System.Drawing.Point(331, 229)
        Me.CheckBox232.Name = "CheckBox232"
        Me.CheckBox232.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox232.TabIndex = 104
        Me.CheckBox232.Tag = " "
        Me.CheckBox232.Text = " "
        Me.CheckBox232.UseVisualStyleBackColor = True
        '
        'CheckBox233
        '
        Me.CheckBox233.AccessibleDescription = "28"
        Me.CheckBox233.AccessibleName = "5"
        Me.CheckBox233.AutoSize = True
        Me.CheckBox233.Location = New System.Drawing.Point(22, 137)
        Me.CheckBox233.Name = "CheckBox233"
        Me.CheckBox233.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox233.TabIndex = 79
        Me.CheckBox233.Tag = " "
        Me.CheckBox233.Text = " "
        Me.CheckBox233.UseVisualStyleBackColor = True
        '
        'CheckBox234
        '
        Me.CheckBox234.AccessibleDescription = "31"
        Me.CheckBox234.AccessibleName = "2"
        Me.CheckBox234.AutoSize = True
        Me.CheckBox234.Location = New System.Drawing.Point(331, 252)
        Me.CheckBox234.Name = "CheckBox234"
        Me.CheckBox234.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox234.TabIndex = 103
        Me.CheckBox234.Tag = " "
        Me.CheckBox234.Text = " "
        Me.CheckBox234.UseVisualStyleBackColor = True
        '
        'CheckBox235
        '
        Me.CheckBox235.AccessibleDescription = "28"
        Me.CheckBox235.AccessibleName = "4"
        Me.CheckBox235.AutoSize = True
        Me.CheckBox235.Location = New System.Drawing.Point(22, 114)
        Me.CheckBox235.Name = "CheckBox235"
        Me.CheckBox235.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox235.TabIndex = 80
        Me.CheckBox235.Tag = " "
        Me.CheckBox235.Text = " "
        Me.CheckBox235.UseVisualStyleBackColor = True
        '
        'CheckBox236
        '
        Me.CheckBox236.AccessibleDescription = "31"
        Me.CheckBox236.AccessibleName = "3"
        Me.CheckBox236.AutoSize = True
        Me.CheckBox236.Location = New System.Drawing.Point(331, 275)
        Me.CheckBox236.Name = "CheckBox236"
        Me.CheckBox236.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox236.TabIndex = 102
        Me.CheckBox236.Tag = " "
        Me.CheckBox236.Text = " "
        Me.CheckBox236.UseVisualStyleBackColor = True
        '
        'CheckBox237
        '
        Me.CheckBox237.AccessibleDescription = "28"
        Me.CheckBox237.AccessibleName = "3"
        Me.CheckBox237.AutoSize = True
        Me.CheckBox237.Location = New System.Drawing.Point(22, 91)
        Me.CheckBox237.Name = "CheckBox237"
        Me.CheckBox237.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox237.TabIndex = 81
        Me.CheckBox237.Tag = " "
        Me.CheckBox237.Text = " "
        Me.CheckBox237.UseVisualStyleBackColor = True
        '
        'CheckBox238
        '
        Me.CheckBox238.AccessibleDescription = "31"
        Me.CheckBox238.AccessibleName = "4"
        Me.CheckBox238.AutoSize = True
        Me.CheckBox238.Location = New System.Drawing.Point(331, 298)
        Me.CheckBox238.Name = "CheckBox238"
        Me.CheckBox238.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox238.TabIndex = 101
        Me.CheckBox238.Tag = " "
        Me.CheckBox238.Text = " "
        Me.CheckBox238.UseVisualStyleBackColor = True
        '
        'CheckBox239
        '
        Me.CheckBox239.AccessibleDescription = "28"
        Me.CheckBox239.AccessibleName = "2"
        Me.CheckBox239.AutoSize = True
        Me.CheckBox239.Location = New System.Drawing.Point(22, 68)
        Me.CheckBox239.Name = "CheckBox239"
        Me.CheckBox239.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox239.TabIndex = 82
        Me.CheckBox239.Tag = " "
        Me.CheckBox239.Text = " "
        Me.CheckBox239.UseVisualStyleBackColor = True
        '
        'CheckBox240
        '
        Me.CheckBox240.AccessibleDescription = "28"
        Me.CheckBox240.AccessibleName = "1"
        Me.CheckBox240.AutoSize = True
        Me.CheckBox240.Location = New System.Drawing.Point(22, 45)
        Me.CheckBox240.Name = "CheckBox240"
        Me.CheckBox240.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox240.TabIndex = 83
        Me.CheckBox240.Tag = " "
        Me.CheckBox240.Text = " "
        Me.CheckBox240.UseVisualStyleBackColor = True
        '
        'CheckBox241
        '
        Me.CheckBox241.AccessibleDescription = "30"
        Me.CheckBox241.AccessibleName = "1"
        Me.CheckBox241.AutoSize = True
        Me.CheckBox241.Location = New System.Drawing.Point(331, 45)
        Me.CheckBox241.Name = "CheckBox241"
        Me.CheckBox241.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox241.TabIndex = 99
        Me.CheckBox241.Tag = " "
        Me.CheckBox241.Text = " "
        Me.CheckBox241.UseVisualStyleBackColor = True
        '
        'CheckBox242
        '
        Me.CheckBox242.AccessibleDescription = "30"
        Me.CheckBox242.AccessibleName = "0"
        Me.CheckBox242.AutoSize = True
        Me.CheckBox242.Location = New System.Drawing.Point(331, 22)
        Me.CheckBox242.Name = "CheckBox242"
        Me.CheckBox242.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox242.TabIndex = 84
        Me.CheckBox242.Tag = " "
        Me.CheckBox242.Text = " "
        Me.CheckBox242.UseVisualStyleBackColor = True
        '
        'CheckBox243
        '
        Me.CheckBox243.AccessibleDescription = "30"
        Me.CheckBox243.AccessibleName = "2"
        Me.CheckBox243.AutoSize = True
        Me.CheckBox243.Location = New System.Drawing.Point(331, 68)
        Me.CheckBox243.Name = "CheckBox243"
        Me.CheckBox243.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox243.TabIndex = 98
        Me.CheckBox243.Tag = " "
        Me.CheckBox243.Text = " "
        Me.CheckBox243.UseVisualStyleBackColor = True
        '
        'CheckBox244
        '
        Me.CheckBox244.AccessibleDescription = "29"
        Me.CheckBox244.AccessibleName = "7"
        Me.CheckBox244.AutoSize = True
        Me.CheckBox244.Location = New System.Drawing.Point(22, 367)
        Me.CheckBox244.Name = "CheckBox244"
        Me.CheckBox244.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox244.TabIndex = 85
        Me.CheckBox244.Tag = " "
        Me.CheckBox244.Text = " "
        Me.CheckBox244.UseVisualStyleBackColor = True
        '
        'CheckBox245
        '
        Me.CheckBox245.AccessibleDescription = "30"
        Me.CheckBox245.AccessibleName = "3"
        Me.CheckBox245.AutoSize = True
        Me.CheckBox245.Location = New System.Drawing.Point(331, 91)
        Me.CheckBox245.Name = "CheckBox245"
        Me.CheckBox245.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox245.TabIndex = 97
        Me.CheckBox245.Tag = " "
        Me.CheckBox245.Text = " "
        Me.CheckBox245.UseVisualStyleBackColor = True
        '
        'CheckBox246
        '
        Me.CheckBox246.AccessibleDescription = "29"
        Me.CheckBox246.AccessibleName = "6"
        Me.CheckBox246.AutoSize = True
        Me.CheckBox246.Location = New System.Drawing.Point(22, 344)
        Me.CheckBox246.Name = "CheckBox246"
        Me.CheckBox246.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox246.TabIndex = 86
        Me.CheckBox246.Tag = " "
        Me.CheckBox246.Text = " "
        Me.CheckBox246.UseVisualStyleBackColor = True
        '
        'CheckBox247
        '
        Me.CheckBox247.AccessibleDescription = "30"
        Me.CheckBox247.AccessibleName = "4"
        Me.CheckBox247.AutoSize = True
        Me.CheckBox247.Location = New System.Drawing.Point(331, 114)
        Me.CheckBox247.Name = "CheckBox247"
        Me.CheckBox247.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox247.TabIndex = 96
        Me.CheckBox247.Tag = " "
        Me.CheckBox247.Text = " "
        Me.CheckBox247.UseVisualStyleBackColor = True
        '
        'CheckBox248
        '
        Me.CheckBox248.AccessibleDescription = "29"
        Me.CheckBox248.AccessibleName = "5"
        Me.CheckBox248.AutoSize = True
        Me.CheckBox248.Location = New System.Drawing.Point(22, 321)
        Me.CheckBox248.Name = "CheckBox248"
        Me.CheckBox248.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox248.TabIndex = 87
        Me.CheckBox248.Tag = " "
        Me.CheckBox248.Text = " "
        Me.CheckBox248.UseVisualStyleBackColor = True
        '
        'CheckBox249
        '
        Me.CheckBox249.AccessibleDescription = "30"
        Me.CheckBox249.AccessibleName = "5"
        Me.CheckBox249.AutoSize = True
        Me.CheckBox249.Location = New System.Drawing.Point(331, 137)
        Me.CheckBox249.Name = "CheckBox249"
        Me.CheckBox249.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox249.TabIndex = 95
        Me.CheckBox249.Tag = " "
        Me.CheckBox249.Text = " "
        Me.CheckBox249.UseVisualStyleBackColor = True
        '
        'CheckBox250
        '
        Me.CheckBox250.AccessibleDescription = "29"
        Me.CheckBox250.AccessibleName = "4"
        Me.CheckBox250.AutoSize = True
        Me.CheckBox250.Location = New System.Drawing.Point(22, 298)
        Me.CheckBox250.Name = "CheckBox250"
        Me.CheckBox250.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox250.TabIndex = 88
        Me.CheckBox250.Tag = " "
        Me.CheckBox250.Text = " "
        Me.CheckBox250.UseVisualStyleBackColor = True
        '
        'CheckBox251
        '
        Me.CheckBox251.AccessibleDescription = "30"
        Me.CheckBox251.AccessibleName = "6"
        Me.CheckBox251.AutoSize = True
        Me.CheckBox251.Location = New System.Drawing.Point(331, 160)
        Me.CheckBox251.Name = "CheckBox251"
        Me.CheckBox251.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox251.TabIndex = 94
        Me.CheckBox251.Tag = " "
        Me.CheckBox251.Text = " "
        Me.CheckBox251.UseVisualStyleBackColor = True
        '
        'CheckBox252
        '
        Me.CheckBox252.AccessibleDescription = "29"
        Me.CheckBox252.AccessibleName = "3"
        Me.CheckBox252.AutoSize = True
        Me.CheckBox252.Location = New System.Drawing.Point(22, 275)
        Me.CheckBox252.Name = "CheckBox252"
        Me.CheckBox252.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox252.TabIndex = 89
        Me.CheckBox252.Tag = " "
        Me.CheckBox252.Text = " "
        Me.CheckBox252.UseVisualStyleBackColor = True
        '
        'CheckBox253
        '
        Me.CheckBox253.AccessibleDescription = "30"
        Me.CheckBox253.AccessibleName = "7"
        Me.CheckBox253.AutoSize = True
        Me.CheckBox253.Location = New System.Drawing.Point(331, 183)
        Me.CheckBox253.Name = "CheckBox253"
        Me.CheckBox253.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox253.TabIndex = 93
        Me.CheckBox253.Tag = " "
        Me.CheckBox253.Text = " "
        Me.CheckBox253.UseVisualStyleBackColor = True
        '
        'CheckBox254
        '
        Me.CheckBox254.AccessibleDescription = "29"
        Me.CheckBox254.AccessibleName = "2"
        Me.CheckBox254.AutoSize = True
        Me.CheckBox254.Location = New System.Drawing.Point(22, 252)
        Me.CheckBox254.Name = "CheckBox254"
        Me.CheckBox254.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox254.TabIndex = 90
        Me.CheckBox254.Tag = " "
        Me.CheckBox254.Text = " "
        Me.CheckBox254.UseVisualStyleBackColor = True
        '
        'CheckBox255
        '
        Me.CheckBox255.AccessibleDescription = "31"
        Me.CheckBox255.AccessibleName = "0"
        Me.CheckBox255.AutoSize = True
        Me.CheckBox255.Location = New System.Drawing.Point(331, 206)
        Me.CheckBox255.Name = "CheckBox255"
        Me.CheckBox255.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox255.TabIndex = 92
        Me.CheckBox255.Tag = " "
        Me.CheckBox255.Text = " "
        Me.CheckBox255.UseVisualStyleBackColor = True
        '
        'CheckBox256
        '
        Me.CheckBox256.AccessibleDescription = "29"
        Me.CheckBox256.AccessibleName = "1"
        Me.CheckBox256.AutoSize = True
        Me.CheckBox256.Location = New System.Drawing.Point(22, 229)
        Me.CheckBox256.Name = "CheckBox256"
        Me.CheckBox256.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox256.TabIndex = 91
        Me.CheckBox256.Tag = " "
        Me.CheckBox256.Text = " "
        Me.CheckBox256.UseVisualStyleBackColor = True
        '
        'TabPage9
        '
        Me.TabPage9.Controls.Add(Me.GroupBox9)
        Me.TabPage9.Location = New System.Drawing.Point(4, 40)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Size = New System.Drawing.Size(865, 526)
        Me.TabPage9.TabIndex = 8
        Me.TabPage9.Tag = "10"
        Me.TabPage9.Text = "TabPage9"
        Me.TabPage9.UseVisualStyleBackColor = True
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.CheckBox257)
        Me.GroupBox9.Controls.Add(Me.CheckBox258)
        Me.GroupBox9.Controls.Add(Me.CheckBox259)
        Me.GroupBox9.Controls.Add(Me.CheckBox260)
        Me.GroupBox9.Controls.Add(Me.CheckBox261)
        Me.GroupBox9.Controls.Add(Me.CheckBox262)
        Me.GroupBox9.Controls.Add(Me.CheckBox263)
        Me.GroupBox9.Controls.Add(Me.CheckBox264)
        Me.GroupBox9.Controls.Add(Me.CheckBox265)
        Me.GroupBox9.Controls.Add(Me.CheckBox266)
        Me.GroupBox9.Controls.Add(Me.CheckBox267)
        Me.GroupBox9.Controls.Add(Me.CheckBox268)
        Me.GroupBox9.Controls.Add(Me.CheckBox269)
        Me.GroupBox9.Controls.Add(Me.CheckBox270)
        Me.GroupBox9.Controls.Add(Me.CheckBox271)
        Me.GroupBox9.Controls.Add(Me.CheckBox272)
        Me.GroupBox9.Controls.Add(Me.CheckBox273)
        Me.GroupBox9.Controls.Add(Me.CheckBox274)
        Me.GroupBox9.Controls.Add(Me.CheckBox275)
        Me.GroupBox9.Controls.Add(Me.CheckBox276)
        Me.GroupBox9.Controls.Add(Me.CheckBox277)
        Me.GroupBox9.Controls.Add(Me.CheckBox278)
        Me.GroupBox9.Controls.Add(Me.CheckBox279)
        Me.GroupBox9.Controls.Add(Me.CheckBox280)
        Me.GroupBox9.Controls.Add(Me.CheckBox281)
        Me.GroupBox9.Controls.Add(Me.CheckBox282)
        Me.GroupBox9.Controls.Add(Me.CheckBox283)
        Me.GroupBox9.Controls.Add(Me.CheckBox284)
        Me.GroupBox9.Controls.Add(Me.CheckBox285)
        Me.GroupBox9.Controls.Add(Me.CheckBox286)
        Me.GroupBox9.Controls.Add(Me.CheckBox287)
        Me.GroupBox9.Controls.Add(Me.CheckBox288)
        Me.GroupBox9.Location = New System.Drawing.Point(66, 55)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(643, 399)
        Me.GroupBox9.TabIndex = 116
        Me.GroupBox9.TabStop = False
        '
        'CheckBox257
        '
        Me.CheckBox257.AccessibleDescription = "32"
        Me.CheckBox257.AccessibleName = "0"
        Me.CheckBox257.AutoSize = True
        Me.CheckBox257.Location = New System.Drawing.Point(22, 22)
        Me.CheckBox257.Name = "CheckBox257"
        Me.CheckBox257.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox257.TabIndex = 100
        Me.CheckBox257.Tag = " "
        Me.CheckBox257.Text = " "
        Me.CheckBox257.UseVisualStyleBackColor = True
        '
        'CheckBox258
        '
        Me.CheckBox258.AccessibleDescription = "35"
        Me.CheckBox258.AccessibleName = "6"
        Me.CheckBox258.AutoSize = True
        Me.CheckBox258.Location = New System.Drawing.Point(331, 344)
        Me.CheckBox258.Name = "CheckBox258"
        Me.CheckBox258.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox258.TabIndex = 107
        Me.CheckBox258.Tag = " "
        Me.CheckBox258.Text = " "
        Me.CheckBox258.UseVisualStyleBackColor = True
        '
        'CheckBox259
        '
        Me.CheckBox259.AccessibleDescription = "33"
        Me.CheckBox259.AccessibleName = "0"
        Me.CheckBox259.AutoSize = True
        Me.CheckBox259.Location = New System.Drawing.Point(22, 206)
        Me.CheckBox259.Name = "CheckBox259"
        Me.CheckBox259.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox259.TabIndex = 76
        Me.CheckBox259.Tag = " "
        Me.CheckBox259.Text = " "
        Me.CheckBox259.UseVisualStyleBackColor = True
        '
        'CheckBox260
        '
        Me.CheckBox260.AccessibleDescription = "35"
        Me.CheckBox260.AccessibleName = "7"
        Me.CheckBox260.AutoSize = True
        Me.CheckBox260.Location = New System.Drawing.Point(331, 367)
        Me.CheckBox260.Name = "CheckBox260"
        Me.CheckBox260.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox260.TabIndex = 106
        Me.CheckBox260.Tag = " "
        Me.CheckBox260.Text = " "
        Me.CheckBox260.UseVisualStyleBackColor = True
        '
        'CheckBox261
        '
        Me.CheckBox261.AccessibleDescription = "32"
        Me.CheckBox261.AccessibleName = "7"
        Me.CheckBox261.AutoSize = True
        Me.CheckBox261.Location = New System.Drawing.Point(22, 183)
        Me.CheckBox261.Name = "CheckBox261"
        Me.CheckBox261.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox261.TabIndex = 77
        Me.CheckBox261.Tag = " "
        Me.CheckBox261.Text = " "
        Me.CheckBox261.UseVisualStyleBackColor = True
        '
        'CheckBox262
        '
        Me.CheckBox262.AccessibleDescription = "35"
        Me.CheckBox262.AccessibleName = "5"
        Me.CheckBox262.AutoSize = True
        Me.CheckBox262.Location = New System.Drawing.Point(331, 321)
        Me.CheckBox262.Name = "CheckBox262"
        Me.CheckBox262.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox262.TabIndex = 105
        Me.CheckBox262.Tag = " "
        Me.CheckBox262.Text = " "
        Me.CheckBox262.UseVisualStyleBackColor = True
        '
        'CheckBox263
        '
        Me.CheckBox263.AccessibleDescription = "32"
        Me.CheckBox263.AccessibleName = "6"
        Me.CheckBox263.AutoSize = True
        Me.CheckBox263.Location = New System.Drawing.Point(22, 160)
        Me.CheckBox263.Name = "CheckBox263"
        Me.CheckBox263.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox263.TabIndex = 78
        Me.CheckBox263.Tag = " "
        Me.CheckBox263.Text = " "
        Me.CheckBox263.UseVisualStyleBackColor = True
        '
        'CheckBox264
        '
        Me.CheckBox264.AccessibleDescription = "35"
        Me.CheckBox264.AccessibleName = "1"
        Me.CheckBox264.AutoSize = True
        Me.CheckBox264.Location = New System.Drawing.Point(331, 229)
        Me.CheckBox264.Name = "CheckBox264"
        Me.CheckBox264.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox264.TabIndex = 104
        Me.CheckBox264.Tag = " "
        Me.CheckBox264.Text = " "
        Me.CheckBox264.UseVisualStyleBackColor = True
        '
        'CheckBox265
        '
        Me.CheckBox265.AccessibleDescription = "32"
        Me.CheckBox265.AccessibleName = "5"
        Me.CheckBox265.AutoSize = True
        Me.CheckBox265.Location = New System.Drawing.Point(22, 137)
        Me.CheckBox265.Name = "CheckBox265"
        Me.CheckBox265.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox265.TabIndex = 79
        Me.CheckBox265.Tag = " "
        Me.CheckBox265.Text = " "
        Me.CheckBox265.UseVisualStyleBackColor = True
        '
        'CheckBox266
        '
        Me.CheckBox266.AccessibleDescription = "35"
        Me.CheckBox266.AccessibleName = "2"
        Me.CheckBox266.AutoSize = True
        Me.CheckBox266.Location = New System.Drawing.Point(331, 252)
        Me.CheckBox266.Name = "CheckBox266"
        Me.CheckBox266.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox266.TabIndex = 103
        Me.CheckBox266.Tag = " "
        Me.CheckBox266.Text = " "
        Me.CheckBox266.UseVisualStyleBackColor = True
        '
        'CheckBox267
        '
        Me.CheckBox267.AccessibleDescription = "32"
        Me.CheckBox267.AccessibleName = "4"
        Me.CheckBox267.AutoSize = True
        Me.CheckBox267.Location = New System.Drawing.Point(22, 114)
        Me.CheckBox267.Name = "CheckBox267"
        Me.CheckBox267.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox267.TabIndex = 80
        Me.CheckBox267.Tag = " "
        Me.CheckBox267.Text = " "
        Me.CheckBox267.UseVisualStyleBackColor = True
        '
        'CheckBox268
        '
        Me.CheckBox268.AccessibleDescription = "35"
        Me.CheckBox268.AccessibleName = "3"
        Me.CheckBox268.AutoSize = True
        Me.CheckBox268.Location = New System.Drawing.Point(331, 275)
        Me.CheckBox268.Name = "CheckBox268"
        Me.CheckBox268.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox268.TabIndex = 102
        Me.CheckBox268.Tag = " "
        Me.CheckBox268.Text = " "
        Me.CheckBox268.UseVisualStyleBackColor = True
        '
        'CheckBox269
        '
        Me.CheckBox269.AccessibleDescription = "32"
        Me.CheckBox269.AccessibleName = "3"
        Me.CheckBox269.AutoSize = True
        Me.CheckBox269.Location = New System.Drawing.Point(22, 91)
        Me.CheckBox269.Name = "CheckBox269"
        Me.CheckBox269.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox269.TabIndex = 81
        Me.CheckBox269.Tag = " "
        Me.CheckBox269.Text = " "
        Me.CheckBox269.UseVisualStyleBackColor = True
        '
        'CheckBox270
        '
        Me.CheckBox270.AccessibleDescription = "35"
        Me.CheckBox270.AccessibleName = "4"
        Me.CheckBox270.AutoSize = True
        Me.CheckBox270.Location = New System.Drawing.Point(331, 298)
        Me.CheckBox270.Name = "CheckBox270"
        Me.CheckBox270.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox270.TabIndex = 101
        Me.CheckBox270.Tag = " "
        Me.CheckBox270.Text = " "
        Me.CheckBox270.UseVisualStyleBackColor = True
        '
        'CheckBox271
        '
        Me.CheckBox271.AccessibleDescription = "32"
        Me.CheckBox271.AccessibleName = "2"
        Me.CheckBox271.AutoSize = True
        Me.CheckBox271.Location = New System.Drawing.Point(22, 68)
        Me.CheckBox271.Name = "CheckBox271"
        Me.CheckBox271.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox271.TabIndex = 82
        Me.CheckBox271.Tag = " "
        Me.CheckBox271.Text = " "
        Me.CheckBox271.UseVisualStyleBackColor = True
        '
        'CheckBox272
        '
        Me.CheckBox272.AccessibleDescription = "32"
        Me.CheckBox272.AccessibleName = "1"
        Me.CheckBox272.AutoSize = True
        Me.CheckBox272.Location = New System.Drawing.Point(22, 45)
        Me.CheckBox272.Name = "CheckBox272"
        Me.CheckBox272.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox272.TabIndex = 83
        Me.CheckBox272.Tag = " "
        Me.CheckBox272.Text = " "
        Me.CheckBox272.UseVisualStyleBackColor = True
        '
        'CheckBox273
        '
        Me.CheckBox273.AccessibleDescription = "34"
        Me.CheckBox273.AccessibleName = "1"
        Me.CheckBox273.AutoSize = True
        Me.CheckBox273.Location = New System.Drawing.Point(331, 45)
        Me.CheckBox273.Name = "CheckBox273"
        Me.CheckBox273.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox273.TabIndex = 99
        Me.CheckBox273.Tag = " "
        Me.CheckBox273.Text = " "
        Me.CheckBox273.UseVisualStyleBackColor = True
        '
        'CheckBox274
        '
        Me.CheckBox274.AccessibleDescription = "34"
        Me.CheckBox274.AccessibleName = "0"
        Me.CheckBox274.AutoSize = True
        Me.CheckBox274.Location = New System.Drawing.Point(331, 22)
        Me.CheckBox274.Name = "CheckBox274"
        Me.CheckBox274.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox274.TabIndex = 84
        Me.CheckBox274.Tag = " "
        Me.CheckBox274.Text = " "
        Me.CheckBox274.UseVisualStyleBackColor = True
        '
        'CheckBox275
        '
        Me.CheckBox275.AccessibleDescription = "34"
        Me.CheckBox275.AccessibleName = "2"
        Me.CheckBox275.AutoSize = True
        Me.CheckBox275.Location = New System.Drawing.Point(331, 68)
        Me.CheckBox275.Name = "CheckBox275"
        Me.CheckBox275.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox275.TabIndex = 98
        Me.CheckBox275.Tag = " "
        Me.CheckBox275.Text = " "
        Me.CheckBox275.UseVisualStyleBackColor = True
        '
        'CheckBox276
        '
        Me.CheckBox276.AccessibleDescription = "33"
        Me.CheckBox276.AccessibleName = "7"
        Me.CheckBox276.AutoSize = True
        Me.CheckBox276.Location = New System.Drawing.Point(22, 367)
        Me.CheckBox276.Name = "CheckBox276"
        Me.CheckBox276.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox276.TabIndex = 85
        Me.CheckBox276.Tag = " "
        Me.CheckBox276.Text = " "
        Me.CheckBox276.UseVisualStyleBackColor = True
        '
        'CheckBox277
        '
        Me.CheckBox277.AccessibleDescription = "34"
        Me.CheckBox277.AccessibleName = "3"
        Me.CheckBox277.AutoSize = True
        Me.CheckBox277.Location = New System.Drawing.Point(331, 91)
        Me.CheckBox277.Name = "CheckBox277"
        Me.CheckBox277.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox277.TabIndex = 97
        Me.CheckBox277.Tag = " "
        Me.CheckBox277.Text = " "
        Me.CheckBox277.UseVisualStyleBackColor = True
        '
        'CheckBox278
        '
        Me.CheckBox278.AccessibleDescription = "33"
        Me.CheckBox278.AccessibleName = "6"
        Me.CheckBox278.AutoSize = True
        Me.CheckBox278.Location = New System.Drawing.Point(22, 344)
        Me.CheckBox278.Name = "CheckBox278"
        Me.CheckBox278.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox278.TabIndex = 86
        Me.CheckBox278.Tag = " "
        Me.CheckBox278.Text = " "
        Me.CheckBox278.UseVisualStyleBackColor = True
        '
        'CheckBox279
        '
        Me.CheckBox279.AccessibleDescription = "34"
        Me.CheckBox279.AccessibleName = "4"
        Me.CheckBox279.AutoSize = True
        Me.CheckBox279.Location = New System.Drawing.Point(331, 114)
        Me.CheckBox279.Name = "CheckBox279"
        Me.CheckBox279.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox279.TabIndex = 96
        Me.CheckBox279.Tag = " "
        Me.CheckBox279.Text = " "
        Me.CheckBox279.UseVisualStyleBackColor = True
        '
        'CheckBox280
        '
        Me.CheckBox280.AccessibleDescription = "33"
        Me.CheckBox280.AccessibleName = "5"
        Me.CheckBox280.AutoSize = True
        Me.CheckBox280.Location = New System.Drawing.Point(22, 321)
        Me.CheckBox280.Name = "CheckBox280"
        Me.CheckBox280.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox280.TabIndex = 87
        Me.CheckBox280.Tag = " "
        Me.CheckBox280.Text = " "
        Me.CheckBox280.UseVisualStyleBackColor = True
        '
        'CheckBox281
        '
        Me.CheckBox281.AccessibleDescription = "34"
    End Sub

End Class
