Partial Class FrmDosi
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart3()
        Me.HScrollBar2_10.TabIndex = 63
        Me.TextBox2_10.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox2_10.Location = New System.Drawing.Point(0, 285)
        Me.TextBox2_10.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox2_10.Name = "TextBox2_10"
        Me.TextBox2_10.ReadOnly = True
        Me.TextBox2_10.Size = New System.Drawing.Size(65, 21)
        Me.TextBox2_10.TabIndex = 62
        Me.TextBox2_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.HScrollBar2_9.LargeChange = 1
        Me.HScrollBar2_9.Location = New System.Drawing.Point(69, 263)
        Me.HScrollBar2_9.Maximum = 255
        Me.HScrollBar2_9.Name = "HScrollBar2_9"
        Me.HScrollBar2_9.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar2_9.TabIndex = 61
        Me.TextBox2_9.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox2_9.Location = New System.Drawing.Point(0, 264)
        Me.TextBox2_9.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox2_9.Name = "TextBox2_9"
        Me.TextBox2_9.ReadOnly = True
        Me.TextBox2_9.Size = New System.Drawing.Size(65, 21)
        Me.TextBox2_9.TabIndex = 60
        Me.TextBox2_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.HScrollBar2_8.LargeChange = 1
        Me.HScrollBar2_8.Location = New System.Drawing.Point(69, 226)
        Me.HScrollBar2_8.Maximum = 255
        Me.HScrollBar2_8.Name = "HScrollBar2_8"
        Me.HScrollBar2_8.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar2_8.TabIndex = 59
        Me.TextBox2_8.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox2_8.Location = New System.Drawing.Point(0, 227)
        Me.TextBox2_8.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox2_8.Name = "TextBox2_8"
        Me.TextBox2_8.ReadOnly = True
        Me.TextBox2_8.Size = New System.Drawing.Size(65, 21)
        Me.TextBox2_8.TabIndex = 58
        Me.TextBox2_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.HScrollBar2_7.LargeChange = 1
        Me.HScrollBar2_7.Location = New System.Drawing.Point(69, 205)
        Me.HScrollBar2_7.Maximum = 255
        Me.HScrollBar2_7.Name = "HScrollBar2_7"
        Me.HScrollBar2_7.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar2_7.TabIndex = 57
        Me.TextBox2_7.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox2_7.Location = New System.Drawing.Point(0, 206)
        Me.TextBox2_7.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox2_7.Name = "TextBox2_7"
        Me.TextBox2_7.ReadOnly = True
        Me.TextBox2_7.Size = New System.Drawing.Size(65, 21)
        Me.TextBox2_7.TabIndex = 56
        Me.TextBox2_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.HScrollBar2_6.LargeChange = 1
        Me.HScrollBar2_6.Location = New System.Drawing.Point(69, 184)
        Me.HScrollBar2_6.Maximum = 255
        Me.HScrollBar2_6.Name = "HScrollBar2_6"
        Me.HScrollBar2_6.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar2_6.TabIndex = 55
        Me.TextBox2_6.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox2_6.Location = New System.Drawing.Point(0, 185)
        Me.TextBox2_6.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox2_6.Name = "TextBox2_6"
        Me.TextBox2_6.ReadOnly = True
        Me.TextBox2_6.Size = New System.Drawing.Size(65, 21)
        Me.TextBox2_6.TabIndex = 54
        Me.TextBox2_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.HScrollBar2_5.LargeChange = 1
        Me.HScrollBar2_5.Location = New System.Drawing.Point(69, 163)
        Me.HScrollBar2_5.Maximum = 255
        Me.HScrollBar2_5.Name = "HScrollBar2_5"
        Me.HScrollBar2_5.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar2_5.TabIndex = 53
        Me.TextBox2_5.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox2_5.Location = New System.Drawing.Point(0, 164)
        Me.TextBox2_5.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox2_5.Name = "TextBox2_5"
        Me.TextBox2_5.ReadOnly = True
        Me.TextBox2_5.Size = New System.Drawing.Size(65, 21)
        Me.TextBox2_5.TabIndex = 52
        Me.TextBox2_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.HScrollBar2_4.LargeChange = 1
        Me.HScrollBar2_4.Location = New System.Drawing.Point(69, 103)
        Me.HScrollBar2_4.Maximum = 255
        Me.HScrollBar2_4.Name = "HScrollBar2_4"
        Me.HScrollBar2_4.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar2_4.TabIndex = 48
        Me.TextBox2_4.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox2_4.Location = New System.Drawing.Point(0, 103)
        Me.TextBox2_4.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox2_4.Name = "TextBox2_4"
        Me.TextBox2_4.ReadOnly = True
        Me.TextBox2_4.Size = New System.Drawing.Size(65, 21)
        Me.TextBox2_4.TabIndex = 47
        Me.TextBox2_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.HScrollBar2_3.LargeChange = 1
        Me.HScrollBar2_3.Location = New System.Drawing.Point(69, 82)
        Me.HScrollBar2_3.Maximum = 255
        Me.HScrollBar2_3.Name = "HScrollBar2_3"
        Me.HScrollBar2_3.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar2_3.TabIndex = 46
        Me.TextBox2_3.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox2_3.Location = New System.Drawing.Point(0, 82)
        Me.TextBox2_3.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox2_3.Name = "TextBox2_3"
        Me.TextBox2_3.ReadOnly = True
        Me.TextBox2_3.Size = New System.Drawing.Size(65, 21)
        Me.TextBox2_3.TabIndex = 45
        Me.TextBox2_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.HScrollBar2_2.LargeChange = 1
        Me.HScrollBar2_2.Location = New System.Drawing.Point(69, 61)
        Me.HScrollBar2_2.Maximum = 255
        Me.HScrollBar2_2.Name = "HScrollBar2_2"
        Me.HScrollBar2_2.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar2_2.TabIndex = 44
        Me.TextBox2_2.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox2_2.Location = New System.Drawing.Point(0, 61)
        Me.TextBox2_2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox2_2.Name = "TextBox2_2"
        Me.TextBox2_2.ReadOnly = True
        Me.TextBox2_2.Size = New System.Drawing.Size(65, 21)
        Me.TextBox2_2.TabIndex = 43
        Me.TextBox2_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.HScrollBar2_1.LargeChange = 1
        Me.HScrollBar2_1.Location = New System.Drawing.Point(69, 40)
        Me.HScrollBar2_1.Maximum = 255
        Me.HScrollBar2_1.Name = "HScrollBar2_1"
        Me.HScrollBar2_1.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar2_1.TabIndex = 42
        Me.TextBox2_1.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox2_1.Location = New System.Drawing.Point(0, 40)
        Me.TextBox2_1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox2_1.Name = "TextBox2_1"
        Me.TextBox2_1.ReadOnly = True
        Me.TextBox2_1.Size = New System.Drawing.Size(65, 21)
        Me.TextBox2_1.TabIndex = 41
        Me.TextBox2_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.HScrollBar2_0.LargeChange = 1
        Me.HScrollBar2_0.Location = New System.Drawing.Point(69, 19)
        Me.HScrollBar2_0.Maximum = 8
        Me.HScrollBar2_0.Name = "HScrollBar2_0"
        Me.HScrollBar2_0.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar2_0.TabIndex = 40
        Me.TextBox2_0.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox2_0.Location = New System.Drawing.Point(0, 19)
        Me.TextBox2_0.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox2_0.Name = "TextBox2_0"
        Me.TextBox2_0.ReadOnly = True
        Me.TextBox2_0.Size = New System.Drawing.Size(65, 21)
        Me.TextBox2_0.TabIndex = 39
        Me.TextBox2_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.GroupBox4.Controls.Add(Me.HScrollBar1_17)
        Me.GroupBox4.Controls.Add(Me.TextBox1_17)
        Me.GroupBox4.Controls.Add(Me.HScrollBar1_0)
        Me.GroupBox4.Controls.Add(Me.HScrollBar1_16)
        Me.GroupBox4.Controls.Add(Me.TextBox1_16)
        Me.GroupBox4.Controls.Add(Me.HScrollBar1_15)
        Me.GroupBox4.Controls.Add(Me.TextBox1_15)
        Me.GroupBox4.Controls.Add(Me.HScrollBar1_14)
        Me.GroupBox4.Controls.Add(Me.TextBox1_14)
        Me.GroupBox4.Controls.Add(Me.HScrollBar1_13)
        Me.GroupBox4.Controls.Add(Me.TextBox1_13)
        Me.GroupBox4.Controls.Add(Me.HScrollBar1_12)
        Me.GroupBox4.Controls.Add(Me.TextBox1_12)
        Me.GroupBox4.Controls.Add(Me.HScrollBar1_11)
        Me.GroupBox4.Controls.Add(Me.TextBox1_11)
        Me.GroupBox4.Controls.Add(Me.HScrollBar1_10)
        Me.GroupBox4.Controls.Add(Me.TextBox1_10)
        Me.GroupBox4.Controls.Add(Me.HScrollBar1_9)
        Me.GroupBox4.Controls.Add(Me.TextBox1_9)
        Me.GroupBox4.Controls.Add(Me.HScrollBar1_8)
        Me.GroupBox4.Controls.Add(Me.TextBox1_8)
        Me.GroupBox4.Controls.Add(Me.HScrollBar1_7)
        Me.GroupBox4.Controls.Add(Me.TextBox1_7)
        Me.GroupBox4.Controls.Add(Me.HScrollBar1_6)
        Me.GroupBox4.Controls.Add(Me.TextBox1_6)
        Me.GroupBox4.Controls.Add(Me.HScrollBar1_5)
        Me.GroupBox4.Controls.Add(Me.TextBox1_5)
        Me.GroupBox4.Controls.Add(Me.HScrollBar1_4)
        Me.GroupBox4.Controls.Add(Me.TextBox1_4)
        Me.GroupBox4.Controls.Add(Me.HScrollBar1_3)
        Me.GroupBox4.Controls.Add(Me.TextBox1_3)
        Me.GroupBox4.Controls.Add(Me.HScrollBar1_2)
        Me.GroupBox4.Controls.Add(Me.TextBox1_2)
        Me.GroupBox4.Controls.Add(Me.HScrollBar1_1)
        Me.GroupBox4.Controls.Add(Me.TextBox1_1)
        Me.GroupBox4.Controls.Add(Me.TextBox1_0)
        Me.GroupBox4.Location = New System.Drawing.Point(158, 17)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(137, 465)
        Me.GroupBox4.TabIndex = 4
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Elettrovalvola 1"
        Me.HScrollBar1_17.LargeChange = 1
        Me.HScrollBar1_17.Location = New System.Drawing.Point(69, 133)
        Me.HScrollBar1_17.Maximum = 12
        Me.HScrollBar1_17.Name = "HScrollBar1_17"
        Me.HScrollBar1_17.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar1_17.TabIndex = 65
        Me.TextBox1_17.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1_17.Location = New System.Drawing.Point(0, 134)
        Me.TextBox1_17.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox1_17.Name = "TextBox1_17"
        Me.TextBox1_17.ReadOnly = True
        Me.TextBox1_17.Size = New System.Drawing.Size(65, 21)
        Me.TextBox1_17.TabIndex = 64
        Me.TextBox1_17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.HScrollBar1_0.LargeChange = 1
        Me.HScrollBar1_0.Location = New System.Drawing.Point(69, 19)
        Me.HScrollBar1_0.Maximum = 8
        Me.HScrollBar1_0.Name = "HScrollBar1_0"
        Me.HScrollBar1_0.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar1_0.TabIndex = 63
        Me.HScrollBar1_16.LargeChange = 1
        Me.HScrollBar1_16.Location = New System.Drawing.Point(69, 434)
        Me.HScrollBar1_16.Maximum = 255
        Me.HScrollBar1_16.Name = "HScrollBar1_16"
        Me.HScrollBar1_16.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar1_16.TabIndex = 62
        Me.TextBox1_16.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1_16.Location = New System.Drawing.Point(0, 435)
        Me.TextBox1_16.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox1_16.Name = "TextBox1_16"
        Me.TextBox1_16.ReadOnly = True
        Me.TextBox1_16.Size = New System.Drawing.Size(65, 21)
        Me.TextBox1_16.TabIndex = 61
        Me.TextBox1_16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.HScrollBar1_15.LargeChange = 1
        Me.HScrollBar1_15.Location = New System.Drawing.Point(69, 413)
        Me.HScrollBar1_15.Maximum = 255
        Me.HScrollBar1_15.Name = "HScrollBar1_15"
        Me.HScrollBar1_15.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar1_15.TabIndex = 60
        Me.TextBox1_15.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1_15.Location = New System.Drawing.Point(0, 414)
        Me.TextBox1_15.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox1_15.Name = "TextBox1_15"
        Me.TextBox1_15.ReadOnly = True
        Me.TextBox1_15.Size = New System.Drawing.Size(65, 21)
        Me.TextBox1_15.TabIndex = 59
        Me.TextBox1_15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.HScrollBar1_14.LargeChange = 1
        Me.HScrollBar1_14.Location = New System.Drawing.Point(69, 392)
        Me.HScrollBar1_14.Maximum = 255
        Me.HScrollBar1_14.Name = "HScrollBar1_14"
        Me.HScrollBar1_14.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar1_14.TabIndex = 58
        Me.TextBox1_14.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1_14.Location = New System.Drawing.Point(0, 393)
        Me.TextBox1_14.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox1_14.Name = "TextBox1_14"
        Me.TextBox1_14.ReadOnly = True
        Me.TextBox1_14.Size = New System.Drawing.Size(65, 21)
        Me.TextBox1_14.TabIndex = 57
        Me.TextBox1_14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.HScrollBar1_13.LargeChange = 1
        Me.HScrollBar1_13.Location = New System.Drawing.Point(69, 371)
        Me.HScrollBar1_13.Maximum = 255
        Me.HScrollBar1_13.Name = "HScrollBar1_13"
        Me.HScrollBar1_13.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar1_13.TabIndex = 56
        Me.TextBox1_13.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1_13.Location = New System.Drawing.Point(0, 372)
        Me.TextBox1_13.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox1_13.Name = "TextBox1_13"
        Me.TextBox1_13.ReadOnly = True
        Me.TextBox1_13.Size = New System.Drawing.Size(65, 21)
        Me.TextBox1_13.TabIndex = 55
        Me.TextBox1_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.HScrollBar1_12.LargeChange = 1
        Me.HScrollBar1_12.Location = New System.Drawing.Point(69, 327)
        Me.HScrollBar1_12.Maximum = 255
        Me.HScrollBar1_12.Name = "HScrollBar1_12"
        Me.HScrollBar1_12.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar1_12.TabIndex = 54
        Me.TextBox1_12.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1_12.Location = New System.Drawing.Point(0, 328)
        Me.TextBox1_12.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox1_12.Name = "TextBox1_12"
        Me.TextBox1_12.ReadOnly = True
        Me.TextBox1_12.Size = New System.Drawing.Size(65, 21)
        Me.TextBox1_12.TabIndex = 53
        Me.TextBox1_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.HScrollBar1_11.LargeChange = 1
        Me.HScrollBar1_11.Location = New System.Drawing.Point(69, 306)
        Me.HScrollBar1_11.Maximum = 255
        Me.HScrollBar1_11.Name = "HScrollBar1_11"
        Me.HScrollBar1_11.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar1_11.TabIndex = 52
        Me.TextBox1_11.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1_11.Location = New System.Drawing.Point(0, 307)
        Me.TextBox1_11.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox1_11.Name = "TextBox1_11"
        Me.TextBox1_11.ReadOnly = True
        Me.TextBox1_11.Size = New System.Drawing.Size(65, 21)
        Me.TextBox1_11.TabIndex = 51
        Me.TextBox1_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.HScrollBar1_10.LargeChange = 1
        Me.HScrollBar1_10.Location = New System.Drawing.Point(69, 285)
        Me.HScrollBar1_10.Maximum = 255
        Me.HScrollBar1_10.Name = "HScrollBar1_10"
        Me.HScrollBar1_10.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar1_10.TabIndex = 50
        Me.TextBox1_10.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1_10.Location = New System.Drawing.Point(0, 286)
        Me.TextBox1_10.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox1_10.Name = "TextBox1_10"
        Me.TextBox1_10.ReadOnly = True
        Me.TextBox1_10.Size = New System.Drawing.Size(65, 21)
        Me.TextBox1_10.TabIndex = 49
        Me.TextBox1_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.HScrollBar1_9.LargeChange = 1
        Me.HScrollBar1_9.Location = New System.Drawing.Point(69, 264)
        Me.HScrollBar1_9.Maximum = 255
        Me.HScrollBar1_9.Name = "HScrollBar1_9"
        Me.HScrollBar1_9.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar1_9.TabIndex = 48
        Me.TextBox1_9.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1_9.Location = New System.Drawing.Point(0, 265)
        Me.TextBox1_9.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox1_9.Name = "TextBox1_9"
        Me.TextBox1_9.ReadOnly = True
        Me.TextBox1_9.Size = New System.Drawing.Size(65, 21)
        Me.TextBox1_9.TabIndex = 47
        Me.TextBox1_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.HScrollBar1_8.LargeChange = 1
        Me.HScrollBar1_8.Location = New System.Drawing.Point(69, 227)
        Me.HScrollBar1_8.Maximum = 255
        Me.HScrollBar1_8.Name = "HScrollBar1_8"
        Me.HScrollBar1_8.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar1_8.TabIndex = 46
        Me.TextBox1_8.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1_8.Location = New System.Drawing.Point(0, 228)
        Me.TextBox1_8.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox1_8.Name = "TextBox1_8"
        Me.TextBox1_8.ReadOnly = True
        Me.TextBox1_8.Size = New System.Drawing.Size(65, 21)
        Me.TextBox1_8.TabIndex = 45
        Me.TextBox1_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.HScrollBar1_7.LargeChange = 1
        Me.HScrollBar1_7.Location = New System.Drawing.Point(69, 206)
        Me.HScrollBar1_7.Maximum = 255
        Me.HScrollBar1_7.Name = "HScrollBar1_7"
        Me.HScrollBar1_7.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar1_7.TabIndex = 44
        Me.TextBox1_7.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1_7.Location = New System.Drawing.Point(0, 207)
        Me.TextBox1_7.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox1_7.Name = "TextBox1_7"
        Me.TextBox1_7.ReadOnly = True
        Me.TextBox1_7.Size = New System.Drawing.Size(65, 21)
        Me.TextBox1_7.TabIndex = 43
        Me.TextBox1_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.HScrollBar1_6.LargeChange = 1
        Me.HScrollBar1_6.Location = New System.Drawing.Point(69, 185)
        Me.HScrollBar1_6.Maximum = 255
        Me.HScrollBar1_6.Name = "HScrollBar1_6"
        Me.HScrollBar1_6.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar1_6.TabIndex = 42
        Me.TextBox1_6.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1_6.Location = New System.Drawing.Point(0, 186)
        Me.TextBox1_6.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox1_6.Name = "TextBox1_6"
        Me.TextBox1_6.ReadOnly = True
        Me.TextBox1_6.Size = New System.Drawing.Size(65, 21)
        Me.TextBox1_6.TabIndex = 41
        Me.TextBox1_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.HScrollBar1_5.LargeChange = 1
        Me.HScrollBar1_5.Location = New System.Drawing.Point(69, 164)
        Me.HScrollBar1_5.Maximum = 255
        Me.HScrollBar1_5.Name = "HScrollBar1_5"
        Me.HScrollBar1_5.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar1_5.TabIndex = 40
        Me.TextBox1_5.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1_5.Location = New System.Drawing.Point(0, 165)
        Me.TextBox1_5.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox1_5.Name = "TextBox1_5"
        Me.TextBox1_5.ReadOnly = True
        Me.TextBox1_5.Size = New System.Drawing.Size(65, 21)
        Me.TextBox1_5.TabIndex = 39
        Me.TextBox1_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.HScrollBar1_4.LargeChange = 1
        Me.HScrollBar1_4.Location = New System.Drawing.Point(69, 103)
        Me.HScrollBar1_4.Maximum = 255
        Me.HScrollBar1_4.Name = "HScrollBar1_4"
        Me.HScrollBar1_4.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar1_4.TabIndex = 38
        Me.TextBox1_4.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1_4.Location = New System.Drawing.Point(0, 103)
        Me.TextBox1_4.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox1_4.Name = "TextBox1_4"
        Me.TextBox1_4.ReadOnly = True
        Me.TextBox1_4.Size = New System.Drawing.Size(65, 21)
        Me.TextBox1_4.TabIndex = 37
        Me.TextBox1_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.HScrollBar1_3.LargeChange = 1
        Me.HScrollBar1_3.Location = New System.Drawing.Point(69, 82)
        Me.HScrollBar1_3.Maximum = 255
        Me.HScrollBar1_3.Name = "HScrollBar1_3"
        Me.HScrollBar1_3.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar1_3.TabIndex = 36
        Me.TextBox1_3.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1_3.Location = New System.Drawing.Point(0, 82)
        Me.TextBox1_3.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox1_3.Name = "TextBox1_3"
        Me.TextBox1_3.ReadOnly = True
        Me.TextBox1_3.Size = New System.Drawing.Size(65, 21)
        Me.TextBox1_3.TabIndex = 35
        Me.TextBox1_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.HScrollBar1_2.LargeChange = 1
        Me.HScrollBar1_2.Location = New System.Drawing.Point(69, 61)
        Me.HScrollBar1_2.Maximum = 255
        Me.HScrollBar1_2.Name = "HScrollBar1_2"
        Me.HScrollBar1_2.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar1_2.TabIndex = 34
        Me.TextBox1_2.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1_2.Location = New System.Drawing.Point(0, 61)
        Me.TextBox1_2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox1_2.Name = "TextBox1_2"
        Me.TextBox1_2.ReadOnly = True
        Me.TextBox1_2.Size = New System.Drawing.Size(65, 21)
        Me.TextBox1_2.TabIndex = 33
        Me.TextBox1_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.HScrollBar1_1.LargeChange = 1
        Me.HScrollBar1_1.Location = New System.Drawing.Point(69, 40)
        Me.HScrollBar1_1.Maximum = 255
        Me.HScrollBar1_1.Name = "HScrollBar1_1"
        Me.HScrollBar1_1.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar1_1.TabIndex = 32
        Me.TextBox1_1.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1_1.Location = New System.Drawing.Point(0, 40)
        Me.TextBox1_1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox1_1.Name = "TextBox1_1"
        Me.TextBox1_1.ReadOnly = True
        Me.TextBox1_1.Size = New System.Drawing.Size(65, 21)
        Me.TextBox1_1.TabIndex = 31
        Me.TextBox1_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox1_0.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1_0.Location = New System.Drawing.Point(0, 19)
        Me.TextBox1_0.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox1_0.Name = "TextBox1_0"
        Me.TextBox1_0.ReadOnly = True
        Me.TextBox1_0.Size = New System.Drawing.Size(65, 21)
        Me.TextBox1_0.TabIndex = 29
        Me.TextBox1_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TabPage2.Controls.Add(Me.Label3_32)
        Me.TabPage2.Controls.Add(Me.Label3_31)
        Me.TabPage2.Controls.Add(Me.Label3_30)
        Me.TabPage2.Controls.Add(Me.Label3_29)
        Me.TabPage2.Controls.Add(Me.Label3_28)
        Me.TabPage2.Controls.Add(Me.Label3_27)
        Me.TabPage2.Controls.Add(Me.Label3_26)
        Me.TabPage2.Controls.Add(Me.Label3_25)
        Me.TabPage2.Controls.Add(Me.Label3_24)
        Me.TabPage2.Controls.Add(Me.Label3_23)
        Me.TabPage2.Controls.Add(Me.Label3_22)
        Me.TabPage2.Controls.Add(Me.Label3_21)
        Me.TabPage2.Controls.Add(Me.GroupBox6)
        Me.TabPage2.Controls.Add(Me.GroupBox5)
        Me.TabPage2.Controls.Add(Me.GroupBox7)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(586, 572)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Bevanda Fredda"
        Me.TabPage2.UseVisualStyleBackColor = True
        Me.Label3_32.AutoEllipsis = True
        Me.Label3_32.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3_32.Location = New System.Drawing.Point(1, 438)
        Me.Label3_32.Name = "Label3_32"
        Me.Label3_32.Size = New System.Drawing.Size(150, 15)
        Me.Label3_32.TabIndex = 35
        Me.Label3_32.Text = "MSGLabel"
        Me.Label3_31.AutoEllipsis = True
        Me.Label3_31.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3_31.Location = New System.Drawing.Point(1, 417)
        Me.Label3_31.Name = "Label3_31"
        Me.Label3_31.Size = New System.Drawing.Size(150, 15)
        Me.Label3_31.TabIndex = 34
        Me.Label3_31.Text = "MSGLabel"
        Me.Label3_30.AutoEllipsis = True
        Me.Label3_30.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3_30.Location = New System.Drawing.Point(1, 377)
        Me.Label3_30.Name = "Label3_30"
        Me.Label3_30.Size = New System.Drawing.Size(150, 15)
        Me.Label3_30.TabIndex = 33
        Me.Label3_30.Text = "MSGLabel"
        Me.Label3_29.AutoEllipsis = True
        Me.Label3_29.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3_29.Location = New System.Drawing.Point(1, 355)
        Me.Label3_29.Name = "Label3_29"
        Me.Label3_29.Size = New System.Drawing.Size(150, 15)
        Me.Label3_29.TabIndex = 32
        Me.Label3_29.Text = "MSGLabel"
        Me.Label3_28.AutoEllipsis = True
        Me.Label3_28.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3_28.Location = New System.Drawing.Point(1, 315)
        Me.Label3_28.Name = "Label3_28"
        Me.Label3_28.Size = New System.Drawing.Size(150, 15)
        Me.Label3_28.TabIndex = 31
        Me.Label3_28.Text = "MSGLabel"
        Me.Label3_27.AutoEllipsis = True
        Me.Label3_27.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3_27.Location = New System.Drawing.Point(1, 294)
        Me.Label3_27.Name = "Label3_27"
        Me.Label3_27.Size = New System.Drawing.Size(150, 15)
        Me.Label3_27.TabIndex = 30
        Me.Label3_27.Text = "MSGLabel"
        Me.Label3_26.AutoEllipsis = True
        Me.Label3_26.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3_26.Location = New System.Drawing.Point(1, 255)
        Me.Label3_26.Name = "Label3_26"
        Me.Label3_26.Size = New System.Drawing.Size(150, 15)
        Me.Label3_26.TabIndex = 29
        Me.Label3_26.Text = "MSGLabel"
        Me.Label3_25.AutoEllipsis = True
        Me.Label3_25.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3_25.Location = New System.Drawing.Point(1, 234)
        Me.Label3_25.Name = "Label3_25"
        Me.Label3_25.Size = New System.Drawing.Size(150, 15)
        Me.Label3_25.TabIndex = 28
        Me.Label3_25.Text = "MSGLabel"
        Me.Label3_24.AutoEllipsis = True
        Me.Label3_24.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3_24.Location = New System.Drawing.Point(1, 195)
        Me.Label3_24.Name = "Label3_24"
        Me.Label3_24.Size = New System.Drawing.Size(150, 15)
        Me.Label3_24.TabIndex = 27
        Me.Label3_24.Text = "MSGLabel"
        Me.Label3_23.AutoEllipsis = True
        Me.Label3_23.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3_23.Location = New System.Drawing.Point(1, 174)
        Me.Label3_23.Name = "Label3_23"
        Me.Label3_23.Size = New System.Drawing.Size(150, 15)
        Me.Label3_23.TabIndex = 26
        Me.Label3_23.Text = "MSGLabel"
        Me.Label3_22.AutoEllipsis = True
        Me.Label3_22.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3_22.Location = New System.Drawing.Point(1, 134)
        Me.Label3_22.Name = "Label3_22"
        Me.Label3_22.Size = New System.Drawing.Size(150, 15)
        Me.Label3_22.TabIndex = 25
        Me.Label3_22.Text = "MSGLabel"
        Me.Label3_21.AutoEllipsis = True
        Me.Label3_21.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3_21.Location = New System.Drawing.Point(1, 113)
        Me.Label3_21.Name = "Label3_21"
        Me.Label3_21.Size = New System.Drawing.Size(150, 15)
        Me.Label3_21.TabIndex = 24
        Me.Label3_21.Text = "MSGLabel"
        Me.GroupBox6.Controls.Add(Me.HScrollBar6_0)
        Me.GroupBox6.Controls.Add(Me.HScrollBar6_11)
        Me.GroupBox6.Controls.Add(Me.TextBox6_11)
        Me.GroupBox6.Controls.Add(Me.HScrollBar6_10)
        Me.GroupBox6.Controls.Add(Me.TextBox6_10)
        Me.GroupBox6.Controls.Add(Me.HScrollBar6_9)
        Me.GroupBox6.Controls.Add(Me.TextBox6_9)
        Me.GroupBox6.Controls.Add(Me.HScrollBar6_8)
        Me.GroupBox6.Controls.Add(Me.TextBox6_8)
        Me.GroupBox6.Controls.Add(Me.HScrollBar6_7)
        Me.GroupBox6.Controls.Add(Me.TextBox6_7)
        Me.GroupBox6.Controls.Add(Me.HScrollBar6_6)
        Me.GroupBox6.Controls.Add(Me.TextBox6_6)
        Me.GroupBox6.Controls.Add(Me.HScrollBar6_5)
        Me.GroupBox6.Controls.Add(Me.TextBox6_5)
        Me.GroupBox6.Controls.Add(Me.HScrollBar6_4)
        Me.GroupBox6.Controls.Add(Me.TextBox6_4)
        Me.GroupBox6.Controls.Add(Me.HScrollBar6_3)
        Me.GroupBox6.Controls.Add(Me.TextBox6_3)
        Me.GroupBox6.Controls.Add(Me.HScrollBar6_2)
        Me.GroupBox6.Controls.Add(Me.TextBox6_2)
        Me.GroupBox6.Controls.Add(Me.HScrollBar6_1)
        Me.GroupBox6.Controls.Add(Me.TextBox6_1)
        Me.GroupBox6.Controls.Add(Me.TextBox6_0)
        Me.GroupBox6.Location = New System.Drawing.Point(445, 91)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(137, 372)
        Me.GroupBox6.TabIndex = 7
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Elettrovalvola 3"
        Me.HScrollBar6_0.LargeChange = 1
        Me.HScrollBar6_0.Location = New System.Drawing.Point(69, 16)
        Me.HScrollBar6_0.Maximum = 255
        Me.HScrollBar6_0.Name = "HScrollBar6_0"
        Me.HScrollBar6_0.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar6_0.TabIndex = 63
        Me.HScrollBar6_11.LargeChange = 1
        Me.HScrollBar6_11.Location = New System.Drawing.Point(69, 341)
        Me.HScrollBar6_11.Maximum = 255
        Me.HScrollBar6_11.Name = "HScrollBar6_11"
        Me.HScrollBar6_11.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar6_11.TabIndex = 52
        Me.TextBox6_11.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox6_11.Location = New System.Drawing.Point(0, 342)
        Me.TextBox6_11.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox6_11.Name = "TextBox6_11"
        Me.TextBox6_11.ReadOnly = True
        Me.TextBox6_11.Size = New System.Drawing.Size(65, 21)
        Me.TextBox6_11.TabIndex = 51
        Me.TextBox6_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.HScrollBar6_10.LargeChange = 1
        Me.HScrollBar6_10.Location = New System.Drawing.Point(69, 320)
        Me.HScrollBar6_10.Maximum = 255
        Me.HScrollBar6_10.Name = "HScrollBar6_10"
        Me.HScrollBar6_10.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar6_10.TabIndex = 50
        Me.TextBox6_10.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox6_10.Location = New System.Drawing.Point(0, 320)
        Me.TextBox6_10.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox6_10.Name = "TextBox6_10"
        Me.TextBox6_10.ReadOnly = True
        Me.TextBox6_10.Size = New System.Drawing.Size(65, 21)
        Me.TextBox6_10.TabIndex = 49
        Me.TextBox6_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.HScrollBar6_9.LargeChange = 1
        Me.HScrollBar6_9.Location = New System.Drawing.Point(69, 279)
        Me.HScrollBar6_9.Maximum = 255
        Me.HScrollBar6_9.Name = "HScrollBar6_9"
        Me.HScrollBar6_9.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar6_9.TabIndex = 48
        Me.TextBox6_9.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox6_9.Location = New System.Drawing.Point(0, 280)
        Me.TextBox6_9.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox6_9.Name = "TextBox6_9"
        Me.TextBox6_9.ReadOnly = True
        Me.TextBox6_9.Size = New System.Drawing.Size(65, 21)
        Me.TextBox6_9.TabIndex = 47
        Me.TextBox6_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.HScrollBar6_8.LargeChange = 1
        Me.HScrollBar6_8.Location = New System.Drawing.Point(69, 256)
        Me.HScrollBar6_8.Maximum = 255
        Me.HScrollBar6_8.Name = "HScrollBar6_8"
        Me.HScrollBar6_8.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar6_8.TabIndex = 46
        Me.TextBox6_8.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox6_8.Location = New System.Drawing.Point(0, 258)
        Me.TextBox6_8.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox6_8.Name = "TextBox6_8"
        Me.TextBox6_8.ReadOnly = True
        Me.TextBox6_8.Size = New System.Drawing.Size(65, 21)
        Me.TextBox6_8.TabIndex = 45
        Me.TextBox6_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.HScrollBar6_7.LargeChange = 1
        Me.HScrollBar6_7.Location = New System.Drawing.Point(69, 218)
        Me.HScrollBar6_7.Maximum = 255
        Me.HScrollBar6_7.Name = "HScrollBar6_7"
        Me.HScrollBar6_7.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar6_7.TabIndex = 44
        Me.TextBox6_7.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox6_7.Location = New System.Drawing.Point(0, 219)
        Me.TextBox6_7.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox6_7.Name = "TextBox6_7"
        Me.TextBox6_7.ReadOnly = True
        Me.TextBox6_7.Size = New System.Drawing.Size(65, 21)
        Me.TextBox6_7.TabIndex = 43
        Me.TextBox6_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.HScrollBar6_6.LargeChange = 1
        Me.HScrollBar6_6.Location = New System.Drawing.Point(69, 197)
        Me.HScrollBar6_6.Maximum = 255
        Me.HScrollBar6_6.Name = "HScrollBar6_6"
        Me.HScrollBar6_6.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar6_6.TabIndex = 42
        Me.TextBox6_6.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox6_6.Location = New System.Drawing.Point(0, 197)
        Me.TextBox6_6.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox6_6.Name = "TextBox6_6"
        Me.TextBox6_6.ReadOnly = True
        Me.TextBox6_6.Size = New System.Drawing.Size(65, 21)
        Me.TextBox6_6.TabIndex = 41
        Me.TextBox6_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.HScrollBar6_5.LargeChange = 1
        Me.HScrollBar6_5.Location = New System.Drawing.Point(69, 158)
        Me.HScrollBar6_5.Maximum = 255
        Me.HScrollBar6_5.Name = "HScrollBar6_5"
        Me.HScrollBar6_5.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar6_5.TabIndex = 40
        Me.TextBox6_5.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox6_5.Location = New System.Drawing.Point(0, 159)
        Me.TextBox6_5.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox6_5.Name = "TextBox6_5"
        Me.TextBox6_5.ReadOnly = True
        Me.TextBox6_5.Size = New System.Drawing.Size(65, 21)
        Me.TextBox6_5.TabIndex = 39
        Me.TextBox6_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.HScrollBar6_4.LargeChange = 1
        Me.HScrollBar6_4.Location = New System.Drawing.Point(69, 137)
        Me.HScrollBar6_4.Maximum = 255
        Me.HScrollBar6_4.Name = "HScrollBar6_4"
        Me.HScrollBar6_4.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar6_4.TabIndex = 38
        Me.TextBox6_4.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox6_4.Location = New System.Drawing.Point(0, 137)
        Me.TextBox6_4.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox6_4.Name = "TextBox6_4"
        Me.TextBox6_4.ReadOnly = True
        Me.TextBox6_4.Size = New System.Drawing.Size(65, 21)
        Me.TextBox6_4.TabIndex = 37
        Me.TextBox6_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.HScrollBar6_3.LargeChange = 1
        Me.HScrollBar6_3.Location = New System.Drawing.Point(69, 98)
        Me.HScrollBar6_3.Maximum = 255
        Me.HScrollBar6_3.Name = "HScrollBar6_3"
        Me.HScrollBar6_3.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar6_3.TabIndex = 36
        Me.TextBox6_3.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox6_3.Location = New System.Drawing.Point(0, 99)
        Me.TextBox6_3.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox6_3.Name = "TextBox6_3"
        Me.TextBox6_3.ReadOnly = True
        Me.TextBox6_3.Size = New System.Drawing.Size(65, 21)
        Me.TextBox6_3.TabIndex = 35
        Me.TextBox6_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.HScrollBar6_2.LargeChange = 1
        Me.HScrollBar6_2.Location = New System.Drawing.Point(69, 77)
        Me.HScrollBar6_2.Maximum = 255
        Me.HScrollBar6_2.Name = "HScrollBar6_2"
        Me.HScrollBar6_2.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar6_2.TabIndex = 34
        Me.TextBox6_2.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox6_2.Location = New System.Drawing.Point(0, 77)
        Me.TextBox6_2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox6_2.Name = "TextBox6_2"
        Me.TextBox6_2.ReadOnly = True
        Me.TextBox6_2.Size = New System.Drawing.Size(65, 21)
        Me.TextBox6_2.TabIndex = 33
        Me.TextBox6_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.HScrollBar6_1.LargeChange = 1
        Me.HScrollBar6_1.Location = New System.Drawing.Point(69, 40)
        Me.HScrollBar6_1.Maximum = 255
        Me.HScrollBar6_1.Name = "HScrollBar6_1"
        Me.HScrollBar6_1.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar6_1.TabIndex = 32
        Me.TextBox6_1.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox6_1.Location = New System.Drawing.Point(0, 41)
        Me.TextBox6_1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox6_1.Name = "TextBox6_1"
        Me.TextBox6_1.ReadOnly = True
        Me.TextBox6_1.Size = New System.Drawing.Size(65, 21)
        Me.TextBox6_1.TabIndex = 31
        Me.TextBox6_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox6_0.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox6_0.Location = New System.Drawing.Point(0, 19)
        Me.TextBox6_0.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox6_0.Name = "TextBox6_0"
        Me.TextBox6_0.ReadOnly = True
        Me.TextBox6_0.Size = New System.Drawing.Size(65, 21)
        Me.TextBox6_0.TabIndex = 29
        Me.TextBox6_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.GroupBox5.Controls.Add(Me.HScrollBar5_0)
        Me.GroupBox5.Controls.Add(Me.HScrollBar5_11)
        Me.GroupBox5.Controls.Add(Me.TextBox5_11)
        Me.GroupBox5.Controls.Add(Me.HScrollBar5_10)
        Me.GroupBox5.Controls.Add(Me.TextBox5_10)
        Me.GroupBox5.Controls.Add(Me.HScrollBar5_9)
        Me.GroupBox5.Controls.Add(Me.TextBox5_9)
        Me.GroupBox5.Controls.Add(Me.HScrollBar5_8)
        Me.GroupBox5.Controls.Add(Me.TextBox5_8)
        Me.GroupBox5.Controls.Add(Me.HScrollBar5_7)
        Me.GroupBox5.Controls.Add(Me.TextBox5_7)
        Me.GroupBox5.Controls.Add(Me.HScrollBar5_6)
        Me.GroupBox5.Controls.Add(Me.TextBox5_6)
        Me.GroupBox5.Controls.Add(Me.HScrollBar5_5)
        Me.GroupBox5.Controls.Add(Me.TextBox5_5)
        Me.GroupBox5.Controls.Add(Me.HScrollBar5_4)
        Me.GroupBox5.Controls.Add(Me.TextBox5_4)
    End Sub

End Class
