Partial Class FrmDosi
  Inherits System.Windows.Forms.Form

  'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
  'Può essere modificata in Progettazione Windows Form.  
  'Non modificarla qui nell'editor del codice.
  <System.Diagnostics.DebuggerStepThrough()> _
  Private Sub InitializeComponentPart2()
    Me.Label1_7.Cursor = System.Windows.Forms.Cursors.Hand
    Me.Label1_7.Location = New System.Drawing.Point(11, 239)
    Me.Label1_7.Name = "Label1_7"
    Me.Label1_7.Size = New System.Drawing.Size(35, 35)
    Me.Label1_7.TabIndex = 26
    Me.Label1_7.Text = "7"
    Me.Label1_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'Label1_6
    '
    Me.Label1_6.BackColor = System.Drawing.SystemColors.Control
    Me.Label1_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Label1_6.Cursor = System.Windows.Forms.Cursors.Hand
    Me.Label1_6.Location = New System.Drawing.Point(11, 202)
    Me.Label1_6.Name = "Label1_6"
    Me.Label1_6.Size = New System.Drawing.Size(35, 35)
    Me.Label1_6.TabIndex = 25
    Me.Label1_6.Text = "6"
    Me.Label1_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'Label1_5
    '
    Me.Label1_5.BackColor = System.Drawing.SystemColors.Control
    Me.Label1_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Label1_5.Cursor = System.Windows.Forms.Cursors.Hand
    Me.Label1_5.Location = New System.Drawing.Point(11, 165)
    Me.Label1_5.Name = "Label1_5"
    Me.Label1_5.Size = New System.Drawing.Size(35, 35)
    Me.Label1_5.TabIndex = 24
    Me.Label1_5.Text = "5"
    Me.Label1_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'Label1_4
    '
    Me.Label1_4.BackColor = System.Drawing.SystemColors.Control
    Me.Label1_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Label1_4.Cursor = System.Windows.Forms.Cursors.Hand
    Me.Label1_4.Location = New System.Drawing.Point(11, 128)
    Me.Label1_4.Name = "Label1_4"
    Me.Label1_4.Size = New System.Drawing.Size(35, 35)
    Me.Label1_4.TabIndex = 23
    Me.Label1_4.Text = "4"
    Me.Label1_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'Label1_3
    '
    Me.Label1_3.BackColor = System.Drawing.SystemColors.Control
    Me.Label1_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Label1_3.Cursor = System.Windows.Forms.Cursors.Hand
    Me.Label1_3.Location = New System.Drawing.Point(11, 91)
    Me.Label1_3.Name = "Label1_3"
    Me.Label1_3.Size = New System.Drawing.Size(35, 35)
    Me.Label1_3.TabIndex = 22
    Me.Label1_3.Text = "3"
    Me.Label1_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'Label1_2
    '
    Me.Label1_2.BackColor = System.Drawing.SystemColors.Control
    Me.Label1_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Label1_2.Cursor = System.Windows.Forms.Cursors.Hand
    Me.Label1_2.Location = New System.Drawing.Point(11, 54)
    Me.Label1_2.Name = "Label1_2"
    Me.Label1_2.Size = New System.Drawing.Size(35, 35)
    Me.Label1_2.TabIndex = 21
    Me.Label1_2.Text = "2"
    Me.Label1_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'Label1_1
    '
    Me.Label1_1.BackColor = System.Drawing.SystemColors.Control
    Me.Label1_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Label1_1.Cursor = System.Windows.Forms.Cursors.Hand
    Me.Label1_1.Location = New System.Drawing.Point(11, 17)
    Me.Label1_1.Name = "Label1_1"
    Me.Label1_1.Size = New System.Drawing.Size(35, 35)
    Me.Label1_1.TabIndex = 20
    Me.Label1_1.Text = "1"
    Me.Label1_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'Label2
    '
    Me.Label2.BackColor = System.Drawing.SystemColors.Info
    Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.Label2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label2.ForeColor = System.Drawing.Color.Blue
    Me.Label2.Location = New System.Drawing.Point(20, 4)
    Me.Label2.Name = "Label2"
    Me.Label2.Size = New System.Drawing.Size(158, 21)
    Me.Label2.TabIndex = 6
    Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'Timer2
    '
    Me.Timer2.Interval = 50
    '
    'TabControl1
    '
    Me.TabControl1.Controls.Add(Me.TabPage1)
    Me.TabControl1.Controls.Add(Me.TabPage2)
    Me.TabControl1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TabControl1.Location = New System.Drawing.Point(354, 6)
    Me.TabControl1.Name = "TabControl1"
    Me.TabControl1.SelectedIndex = 0
    Me.TabControl1.Size = New System.Drawing.Size(594, 598)
    Me.TabControl1.TabIndex = 7
    '
    'TabPage1
    '
    Me.TabPage1.Controls.Add(Me.HScrollBar7_5)
    Me.TabPage1.Controls.Add(Me.HScrollBar7_4)
    Me.TabPage1.Controls.Add(Me.Label3_33)
    Me.TabPage1.Controls.Add(Me.TextBox7_5)
    Me.TabPage1.Controls.Add(Me.TextBox7_4)
    Me.TabPage1.Controls.Add(Me.Label3_20)
    Me.TabPage1.Controls.Add(Me.Label3_19)
    Me.TabPage1.Controls.Add(Me.Label3_18)
    Me.TabPage1.Controls.Add(Me.HScrollBar7_1)
    Me.TabPage1.Controls.Add(Me.TextBox7_1)
    Me.TabPage1.Controls.Add(Me.Label3_17)
    Me.TabPage1.Controls.Add(Me.HScrollBar7_0)
    Me.TabPage1.Controls.Add(Me.TextBox7_0)
    Me.TabPage1.Controls.Add(Me.Label3_16)
    Me.TabPage1.Controls.Add(Me.Label3_15)
    Me.TabPage1.Controls.Add(Me.Label3_14)
    Me.TabPage1.Controls.Add(Me.Label3_13)
    Me.TabPage1.Controls.Add(Me.Label3_12)
    Me.TabPage1.Controls.Add(Me.Label3_11)
    Me.TabPage1.Controls.Add(Me.Label3_10)
    Me.TabPage1.Controls.Add(Me.Label3_9)
    Me.TabPage1.Controls.Add(Me.Label3_8)
    Me.TabPage1.Controls.Add(Me.Label3_7)
    Me.TabPage1.Controls.Add(Me.Label3_6)
    Me.TabPage1.Controls.Add(Me.Label3_5)
    Me.TabPage1.Controls.Add(Me.Label3_4)
    Me.TabPage1.Controls.Add(Me.Label3_3)
    Me.TabPage1.Controls.Add(Me.Label3_2)
    Me.TabPage1.Controls.Add(Me.Label3_1)
    Me.TabPage1.Controls.Add(Me.Label3_0)
    Me.TabPage1.Controls.Add(Me.GroupBox3)
    Me.TabPage1.Controls.Add(Me.GroupBox2)
    Me.TabPage1.Controls.Add(Me.GroupBox4)
    Me.TabPage1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TabPage1.Location = New System.Drawing.Point(4, 22)
    Me.TabPage1.Name = "TabPage1"
    Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
    Me.TabPage1.Size = New System.Drawing.Size(586, 572)
    Me.TabPage1.TabIndex = 0
    Me.TabPage1.Text = "Bevanda Calda"
    Me.TabPage1.UseVisualStyleBackColor = True
    '
    'HScrollBar7_5
    '
    Me.HScrollBar7_5.LargeChange = 1
    Me.HScrollBar7_5.Location = New System.Drawing.Point(444, 520)
    Me.HScrollBar7_5.Maximum = 140
    Me.HScrollBar7_5.Name = "HScrollBar7_5"
    Me.HScrollBar7_5.Size = New System.Drawing.Size(65, 21)
    Me.HScrollBar7_5.TabIndex = 83
    '
    'HScrollBar7_4
    '
    Me.HScrollBar7_4.LargeChange = 1
    Me.HScrollBar7_4.Location = New System.Drawing.Point(444, 498)
    Me.HScrollBar7_4.Maximum = 99
    Me.HScrollBar7_4.Name = "HScrollBar7_4"
    Me.HScrollBar7_4.Size = New System.Drawing.Size(65, 21)
    Me.HScrollBar7_4.TabIndex = 82
    '
    'Label3_33
    '
    Me.Label3_33.AutoEllipsis = True
    Me.Label3_33.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label3_33.Location = New System.Drawing.Point(2, 156)
    Me.Label3_33.Name = "Label3_33"
    Me.Label3_33.Size = New System.Drawing.Size(150, 15)
    Me.Label3_33.TabIndex = 81
    Me.Label3_33.Text = "MSGLabel"
    '
    'TextBox7_5
    '
    Me.TextBox7_5.BackColor = System.Drawing.SystemColors.Control
    Me.TextBox7_5.Location = New System.Drawing.Point(513, 520)
    Me.TextBox7_5.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
    Me.TextBox7_5.Name = "TextBox7_5"
    Me.TextBox7_5.ReadOnly = True
    Me.TextBox7_5.Size = New System.Drawing.Size(65, 21)
    Me.TextBox7_5.TabIndex = 80
    Me.TextBox7_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'TextBox7_4
    '
    Me.TextBox7_4.BackColor = System.Drawing.SystemColors.Control
    Me.TextBox7_4.Location = New System.Drawing.Point(513, 498)
    Me.TextBox7_4.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
    Me.TextBox7_4.Name = "TextBox7_4"
    Me.TextBox7_4.ReadOnly = True
    Me.TextBox7_4.Size = New System.Drawing.Size(65, 21)
    Me.TextBox7_4.TabIndex = 79
    Me.TextBox7_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'Label3_20
    '
    Me.Label3_20.AutoEllipsis = True
    Me.Label3_20.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label3_20.Location = New System.Drawing.Point(330, 525)
    Me.Label3_20.Name = "Label3_20"
    Me.Label3_20.Size = New System.Drawing.Size(108, 18)
    Me.Label3_20.TabIndex = 78
    Me.Label3_20.Text = "MSGLabel"
    '
    'Label3_19
    '
    Me.Label3_19.AutoEllipsis = True
    Me.Label3_19.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label3_19.Location = New System.Drawing.Point(330, 503)
    Me.Label3_19.Name = "Label3_19"
    Me.Label3_19.Size = New System.Drawing.Size(111, 17)
    Me.Label3_19.TabIndex = 77
    Me.Label3_19.Text = "MSGLabel"
    '
    'Label3_18
    '
    Me.Label3_18.AutoEllipsis = True
    Me.Label3_18.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label3_18.Location = New System.Drawing.Point(3, 526)
    Me.Label3_18.Name = "Label3_18"
    Me.Label3_18.Size = New System.Drawing.Size(150, 15)
    Me.Label3_18.TabIndex = 73
    Me.Label3_18.Text = "MSGLabel"
    '
    'HScrollBar7_1
    '
    Me.HScrollBar7_1.LargeChange = 1
    Me.HScrollBar7_1.Location = New System.Drawing.Point(229, 521)
    Me.HScrollBar7_1.Maximum = 99
    Me.HScrollBar7_1.Name = "HScrollBar7_1"
    Me.HScrollBar7_1.Size = New System.Drawing.Size(65, 21)
    Me.HScrollBar7_1.TabIndex = 72
    '
    'TextBox7_1
    '
    Me.TextBox7_1.BackColor = System.Drawing.SystemColors.Control
    Me.TextBox7_1.Location = New System.Drawing.Point(160, 522)
    Me.TextBox7_1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
    Me.TextBox7_1.Name = "TextBox7_1"
    Me.TextBox7_1.ReadOnly = True
    Me.TextBox7_1.Size = New System.Drawing.Size(65, 21)
    Me.TextBox7_1.TabIndex = 71
    Me.TextBox7_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'Label3_17
    '
    Me.Label3_17.AutoEllipsis = True
    Me.Label3_17.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label3_17.Location = New System.Drawing.Point(3, 504)
    Me.Label3_17.Name = "Label3_17"
    Me.Label3_17.Size = New System.Drawing.Size(150, 15)
    Me.Label3_17.TabIndex = 70
    Me.Label3_17.Text = "MSGLabel"
    '
    'HScrollBar7_0
    '
    Me.HScrollBar7_0.LargeChange = 1
    Me.HScrollBar7_0.Location = New System.Drawing.Point(229, 499)
    Me.HScrollBar7_0.Maximum = 255
    Me.HScrollBar7_0.Name = "HScrollBar7_0"
    Me.HScrollBar7_0.Size = New System.Drawing.Size(65, 21)
    Me.HScrollBar7_0.TabIndex = 69
    '
    'TextBox7_0
    '
    Me.TextBox7_0.BackColor = System.Drawing.SystemColors.Control
    Me.TextBox7_0.Location = New System.Drawing.Point(160, 500)
    Me.TextBox7_0.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
    Me.TextBox7_0.Name = "TextBox7_0"
    Me.TextBox7_0.ReadOnly = True
    Me.TextBox7_0.Size = New System.Drawing.Size(65, 21)
    Me.TextBox7_0.TabIndex = 68
    Me.TextBox7_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'Label3_16
    '
    Me.Label3_16.AutoEllipsis = True
    Me.Label3_16.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label3_16.Location = New System.Drawing.Point(1, 456)
    Me.Label3_16.Name = "Label3_16"
    Me.Label3_16.Size = New System.Drawing.Size(150, 15)
    Me.Label3_16.TabIndex = 23
    Me.Label3_16.Text = "MSGLabel"
    '
    'Label3_15
    '
    Me.Label3_15.AutoEllipsis = True
    Me.Label3_15.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label3_15.Location = New System.Drawing.Point(1, 433)
    Me.Label3_15.Name = "Label3_15"
    Me.Label3_15.Size = New System.Drawing.Size(150, 15)
    Me.Label3_15.TabIndex = 22
    Me.Label3_15.Text = "MSGLabel"
    '
    'Label3_14
    '
    Me.Label3_14.AutoEllipsis = True
    Me.Label3_14.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label3_14.Location = New System.Drawing.Point(1, 414)
    Me.Label3_14.Name = "Label3_14"
    Me.Label3_14.Size = New System.Drawing.Size(150, 15)
    Me.Label3_14.TabIndex = 21
    Me.Label3_14.Text = "MSGLabel"
    '
    'Label3_13
    '
    Me.Label3_13.AutoEllipsis = True
    Me.Label3_13.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label3_13.Location = New System.Drawing.Point(1, 391)
    Me.Label3_13.Name = "Label3_13"
    Me.Label3_13.Size = New System.Drawing.Size(150, 15)
    Me.Label3_13.TabIndex = 20
    Me.Label3_13.Text = "MSGLabel"
    '
    'Label3_12
    '
    Me.Label3_12.AutoEllipsis = True
    Me.Label3_12.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label3_12.Location = New System.Drawing.Point(1, 348)
    Me.Label3_12.Name = "Label3_12"
    Me.Label3_12.Size = New System.Drawing.Size(150, 15)
    Me.Label3_12.TabIndex = 19
    Me.Label3_12.Text = "MSGLabel"
    '
    'Label3_11
    '
    Me.Label3_11.AutoEllipsis = True
    Me.Label3_11.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label3_11.Location = New System.Drawing.Point(1, 327)
    Me.Label3_11.Name = "Label3_11"
    Me.Label3_11.Size = New System.Drawing.Size(150, 15)
    Me.Label3_11.TabIndex = 18
    Me.Label3_11.Text = "MSGLabel"
    '
    'Label3_10
    '
    Me.Label3_10.AutoEllipsis = True
    Me.Label3_10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label3_10.Location = New System.Drawing.Point(1, 306)
    Me.Label3_10.Name = "Label3_10"
    Me.Label3_10.Size = New System.Drawing.Size(150, 15)
    Me.Label3_10.TabIndex = 17
    Me.Label3_10.Text = "MSGLabel"
    '
    'Label3_9
    '
    Me.Label3_9.AutoEllipsis = True
    Me.Label3_9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label3_9.Location = New System.Drawing.Point(1, 285)
    Me.Label3_9.Name = "Label3_9"
    Me.Label3_9.Size = New System.Drawing.Size(150, 15)
    Me.Label3_9.TabIndex = 16
    Me.Label3_9.Text = "MSGLabel"
    '
    'Label3_8
    '
    Me.Label3_8.AutoEllipsis = True
    Me.Label3_8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label3_8.Location = New System.Drawing.Point(1, 247)
    Me.Label3_8.Name = "Label3_8"
    Me.Label3_8.Size = New System.Drawing.Size(150, 15)
    Me.Label3_8.TabIndex = 15
    Me.Label3_8.Text = "MSGLabel"
    '
    'Label3_7
    '
    Me.Label3_7.AutoEllipsis = True
    Me.Label3_7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label3_7.Location = New System.Drawing.Point(1, 226)
    Me.Label3_7.Name = "Label3_7"
    Me.Label3_7.Size = New System.Drawing.Size(150, 15)
    Me.Label3_7.TabIndex = 14
    Me.Label3_7.Text = "MSGLabel"
    '
    'Label3_6
    '
    Me.Label3_6.AutoEllipsis = True
    Me.Label3_6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label3_6.Location = New System.Drawing.Point(1, 205)
    Me.Label3_6.Name = "Label3_6"
    Me.Label3_6.Size = New System.Drawing.Size(150, 15)
    Me.Label3_6.TabIndex = 13
    Me.Label3_6.Text = "MSGLabel"
    '
    'Label3_5
    '
    Me.Label3_5.AutoEllipsis = True
    Me.Label3_5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label3_5.Location = New System.Drawing.Point(1, 184)
    Me.Label3_5.Name = "Label3_5"
    Me.Label3_5.Size = New System.Drawing.Size(150, 15)
    Me.Label3_5.TabIndex = 12
    Me.Label3_5.Text = "MSGLabel"
    '
    'Label3_4
    '
    Me.Label3_4.AutoEllipsis = True
    Me.Label3_4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label3_4.Location = New System.Drawing.Point(1, 127)
    Me.Label3_4.Name = "Label3_4"
    Me.Label3_4.Size = New System.Drawing.Size(150, 15)
    Me.Label3_4.TabIndex = 11
    Me.Label3_4.Text = "MSGLabel"
    '
    'Label3_3
    '
    Me.Label3_3.AutoEllipsis = True
    Me.Label3_3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label3_3.Location = New System.Drawing.Point(1, 106)
    Me.Label3_3.Name = "Label3_3"
    Me.Label3_3.Size = New System.Drawing.Size(150, 15)
    Me.Label3_3.TabIndex = 10
    Me.Label3_3.Text = "MSGLabel"
    '
    'Label3_2
    '
    Me.Label3_2.AutoEllipsis = True
    Me.Label3_2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label3_2.Location = New System.Drawing.Point(1, 85)
    Me.Label3_2.Name = "Label3_2"
    Me.Label3_2.Size = New System.Drawing.Size(150, 15)
    Me.Label3_2.TabIndex = 9
    Me.Label3_2.Text = "MSGLabel"
    '
    'Label3_1
    '
    Me.Label3_1.AutoEllipsis = True
    Me.Label3_1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label3_1.Location = New System.Drawing.Point(1, 63)
    Me.Label3_1.Name = "Label3_1"
    Me.Label3_1.Size = New System.Drawing.Size(150, 15)
    Me.Label3_1.TabIndex = 8
    Me.Label3_1.Text = "MSGLabel"
    '
    'Label3_0
    '
    Me.Label3_0.AutoEllipsis = True
    Me.Label3_0.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label3_0.Location = New System.Drawing.Point(1, 40)
    Me.Label3_0.Name = "Label3_0"
    Me.Label3_0.Size = New System.Drawing.Size(150, 15)
    Me.Label3_0.TabIndex = 7
    Me.Label3_0.Text = "MSGLabel"
    '
    'GroupBox3
    '
    Me.GroupBox3.Controls.Add(Me.HScrollBar3_17)
    Me.GroupBox3.Controls.Add(Me.TextBox3_17)
    Me.GroupBox3.Controls.Add(Me.HScrollBar3_16)
    Me.GroupBox3.Controls.Add(Me.TextBox3_16)
    Me.GroupBox3.Controls.Add(Me.HScrollBar3_15)
    Me.GroupBox3.Controls.Add(Me.TextBox3_15)
    Me.GroupBox3.Controls.Add(Me.HScrollBar3_14)
    Me.GroupBox3.Controls.Add(Me.TextBox3_14)
    Me.GroupBox3.Controls.Add(Me.HScrollBar3_13)
    Me.GroupBox3.Controls.Add(Me.TextBox3_13)
    Me.GroupBox3.Controls.Add(Me.HScrollBar3_12)
    Me.GroupBox3.Controls.Add(Me.TextBox3_12)
    Me.GroupBox3.Controls.Add(Me.HScrollBar3_11)
    Me.GroupBox3.Controls.Add(Me.TextBox3_11)
    Me.GroupBox3.Controls.Add(Me.HScrollBar3_10)
    Me.GroupBox3.Controls.Add(Me.TextBox3_10)
    Me.GroupBox3.Controls.Add(Me.HScrollBar3_9)
    Me.GroupBox3.Controls.Add(Me.TextBox3_9)
    Me.GroupBox3.Controls.Add(Me.HScrollBar3_8)
    Me.GroupBox3.Controls.Add(Me.TextBox3_8)
    Me.GroupBox3.Controls.Add(Me.HScrollBar3_7)
    Me.GroupBox3.Controls.Add(Me.TextBox3_7)
    Me.GroupBox3.Controls.Add(Me.HScrollBar3_6)
    Me.GroupBox3.Controls.Add(Me.TextBox3_6)
    Me.GroupBox3.Controls.Add(Me.HScrollBar3_5)
    Me.GroupBox3.Controls.Add(Me.TextBox3_5)
    Me.GroupBox3.Controls.Add(Me.HScrollBar3_4)
    Me.GroupBox3.Controls.Add(Me.TextBox3_4)
    Me.GroupBox3.Controls.Add(Me.HScrollBar3_3)
    Me.GroupBox3.Controls.Add(Me.TextBox3_3)
    Me.GroupBox3.Controls.Add(Me.HScrollBar3_2)
    Me.GroupBox3.Controls.Add(Me.TextBox3_2)
    Me.GroupBox3.Controls.Add(Me.HScrollBar3_1)
    Me.GroupBox3.Controls.Add(Me.TextBox3_1)
    Me.GroupBox3.Controls.Add(Me.HScrollBar3_0)
    Me.GroupBox3.Controls.Add(Me.TextBox3_0)
    Me.GroupBox3.Location = New System.Drawing.Point(444, 17)
    Me.GroupBox3.Name = "GroupBox3"
    Me.GroupBox3.Size = New System.Drawing.Size(137, 465)
    Me.GroupBox3.TabIndex = 6
    Me.GroupBox3.TabStop = False
    Me.GroupBox3.Text = "Elettrovalvola 3"
    '
    'HScrollBar3_17
    '
    Me.HScrollBar3_17.LargeChange = 1
    Me.HScrollBar3_17.Location = New System.Drawing.Point(69, 133)
    Me.HScrollBar3_17.Maximum = 12
    Me.HScrollBar3_17.Name = "HScrollBar3_17"
    Me.HScrollBar3_17.Size = New System.Drawing.Size(65, 21)
    Me.HScrollBar3_17.TabIndex = 77
    '
    'TextBox3_17
    '
    Me.TextBox3_17.BackColor = System.Drawing.SystemColors.Control
    Me.TextBox3_17.Location = New System.Drawing.Point(0, 134)
    Me.TextBox3_17.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
    Me.TextBox3_17.Name = "TextBox3_17"
    Me.TextBox3_17.ReadOnly = True
    Me.TextBox3_17.Size = New System.Drawing.Size(65, 21)
    Me.TextBox3_17.TabIndex = 76
    Me.TextBox3_17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'HScrollBar3_16
    '
    Me.HScrollBar3_16.LargeChange = 1
    Me.HScrollBar3_16.Location = New System.Drawing.Point(69, 432)
    Me.HScrollBar3_16.Maximum = 255
    Me.HScrollBar3_16.Name = "HScrollBar3_16"
    Me.HScrollBar3_16.Size = New System.Drawing.Size(65, 21)
    Me.HScrollBar3_16.TabIndex = 75
    '
    'TextBox3_16
    '
    Me.TextBox3_16.BackColor = System.Drawing.SystemColors.Control
    Me.TextBox3_16.Location = New System.Drawing.Point(0, 433)
    Me.TextBox3_16.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
    Me.TextBox3_16.Name = "TextBox3_16"
    Me.TextBox3_16.ReadOnly = True
    Me.TextBox3_16.Size = New System.Drawing.Size(65, 21)
    Me.TextBox3_16.TabIndex = 74
    Me.TextBox3_16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'HScrollBar3_15
    '
    Me.HScrollBar3_15.LargeChange = 1
    Me.HScrollBar3_15.Location = New System.Drawing.Point(69, 411)
    Me.HScrollBar3_15.Maximum = 255
    Me.HScrollBar3_15.Name = "HScrollBar3_15"
    Me.HScrollBar3_15.Size = New System.Drawing.Size(65, 21)
    Me.HScrollBar3_15.TabIndex = 73
    '
    'TextBox3_15
    '
    Me.TextBox3_15.BackColor = System.Drawing.SystemColors.Control
    Me.TextBox3_15.Location = New System.Drawing.Point(0, 412)
    Me.TextBox3_15.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
    Me.TextBox3_15.Name = "TextBox3_15"
    Me.TextBox3_15.ReadOnly = True
    Me.TextBox3_15.Size = New System.Drawing.Size(65, 21)
    Me.TextBox3_15.TabIndex = 72
    Me.TextBox3_15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'HScrollBar3_14
    '
    Me.HScrollBar3_14.LargeChange = 1
    Me.HScrollBar3_14.Location = New System.Drawing.Point(69, 390)
    Me.HScrollBar3_14.Maximum = 255
    Me.HScrollBar3_14.Name = "HScrollBar3_14"
    Me.HScrollBar3_14.Size = New System.Drawing.Size(65, 21)
    Me.HScrollBar3_14.TabIndex = 71
    '
    'TextBox3_14
    '
    Me.TextBox3_14.BackColor = System.Drawing.SystemColors.Control
    Me.TextBox3_14.Location = New System.Drawing.Point(0, 391)
    Me.TextBox3_14.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
    Me.TextBox3_14.Name = "TextBox3_14"
    Me.TextBox3_14.ReadOnly = True
    Me.TextBox3_14.Size = New System.Drawing.Size(65, 21)
    Me.TextBox3_14.TabIndex = 70
    Me.TextBox3_14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'HScrollBar3_13
    '
    Me.HScrollBar3_13.LargeChange = 1
    Me.HScrollBar3_13.Location = New System.Drawing.Point(69, 369)
    Me.HScrollBar3_13.Maximum = 255
    Me.HScrollBar3_13.Name = "HScrollBar3_13"
    Me.HScrollBar3_13.Size = New System.Drawing.Size(65, 21)
    Me.HScrollBar3_13.TabIndex = 69
    '
    'TextBox3_13
    '
    Me.TextBox3_13.BackColor = System.Drawing.SystemColors.Control
    Me.TextBox3_13.Location = New System.Drawing.Point(0, 370)
    Me.TextBox3_13.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
    Me.TextBox3_13.Name = "TextBox3_13"
    Me.TextBox3_13.ReadOnly = True
    Me.TextBox3_13.Size = New System.Drawing.Size(65, 21)
    Me.TextBox3_13.TabIndex = 68
    Me.TextBox3_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'HScrollBar3_12
    '
    Me.HScrollBar3_12.LargeChange = 1
    Me.HScrollBar3_12.Location = New System.Drawing.Point(69, 325)
    Me.HScrollBar3_12.Maximum = 255
    Me.HScrollBar3_12.Name = "HScrollBar3_12"
    Me.HScrollBar3_12.Size = New System.Drawing.Size(65, 21)
    Me.HScrollBar3_12.TabIndex = 67
    '
    'TextBox3_12
    '
    Me.TextBox3_12.BackColor = System.Drawing.SystemColors.Control
    Me.TextBox3_12.Location = New System.Drawing.Point(0, 326)
    Me.TextBox3_12.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
    Me.TextBox3_12.Name = "TextBox3_12"
    Me.TextBox3_12.ReadOnly = True
    Me.TextBox3_12.Size = New System.Drawing.Size(65, 21)
    Me.TextBox3_12.TabIndex = 66
    Me.TextBox3_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'HScrollBar3_11
    '
    Me.HScrollBar3_11.LargeChange = 1
    Me.HScrollBar3_11.Location = New System.Drawing.Point(69, 304)
    Me.HScrollBar3_11.Maximum = 255
    Me.HScrollBar3_11.Name = "HScrollBar3_11"
    Me.HScrollBar3_11.Size = New System.Drawing.Size(65, 21)
    Me.HScrollBar3_11.TabIndex = 65
    '
    'TextBox3_11
    '
    Me.TextBox3_11.BackColor = System.Drawing.SystemColors.Control
    Me.TextBox3_11.Location = New System.Drawing.Point(0, 305)
    Me.TextBox3_11.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
    Me.TextBox3_11.Name = "TextBox3_11"
    Me.TextBox3_11.ReadOnly = True
    Me.TextBox3_11.Size = New System.Drawing.Size(65, 21)
    Me.TextBox3_11.TabIndex = 64
    Me.TextBox3_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'HScrollBar3_10
    '
    Me.HScrollBar3_10.LargeChange = 1
    Me.HScrollBar3_10.Location = New System.Drawing.Point(69, 283)
    Me.HScrollBar3_10.Maximum = 255
    Me.HScrollBar3_10.Name = "HScrollBar3_10"
    Me.HScrollBar3_10.Size = New System.Drawing.Size(65, 21)
    Me.HScrollBar3_10.TabIndex = 63
    '
    'TextBox3_10
    '
    Me.TextBox3_10.BackColor = System.Drawing.SystemColors.Control
    Me.TextBox3_10.Location = New System.Drawing.Point(0, 284)
    Me.TextBox3_10.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
    Me.TextBox3_10.Name = "TextBox3_10"
    Me.TextBox3_10.ReadOnly = True
    Me.TextBox3_10.Size = New System.Drawing.Size(65, 21)
    Me.TextBox3_10.TabIndex = 62
    Me.TextBox3_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'HScrollBar3_9
    '
    Me.HScrollBar3_9.LargeChange = 1
    Me.HScrollBar3_9.Location = New System.Drawing.Point(69, 262)
    Me.HScrollBar3_9.Maximum = 255
    Me.HScrollBar3_9.Name = "HScrollBar3_9"
    Me.HScrollBar3_9.Size = New System.Drawing.Size(65, 21)
    Me.HScrollBar3_9.TabIndex = 61
    '
    'TextBox3_9
    '
    Me.TextBox3_9.BackColor = System.Drawing.SystemColors.Control
    Me.TextBox3_9.Location = New System.Drawing.Point(0, 263)
    Me.TextBox3_9.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
    Me.TextBox3_9.Name = "TextBox3_9"
    Me.TextBox3_9.ReadOnly = True
    Me.TextBox3_9.Size = New System.Drawing.Size(65, 21)
    Me.TextBox3_9.TabIndex = 60
    Me.TextBox3_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'HScrollBar3_8
    '
    Me.HScrollBar3_8.LargeChange = 1
    Me.HScrollBar3_8.Location = New System.Drawing.Point(69, 225)
    Me.HScrollBar3_8.Maximum = 255
    Me.HScrollBar3_8.Name = "HScrollBar3_8"
    Me.HScrollBar3_8.Size = New System.Drawing.Size(65, 21)
    Me.HScrollBar3_8.TabIndex = 59
    '
    'TextBox3_8
    '
    Me.TextBox3_8.BackColor = System.Drawing.SystemColors.Control
    Me.TextBox3_8.Location = New System.Drawing.Point(0, 226)
    Me.TextBox3_8.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
    Me.TextBox3_8.Name = "TextBox3_8"
    Me.TextBox3_8.ReadOnly = True
    Me.TextBox3_8.Size = New System.Drawing.Size(65, 21)
    Me.TextBox3_8.TabIndex = 58
    Me.TextBox3_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'HScrollBar3_7
    '
    Me.HScrollBar3_7.LargeChange = 1
    Me.HScrollBar3_7.Location = New System.Drawing.Point(69, 204)
    Me.HScrollBar3_7.Maximum = 255
    Me.HScrollBar3_7.Name = "HScrollBar3_7"
    Me.HScrollBar3_7.Size = New System.Drawing.Size(65, 21)
    Me.HScrollBar3_7.TabIndex = 57
    '
    'TextBox3_7
    '
    Me.TextBox3_7.BackColor = System.Drawing.SystemColors.Control
    Me.TextBox3_7.Location = New System.Drawing.Point(0, 205)
    Me.TextBox3_7.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
    Me.TextBox3_7.Name = "TextBox3_7"
    Me.TextBox3_7.ReadOnly = True
    Me.TextBox3_7.Size = New System.Drawing.Size(65, 21)
    Me.TextBox3_7.TabIndex = 56
    Me.TextBox3_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'HScrollBar3_6
    '
    Me.HScrollBar3_6.LargeChange = 1
    Me.HScrollBar3_6.Location = New System.Drawing.Point(69, 183)
    Me.HScrollBar3_6.Maximum = 255
    Me.HScrollBar3_6.Name = "HScrollBar3_6"
    Me.HScrollBar3_6.Size = New System.Drawing.Size(65, 21)
    Me.HScrollBar3_6.TabIndex = 55
    '
    'TextBox3_6
    '
    Me.TextBox3_6.BackColor = System.Drawing.SystemColors.Control
    Me.TextBox3_6.Location = New System.Drawing.Point(0, 184)
    Me.TextBox3_6.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
    Me.TextBox3_6.Name = "TextBox3_6"
    Me.TextBox3_6.ReadOnly = True
    Me.TextBox3_6.Size = New System.Drawing.Size(65, 21)
    Me.TextBox3_6.TabIndex = 54
    Me.TextBox3_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'HScrollBar3_5
    '
    Me.HScrollBar3_5.LargeChange = 1
    Me.HScrollBar3_5.Location = New System.Drawing.Point(69, 162)
    Me.HScrollBar3_5.Maximum = 255
    Me.HScrollBar3_5.Name = "HScrollBar3_5"
    Me.HScrollBar3_5.Size = New System.Drawing.Size(65, 21)
    Me.HScrollBar3_5.TabIndex = 53
    '
    'TextBox3_5
    '
    Me.TextBox3_5.BackColor = System.Drawing.SystemColors.Control
    Me.TextBox3_5.Location = New System.Drawing.Point(0, 163)
    Me.TextBox3_5.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
    Me.TextBox3_5.Name = "TextBox3_5"
    Me.TextBox3_5.ReadOnly = True
    Me.TextBox3_5.Size = New System.Drawing.Size(65, 21)
    Me.TextBox3_5.TabIndex = 52
    Me.TextBox3_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'HScrollBar3_4
    '
    Me.HScrollBar3_4.LargeChange = 1
    Me.HScrollBar3_4.Location = New System.Drawing.Point(69, 103)
    Me.HScrollBar3_4.Maximum = 255
    Me.HScrollBar3_4.Name = "HScrollBar3_4"
    Me.HScrollBar3_4.Size = New System.Drawing.Size(65, 21)
    Me.HScrollBar3_4.TabIndex = 48
    '
    'TextBox3_4
    '
    Me.TextBox3_4.BackColor = System.Drawing.SystemColors.Control
    Me.TextBox3_4.Location = New System.Drawing.Point(0, 103)
    Me.TextBox3_4.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
    Me.TextBox3_4.Name = "TextBox3_4"
    Me.TextBox3_4.ReadOnly = True
    Me.TextBox3_4.Size = New System.Drawing.Size(65, 21)
    Me.TextBox3_4.TabIndex = 47
    Me.TextBox3_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'HScrollBar3_3
    '
    Me.HScrollBar3_3.LargeChange = 1
    Me.HScrollBar3_3.Location = New System.Drawing.Point(69, 82)
    Me.HScrollBar3_3.Maximum = 255
    Me.HScrollBar3_3.Name = "HScrollBar3_3"
    Me.HScrollBar3_3.Size = New System.Drawing.Size(65, 21)
    Me.HScrollBar3_3.TabIndex = 46
    '
    'TextBox3_3
    '
    Me.TextBox3_3.BackColor = System.Drawing.SystemColors.Control
    Me.TextBox3_3.Location = New System.Drawing.Point(0, 82)
    Me.TextBox3_3.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
    Me.TextBox3_3.Name = "TextBox3_3"
    Me.TextBox3_3.ReadOnly = True
    Me.TextBox3_3.Size = New System.Drawing.Size(65, 21)
    Me.TextBox3_3.TabIndex = 45
    Me.TextBox3_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'HScrollBar3_2
    '
    Me.HScrollBar3_2.LargeChange = 1
    Me.HScrollBar3_2.Location = New System.Drawing.Point(69, 61)
    Me.HScrollBar3_2.Maximum = 255
    Me.HScrollBar3_2.Name = "HScrollBar3_2"
    Me.HScrollBar3_2.Size = New System.Drawing.Size(65, 21)
    Me.HScrollBar3_2.TabIndex = 44
    '
    'TextBox3_2
    '
    Me.TextBox3_2.BackColor = System.Drawing.SystemColors.Control
    Me.TextBox3_2.Location = New System.Drawing.Point(0, 61)
    Me.TextBox3_2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
    Me.TextBox3_2.Name = "TextBox3_2"
    Me.TextBox3_2.ReadOnly = True
    Me.TextBox3_2.Size = New System.Drawing.Size(65, 21)
    Me.TextBox3_2.TabIndex = 43
    Me.TextBox3_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'HScrollBar3_1
    '
    Me.HScrollBar3_1.LargeChange = 1
    Me.HScrollBar3_1.Location = New System.Drawing.Point(69, 40)
    Me.HScrollBar3_1.Maximum = 255
    Me.HScrollBar3_1.Name = "HScrollBar3_1"
    Me.HScrollBar3_1.Size = New System.Drawing.Size(65, 21)
    Me.HScrollBar3_1.TabIndex = 42
    '
    'TextBox3_1
    '
    Me.TextBox3_1.BackColor = System.Drawing.SystemColors.Control
    Me.TextBox3_1.Location = New System.Drawing.Point(0, 40)
    Me.TextBox3_1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
    Me.TextBox3_1.Name = "TextBox3_1"
    Me.TextBox3_1.ReadOnly = True
    Me.TextBox3_1.Size = New System.Drawing.Size(65, 21)
    Me.TextBox3_1.TabIndex = 41
    Me.TextBox3_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'HScrollBar3_0
    '
    Me.HScrollBar3_0.LargeChange = 1
    Me.HScrollBar3_0.Location = New System.Drawing.Point(69, 19)
    Me.HScrollBar3_0.Maximum = 8
    Me.HScrollBar3_0.Name = "HScrollBar3_0"
    Me.HScrollBar3_0.Size = New System.Drawing.Size(65, 21)
    Me.HScrollBar3_0.TabIndex = 40
    '
    'TextBox3_0
    '
    Me.TextBox3_0.BackColor = System.Drawing.SystemColors.Control
    Me.TextBox3_0.Location = New System.Drawing.Point(0, 19)
    Me.TextBox3_0.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
    Me.TextBox3_0.Name = "TextBox3_0"
    Me.TextBox3_0.ReadOnly = True
    Me.TextBox3_0.Size = New System.Drawing.Size(65, 21)
    Me.TextBox3_0.TabIndex = 39
    Me.TextBox3_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'GroupBox2
    '
    Me.GroupBox2.Controls.Add(Me.HScrollBar2_17)
    Me.GroupBox2.Controls.Add(Me.TextBox2_17)
    Me.GroupBox2.Controls.Add(Me.HScrollBar2_16)
    Me.GroupBox2.Controls.Add(Me.TextBox2_16)
    Me.GroupBox2.Controls.Add(Me.HScrollBar2_15)
    Me.GroupBox2.Controls.Add(Me.TextBox2_15)
    Me.GroupBox2.Controls.Add(Me.HScrollBar2_14)
    Me.GroupBox2.Controls.Add(Me.TextBox2_14)
    Me.GroupBox2.Controls.Add(Me.HScrollBar2_13)
    Me.GroupBox2.Controls.Add(Me.TextBox2_13)
    Me.GroupBox2.Controls.Add(Me.HScrollBar2_12)
    Me.GroupBox2.Controls.Add(Me.TextBox2_12)
    Me.GroupBox2.Controls.Add(Me.HScrollBar2_11)
    Me.GroupBox2.Controls.Add(Me.TextBox2_11)
    Me.GroupBox2.Controls.Add(Me.HScrollBar2_10)
    Me.GroupBox2.Controls.Add(Me.TextBox2_10)
    Me.GroupBox2.Controls.Add(Me.HScrollBar2_9)
    Me.GroupBox2.Controls.Add(Me.TextBox2_9)
    Me.GroupBox2.Controls.Add(Me.HScrollBar2_8)
    Me.GroupBox2.Controls.Add(Me.TextBox2_8)
    Me.GroupBox2.Controls.Add(Me.HScrollBar2_7)
    Me.GroupBox2.Controls.Add(Me.TextBox2_7)
    Me.GroupBox2.Controls.Add(Me.HScrollBar2_6)
    Me.GroupBox2.Controls.Add(Me.TextBox2_6)
    Me.GroupBox2.Controls.Add(Me.HScrollBar2_5)
    Me.GroupBox2.Controls.Add(Me.TextBox2_5)
    Me.GroupBox2.Controls.Add(Me.HScrollBar2_4)
    Me.GroupBox2.Controls.Add(Me.TextBox2_4)
    Me.GroupBox2.Controls.Add(Me.HScrollBar2_3)
    Me.GroupBox2.Controls.Add(Me.TextBox2_3)
    Me.GroupBox2.Controls.Add(Me.HScrollBar2_2)
    Me.GroupBox2.Controls.Add(Me.TextBox2_2)
    Me.GroupBox2.Controls.Add(Me.HScrollBar2_1)
    Me.GroupBox2.Controls.Add(Me.TextBox2_1)
    Me.GroupBox2.Controls.Add(Me.HScrollBar2_0)
    Me.GroupBox2.Controls.Add(Me.TextBox2_0)
    Me.GroupBox2.Location = New System.Drawing.Point(301, 17)
    Me.GroupBox2.Name = "GroupBox2"
    Me.GroupBox2.Size = New System.Drawing.Size(137, 465)
    Me.GroupBox2.TabIndex = 5
    Me.GroupBox2.TabStop = False
    Me.GroupBox2.Text = "Elettrovalvola 2"
    '
    'HScrollBar2_17
    '
    Me.HScrollBar2_17.LargeChange = 1
    Me.HScrollBar2_17.Location = New System.Drawing.Point(69, 133)
    Me.HScrollBar2_17.Maximum = 12
    Me.HScrollBar2_17.Name = "HScrollBar2_17"
    Me.HScrollBar2_17.Size = New System.Drawing.Size(65, 21)
    Me.HScrollBar2_17.TabIndex = 77
    '
    'TextBox2_17
    '
    Me.TextBox2_17.BackColor = System.Drawing.SystemColors.Control
    Me.TextBox2_17.Location = New System.Drawing.Point(0, 134)
    Me.TextBox2_17.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
    Me.TextBox2_17.Name = "TextBox2_17"
    Me.TextBox2_17.ReadOnly = True
    Me.TextBox2_17.Size = New System.Drawing.Size(65, 21)
    Me.TextBox2_17.TabIndex = 76
    Me.TextBox2_17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'HScrollBar2_16
    '
    Me.HScrollBar2_16.LargeChange = 1
    Me.HScrollBar2_16.Location = New System.Drawing.Point(69, 433)
    Me.HScrollBar2_16.Maximum = 255
    Me.HScrollBar2_16.Name = "HScrollBar2_16"
    Me.HScrollBar2_16.Size = New System.Drawing.Size(65, 21)
    Me.HScrollBar2_16.TabIndex = 75
    '
    'TextBox2_16
    '
    Me.TextBox2_16.BackColor = System.Drawing.SystemColors.Control
    Me.TextBox2_16.Location = New System.Drawing.Point(0, 434)
    Me.TextBox2_16.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
    Me.TextBox2_16.Name = "TextBox2_16"
    Me.TextBox2_16.ReadOnly = True
    Me.TextBox2_16.Size = New System.Drawing.Size(65, 21)
    Me.TextBox2_16.TabIndex = 74
    Me.TextBox2_16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'HScrollBar2_15
    '
    Me.HScrollBar2_15.LargeChange = 1
    Me.HScrollBar2_15.Location = New System.Drawing.Point(69, 412)
    Me.HScrollBar2_15.Maximum = 255
    Me.HScrollBar2_15.Name = "HScrollBar2_15"
    Me.HScrollBar2_15.Size = New System.Drawing.Size(65, 21)
    Me.HScrollBar2_15.TabIndex = 73
    '
    'TextBox2_15
    '
    Me.TextBox2_15.BackColor = System.Drawing.SystemColors.Control
    Me.TextBox2_15.Location = New System.Drawing.Point(0, 413)
    Me.TextBox2_15.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
    Me.TextBox2_15.Name = "TextBox2_15"
    Me.TextBox2_15.ReadOnly = True
    Me.TextBox2_15.Size = New System.Drawing.Size(65, 21)
    Me.TextBox2_15.TabIndex = 72
    Me.TextBox2_15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'HScrollBar2_14
    '
    Me.HScrollBar2_14.LargeChange = 1
    Me.HScrollBar2_14.Location = New System.Drawing.Point(69, 391)
    Me.HScrollBar2_14.Maximum = 255
    Me.HScrollBar2_14.Name = "HScrollBar2_14"
    Me.HScrollBar2_14.Size = New System.Drawing.Size(65, 21)
    Me.HScrollBar2_14.TabIndex = 71
    '
    'TextBox2_14
    '
    Me.TextBox2_14.BackColor = System.Drawing.SystemColors.Control
    Me.TextBox2_14.Location = New System.Drawing.Point(0, 392)
    Me.TextBox2_14.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
    Me.TextBox2_14.Name = "TextBox2_14"
    Me.TextBox2_14.ReadOnly = True
    Me.TextBox2_14.Size = New System.Drawing.Size(65, 21)
    Me.TextBox2_14.TabIndex = 70
    Me.TextBox2_14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'HScrollBar2_13
    '
    Me.HScrollBar2_13.LargeChange = 1
    Me.HScrollBar2_13.Location = New System.Drawing.Point(69, 370)
    Me.HScrollBar2_13.Maximum = 255
    Me.HScrollBar2_13.Name = "HScrollBar2_13"
    Me.HScrollBar2_13.Size = New System.Drawing.Size(65, 21)
    Me.HScrollBar2_13.TabIndex = 69
    '
    'TextBox2_13
    '
    Me.TextBox2_13.BackColor = System.Drawing.SystemColors.Control
    Me.TextBox2_13.Location = New System.Drawing.Point(0, 371)
    Me.TextBox2_13.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
    Me.TextBox2_13.Name = "TextBox2_13"
    Me.TextBox2_13.ReadOnly = True
    Me.TextBox2_13.Size = New System.Drawing.Size(65, 21)
    Me.TextBox2_13.TabIndex = 68
    Me.TextBox2_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'HScrollBar2_12
    '
    Me.HScrollBar2_12.LargeChange = 1
    Me.HScrollBar2_12.Location = New System.Drawing.Point(69, 326)
    Me.HScrollBar2_12.Maximum = 255
    Me.HScrollBar2_12.Name = "HScrollBar2_12"
    Me.HScrollBar2_12.Size = New System.Drawing.Size(65, 21)
    Me.HScrollBar2_12.TabIndex = 67
    '
    'TextBox2_12
    '
    Me.TextBox2_12.BackColor = System.Drawing.SystemColors.Control
    Me.TextBox2_12.Location = New System.Drawing.Point(0, 327)
    Me.TextBox2_12.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
    Me.TextBox2_12.Name = "TextBox2_12"
    Me.TextBox2_12.ReadOnly = True
    Me.TextBox2_12.Size = New System.Drawing.Size(65, 21)
    Me.TextBox2_12.TabIndex = 66
    Me.TextBox2_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'HScrollBar2_11
    '
    Me.HScrollBar2_11.LargeChange = 1
    Me.HScrollBar2_11.Location = New System.Drawing.Point(69, 305)
    Me.HScrollBar2_11.Maximum = 255
    Me.HScrollBar2_11.Name = "HScrollBar2_11"
    Me.HScrollBar2_11.Size = New System.Drawing.Size(65, 21)
    Me.HScrollBar2_11.TabIndex = 65
    '
    'TextBox2_11
    '
    Me.TextBox2_11.BackColor = System.Drawing.SystemColors.Control
    Me.TextBox2_11.Location = New System.Drawing.Point(0, 306)
    Me.TextBox2_11.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
    Me.TextBox2_11.Name = "TextBox2_11"
    Me.TextBox2_11.ReadOnly = True
    Me.TextBox2_11.Size = New System.Drawing.Size(65, 21)
    Me.TextBox2_11.TabIndex = 64
    Me.TextBox2_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'HScrollBar2_10
    '
    Me.HScrollBar2_10.LargeChange = 1
    Me.HScrollBar2_10.Location = New System.Drawing.Point(69, 284)
    Me.HScrollBar2_10.Maximum = 255
    Me.HScrollBar2_10.Name = "HScrollBar2_10"
    Me.HScrollBar2_10.Size = New System.Drawing.Size(65, 21)
  End Sub
End Class
