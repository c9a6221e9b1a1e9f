Partial Class FrmDosi
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form.
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmDosi))
        Me.GroupBox5.Controls.Add(Me.HScrollBar5_3)
        Me.GroupBox5.Controls.Add(Me.TextBox5_3)
        Me.GroupBox5.Controls.Add(Me.HScrollBar5_2)
        Me.GroupBox5.Controls.Add(Me.TextBox5_2)
        Me.GroupBox5.Controls.Add(Me.HScrollBar5_1)
        Me.GroupBox5.Controls.Add(Me.TextBox5_1)
        Me.GroupBox5.Controls.Add(Me.TextBox5_0)
        Me.GroupBox5.Location = New System.Drawing.Point(302, 91)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(137, 372)
        Me.GroupBox5.TabIndex = 6
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Elettrovalvola 2"
        'HScrollBar5_0
        Me.HScrollBar5_0.LargeChange = 1
        Me.HScrollBar5_0.Location = New System.Drawing.Point(69, 16)
        Me.HScrollBar5_0.Maximum = 255
        Me.HScrollBar5_0.Name = "HScrollBar5_0"
        Me.HScrollBar5_0.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar5_0.TabIndex = 63
        'HScrollBar5_11
        Me.HScrollBar5_11.LargeChange = 1
        Me.HScrollBar5_11.Location = New System.Drawing.Point(69, 341)
        Me.HScrollBar5_11.Maximum = 255
        Me.HScrollBar5_11.Name = "HScrollBar5_11"
        Me.HScrollBar5_11.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar5_11.TabIndex = 52
        'TextBox5_11
        Me.TextBox5_11.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox5_11.Location = New System.Drawing.Point(0, 342)
        Me.TextBox5_11.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox5_11.Name = "TextBox5_11"
        Me.TextBox5_11.ReadOnly = True
        Me.TextBox5_11.Size = New System.Drawing.Size(65, 21)
        Me.TextBox5_11.TabIndex = 51
        Me.TextBox5_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'HScrollBar5_10
        Me.HScrollBar5_10.LargeChange = 1
        Me.HScrollBar5_10.Location = New System.Drawing.Point(69, 320)
        Me.HScrollBar5_10.Maximum = 255
        Me.HScrollBar5_10.Name = "HScrollBar5_10"
        Me.HScrollBar5_10.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar5_10.TabIndex = 50
        'TextBox5_10
        Me.TextBox5_10.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox5_10.Location = New System.Drawing.Point(0, 320)
        Me.TextBox5_10.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox5_10.Name = "TextBox5_10"
        Me.TextBox5_10.ReadOnly = True
        Me.TextBox5_10.Size = New System.Drawing.Size(65, 21)
        Me.TextBox5_10.TabIndex = 49
        Me.TextBox5_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'HScrollBar5_9
        Me.HScrollBar5_9.LargeChange = 1
        Me.HScrollBar5_9.Location = New System.Drawing.Point(69, 279)
        Me.HScrollBar5_9.Maximum = 255
        Me.HScrollBar5_9.Name = "HScrollBar5_9"
        Me.HScrollBar5_9.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar5_9.TabIndex = 48
        'TextBox5_9
        Me.TextBox5_9.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox5_9.Location = New System.Drawing.Point(0, 280)
        Me.TextBox5_9.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox5_9.Name = "TextBox5_9"
        Me.TextBox5_9.ReadOnly = True
        Me.TextBox5_9.Size = New System.Drawing.Size(65, 21)
        Me.TextBox5_9.TabIndex = 47
        Me.TextBox5_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'HScrollBar5_8
        Me.HScrollBar5_8.LargeChange = 1
        Me.HScrollBar5_8.Location = New System.Drawing.Point(69, 256)
        Me.HScrollBar5_8.Maximum = 255
        Me.HScrollBar5_8.Name = "HScrollBar5_8"
        Me.HScrollBar5_8.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar5_8.TabIndex = 46
        'TextBox5_8
        Me.TextBox5_8.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox5_8.Location = New System.Drawing.Point(0, 258)
        Me.TextBox5_8.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox5_8.Name = "TextBox5_8"
        Me.TextBox5_8.ReadOnly = True
        Me.TextBox5_8.Size = New System.Drawing.Size(65, 21)
        Me.TextBox5_8.TabIndex = 45
        Me.TextBox5_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'HScrollBar5_7
        Me.HScrollBar5_7.LargeChange = 1
        Me.HScrollBar5_7.Location = New System.Drawing.Point(69, 218)
        Me.HScrollBar5_7.Maximum = 255
        Me.HScrollBar5_7.Name = "HScrollBar5_7"
        Me.HScrollBar5_7.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar5_7.TabIndex = 44
        'TextBox5_7
        Me.TextBox5_7.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox5_7.Location = New System.Drawing.Point(0, 219)
        Me.TextBox5_7.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox5_7.Name = "TextBox5_7"
        Me.TextBox5_7.ReadOnly = True
        Me.TextBox5_7.Size = New System.Drawing.Size(65, 21)
        Me.TextBox5_7.TabIndex = 43
        Me.TextBox5_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'HScrollBar5_6
        Me.HScrollBar5_6.LargeChange = 1
        Me.HScrollBar5_6.Location = New System.Drawing.Point(69, 197)
        Me.HScrollBar5_6.Maximum = 255
        Me.HScrollBar5_6.Name = "HScrollBar5_6"
        Me.HScrollBar5_6.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar5_6.TabIndex = 42
        'TextBox5_6
        Me.TextBox5_6.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox5_6.Location = New System.Drawing.Point(0, 197)
        Me.TextBox5_6.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox5_6.Name = "TextBox5_6"
        Me.TextBox5_6.ReadOnly = True
        Me.TextBox5_6.Size = New System.Drawing.Size(65, 21)
        Me.TextBox5_6.TabIndex = 41
        Me.TextBox5_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'HScrollBar5_5
        Me.HScrollBar5_5.LargeChange = 1
        Me.HScrollBar5_5.Location = New System.Drawing.Point(69, 158)
        Me.HScrollBar5_5.Maximum = 255
        Me.HScrollBar5_5.Name = "HScrollBar5_5"
        Me.HScrollBar5_5.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar5_5.TabIndex = 40
        'TextBox5_5
        Me.TextBox5_5.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox5_5.Location = New System.Drawing.Point(0, 159)
        Me.TextBox5_5.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox5_5.Name = "TextBox5_5"
        Me.TextBox5_5.ReadOnly = True
        Me.TextBox5_5.Size = New System.Drawing.Size(65, 21)
        Me.TextBox5_5.TabIndex = 39
        Me.TextBox5_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'HScrollBar5_4
        Me.HScrollBar5_4.LargeChange = 1
        Me.HScrollBar5_4.Location = New System.Drawing.Point(69, 137)
        Me.HScrollBar5_4.Maximum = 255
        Me.HScrollBar5_4.Name = "HScrollBar5_4"
        Me.HScrollBar5_4.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar5_4.TabIndex = 38
        'TextBox5_4
        Me.TextBox5_4.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox5_4.Location = New System.Drawing.Point(0, 137)
        Me.TextBox5_4.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox5_4.Name = "TextBox5_4"
        Me.TextBox5_4.ReadOnly = True
        Me.TextBox5_4.Size = New System.Drawing.Size(65, 21)
        Me.TextBox5_4.TabIndex = 37
        Me.TextBox5_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'HScrollBar5_3
        Me.HScrollBar5_3.LargeChange = 1
        Me.HScrollBar5_3.Location = New System.Drawing.Point(69, 98)
        Me.HScrollBar5_3.Maximum = 255
        Me.HScrollBar5_3.Name = "HScrollBar5_3"
        Me.HScrollBar5_3.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar5_3.TabIndex = 36
        'TextBox5_3
        Me.TextBox5_3.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox5_3.Location = New System.Drawing.Point(0, 99)
        Me.TextBox5_3.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox5_3.Name = "TextBox5_3"
        Me.TextBox5_3.ReadOnly = True
        Me.TextBox5_3.Size = New System.Drawing.Size(65, 21)
        Me.TextBox5_3.TabIndex = 35
        Me.TextBox5_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'HScrollBar5_2
        Me.HScrollBar5_2.LargeChange = 1
        Me.HScrollBar5_2.Location = New System.Drawing.Point(69, 77)
        Me.HScrollBar5_2.Maximum = 255
        Me.HScrollBar5_2.Name = "HScrollBar5_2"
        Me.HScrollBar5_2.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar5_2.TabIndex = 34
        'TextBox5_2
        Me.TextBox5_2.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox5_2.Location = New System.Drawing.Point(0, 77)
        Me.TextBox5_2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox5_2.Name = "TextBox5_2"
        Me.TextBox5_2.ReadOnly = True
        Me.TextBox5_2.Size = New System.Drawing.Size(65, 21)
        Me.TextBox5_2.TabIndex = 33
        Me.TextBox5_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'HScrollBar5_1
        Me.HScrollBar5_1.LargeChange = 1
        Me.HScrollBar5_1.Location = New System.Drawing.Point(69, 40)
        Me.HScrollBar5_1.Maximum = 255
        Me.HScrollBar5_1.Name = "HScrollBar5_1"
        Me.HScrollBar5_1.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar5_1.TabIndex = 32
        'TextBox5_1
        Me.TextBox5_1.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox5_1.Location = New System.Drawing.Point(0, 41)
        Me.TextBox5_1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox5_1.Name = "TextBox5_1"
        Me.TextBox5_1.ReadOnly = True
        Me.TextBox5_1.Size = New System.Drawing.Size(65, 21)
        Me.TextBox5_1.TabIndex = 31
        Me.TextBox5_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'TextBox5_0
        Me.TextBox5_0.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox5_0.Location = New System.Drawing.Point(0, 19)
        Me.TextBox5_0.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox5_0.Name = "TextBox5_0"
        Me.TextBox5_0.ReadOnly = True
        Me.TextBox5_0.Size = New System.Drawing.Size(65, 21)
        Me.TextBox5_0.TabIndex = 29
        Me.TextBox5_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'GroupBox7
        Me.GroupBox7.Controls.Add(Me.HScrollBar4_0)
        Me.GroupBox7.Controls.Add(Me.HScrollBar4_11)
        Me.GroupBox7.Controls.Add(Me.TextBox4_11)
        Me.GroupBox7.Controls.Add(Me.HScrollBar4_10)
        Me.GroupBox7.Controls.Add(Me.TextBox4_10)
        Me.GroupBox7.Controls.Add(Me.HScrollBar4_9)
        Me.GroupBox7.Controls.Add(Me.TextBox4_9)
        Me.GroupBox7.Controls.Add(Me.HScrollBar4_8)
        Me.GroupBox7.Controls.Add(Me.TextBox4_8)
        Me.GroupBox7.Controls.Add(Me.HScrollBar4_7)
        Me.GroupBox7.Controls.Add(Me.TextBox4_7)
        Me.GroupBox7.Controls.Add(Me.HScrollBar4_6)
        Me.GroupBox7.Controls.Add(Me.TextBox4_6)
        Me.GroupBox7.Controls.Add(Me.HScrollBar4_5)
        Me.GroupBox7.Controls.Add(Me.TextBox4_5)
        Me.GroupBox7.Controls.Add(Me.HScrollBar4_4)
        Me.GroupBox7.Controls.Add(Me.TextBox4_4)
        Me.GroupBox7.Controls.Add(Me.HScrollBar4_3)
        Me.GroupBox7.Controls.Add(Me.TextBox4_3)
        Me.GroupBox7.Controls.Add(Me.HScrollBar4_2)
        Me.GroupBox7.Controls.Add(Me.TextBox4_2)
        Me.GroupBox7.Controls.Add(Me.HScrollBar4_1)
        Me.GroupBox7.Controls.Add(Me.TextBox4_1)
        Me.GroupBox7.Controls.Add(Me.TextBox4_0)
        Me.GroupBox7.Location = New System.Drawing.Point(159, 91)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(137, 372)
        Me.GroupBox7.TabIndex = 5
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Elettrovalvola 1"
        'HScrollBar4_0
        Me.HScrollBar4_0.LargeChange = 1
        Me.HScrollBar4_0.Location = New System.Drawing.Point(69, 16)
        Me.HScrollBar4_0.Maximum = 255
        Me.HScrollBar4_0.Name = "HScrollBar4_0"
        Me.HScrollBar4_0.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar4_0.TabIndex = 63
        'HScrollBar4_11
        Me.HScrollBar4_11.LargeChange = 1
        Me.HScrollBar4_11.Location = New System.Drawing.Point(69, 341)
        Me.HScrollBar4_11.Maximum = 255
        Me.HScrollBar4_11.Name = "HScrollBar4_11"
        Me.HScrollBar4_11.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar4_11.TabIndex = 52
        'TextBox4_11
        Me.TextBox4_11.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox4_11.Location = New System.Drawing.Point(0, 342)
        Me.TextBox4_11.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox4_11.Name = "TextBox4_11"
        Me.TextBox4_11.ReadOnly = True
        Me.TextBox4_11.Size = New System.Drawing.Size(65, 21)
        Me.TextBox4_11.TabIndex = 51
        Me.TextBox4_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'HScrollBar4_10
        Me.HScrollBar4_10.LargeChange = 1
        Me.HScrollBar4_10.Location = New System.Drawing.Point(69, 320)
        Me.HScrollBar4_10.Maximum = 255
        Me.HScrollBar4_10.Name = "HScrollBar4_10"
        Me.HScrollBar4_10.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar4_10.TabIndex = 50
        'TextBox4_10
        Me.TextBox4_10.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox4_10.Location = New System.Drawing.Point(0, 320)
        Me.TextBox4_10.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox4_10.Name = "TextBox4_10"
        Me.TextBox4_10.ReadOnly = True
        Me.TextBox4_10.Size = New System.Drawing.Size(65, 21)
        Me.TextBox4_10.TabIndex = 49
        Me.TextBox4_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'HScrollBar4_9
        Me.HScrollBar4_9.LargeChange = 1
        Me.HScrollBar4_9.Location = New System.Drawing.Point(69, 279)
        Me.HScrollBar4_9.Maximum = 255
        Me.HScrollBar4_9.Name = "HScrollBar4_9"
        Me.HScrollBar4_9.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar4_9.TabIndex = 48
        'TextBox4_9
        Me.TextBox4_9.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox4_9.Location = New System.Drawing.Point(0, 280)
        Me.TextBox4_9.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox4_9.Name = "TextBox4_9"
        Me.TextBox4_9.ReadOnly = True
        Me.TextBox4_9.Size = New System.Drawing.Size(65, 21)
        Me.TextBox4_9.TabIndex = 47
        Me.TextBox4_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'HScrollBar4_8
        Me.HScrollBar4_8.LargeChange = 1
        Me.HScrollBar4_8.Location = New System.Drawing.Point(69, 256)
        Me.HScrollBar4_8.Maximum = 255
        Me.HScrollBar4_8.Name = "HScrollBar4_8"
        Me.HScrollBar4_8.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar4_8.TabIndex = 46
        'TextBox4_8
        Me.TextBox4_8.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox4_8.Location = New System.Drawing.Point(0, 258)
        Me.TextBox4_8.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox4_8.Name = "TextBox4_8"
        Me.TextBox4_8.ReadOnly = True
        Me.TextBox4_8.Size = New System.Drawing.Size(65, 21)
        Me.TextBox4_8.TabIndex = 45
        Me.TextBox4_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'HScrollBar4_7
        Me.HScrollBar4_7.LargeChange = 1
        Me.HScrollBar4_7.Location = New System.Drawing.Point(69, 218)
        Me.HScrollBar4_7.Maximum = 255
        Me.HScrollBar4_7.Name = "HScrollBar4_7"
        Me.HScrollBar4_7.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar4_7.TabIndex = 44
        'TextBox4_7
        Me.TextBox4_7.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox4_7.Location = New System.Drawing.Point(0, 219)
        Me.TextBox4_7.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox4_7.Name = "TextBox4_7"
        Me.TextBox4_7.ReadOnly = True
        Me.TextBox4_7.Size = New System.Drawing.Size(65, 21)
        Me.TextBox4_7.TabIndex = 43
        Me.TextBox4_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'HScrollBar4_6
        Me.HScrollBar4_6.LargeChange = 1
        Me.HScrollBar4_6.Location = New System.Drawing.Point(69, 197)
        Me.HScrollBar4_6.Maximum = 255
        Me.HScrollBar4_6.Name = "HScrollBar4_6"
        Me.HScrollBar4_6.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar4_6.TabIndex = 42
        'TextBox4_6
        Me.TextBox4_6.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox4_6.Location = New System.Drawing.Point(0, 197)
        Me.TextBox4_6.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox4_6.Name = "TextBox4_6"
        Me.TextBox4_6.ReadOnly = True
        Me.TextBox4_6.Size = New System.Drawing.Size(65, 21)
        Me.TextBox4_6.TabIndex = 41
        Me.TextBox4_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'HScrollBar4_5
        Me.HScrollBar4_5.LargeChange = 1
        Me.HScrollBar4_5.Location = New System.Drawing.Point(69, 158)
        Me.HScrollBar4_5.Maximum = 255
        Me.HScrollBar4_5.Name = "HScrollBar4_5"
        Me.HScrollBar4_5.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar4_5.TabIndex = 40
        'TextBox4_5
        Me.TextBox4_5.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox4_5.Location = New System.Drawing.Point(0, 159)
        Me.TextBox4_5.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox4_5.Name = "TextBox4_5"
        Me.TextBox4_5.ReadOnly = True
        Me.TextBox4_5.Size = New System.Drawing.Size(65, 21)
        Me.TextBox4_5.TabIndex = 39
        Me.TextBox4_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'HScrollBar4_4
        Me.HScrollBar4_4.LargeChange = 1
        Me.HScrollBar4_4.Location = New System.Drawing.Point(69, 137)
        Me.HScrollBar4_4.Maximum = 255
        Me.HScrollBar4_4.Name = "HScrollBar4_4"
        Me.HScrollBar4_4.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar4_4.TabIndex = 38
        'TextBox4_4
        Me.TextBox4_4.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox4_4.Location = New System.Drawing.Point(0, 137)
        Me.TextBox4_4.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox4_4.Name = "TextBox4_4"
        Me.TextBox4_4.ReadOnly = True
        Me.TextBox4_4.Size = New System.Drawing.Size(65, 21)
        Me.TextBox4_4.TabIndex = 37
        Me.TextBox4_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'HScrollBar4_3
        Me.HScrollBar4_3.LargeChange = 1
        Me.HScrollBar4_3.Location = New System.Drawing.Point(69, 98)
        Me.HScrollBar4_3.Maximum = 255
        Me.HScrollBar4_3.Name = "HScrollBar4_3"
        Me.HScrollBar4_3.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar4_3.TabIndex = 36
        'TextBox4_3
        Me.TextBox4_3.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox4_3.Location = New System.Drawing.Point(0, 99)
        Me.TextBox4_3.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox4_3.Name = "TextBox4_3"
        Me.TextBox4_3.ReadOnly = True
        Me.TextBox4_3.Size = New System.Drawing.Size(65, 21)
        Me.TextBox4_3.TabIndex = 35
        Me.TextBox4_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'HScrollBar4_2
        Me.HScrollBar4_2.LargeChange = 1
        Me.HScrollBar4_2.Location = New System.Drawing.Point(69, 77)
        Me.HScrollBar4_2.Maximum = 255
        Me.HScrollBar4_2.Name = "HScrollBar4_2"
        Me.HScrollBar4_2.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar4_2.TabIndex = 34
        'TextBox4_2
        Me.TextBox4_2.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox4_2.Location = New System.Drawing.Point(0, 77)
        Me.TextBox4_2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox4_2.Name = "TextBox4_2"
        Me.TextBox4_2.ReadOnly = True
        Me.TextBox4_2.Size = New System.Drawing.Size(65, 21)
        Me.TextBox4_2.TabIndex = 33
        Me.TextBox4_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'HScrollBar4_1
        Me.HScrollBar4_1.LargeChange = 1
        Me.HScrollBar4_1.Location = New System.Drawing.Point(69, 40)
        Me.HScrollBar4_1.Maximum = 255
        Me.HScrollBar4_1.Name = "HScrollBar4_1"
        Me.HScrollBar4_1.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar4_1.TabIndex = 32
        'TextBox4_1
        Me.TextBox4_1.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox4_1.Location = New System.Drawing.Point(0, 41)
        Me.TextBox4_1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox4_1.Name = "TextBox4_1"
        Me.TextBox4_1.ReadOnly = True
        Me.TextBox4_1.Size = New System.Drawing.Size(65, 21)
        Me.TextBox4_1.TabIndex = 31
        Me.TextBox4_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'TextBox4_0
        Me.TextBox4_0.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox4_0.Location = New System.Drawing.Point(0, 19)
        Me.TextBox4_0.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox4_0.Name = "TextBox4_0"
        Me.TextBox4_0.ReadOnly = True
        Me.TextBox4_0.Size = New System.Drawing.Size(65, 21)
        Me.TextBox4_0.TabIndex = 29
        Me.TextBox4_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'GroupBox8
        Me.GroupBox8.BackColor = System.Drawing.Color.White
        Me.GroupBox8.Controls.Add(Me.Label2_12)
        Me.GroupBox8.Controls.Add(Me.Label2_11)
        Me.GroupBox8.Controls.Add(Me.Label1_40)
        Me.GroupBox8.Controls.Add(Me.AxiSwitchToggleX1_5)
        Me.GroupBox8.Controls.Add(Me.Label1_38)
        Me.GroupBox8.Controls.Add(Me.Label1_37)
        Me.GroupBox8.Controls.Add(Me.Label1_36)
        Me.GroupBox8.Controls.Add(Me.Label1_35)
        Me.GroupBox8.Controls.Add(Me.Label1_34)
        Me.GroupBox8.Controls.Add(Me.AxiSwitchToggleX1_4)
        Me.GroupBox8.Controls.Add(Me.AxiSwitchToggleX1_3)
        Me.GroupBox8.Controls.Add(Me.AxiSwitchToggleX1_2)
        Me.GroupBox8.Controls.Add(Me.AxiSwitchToggleX1_1)
        Me.GroupBox8.Controls.Add(Me.AxiSwitchToggleX1_0)
        Me.GroupBox8.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox8.Location = New System.Drawing.Point(196, 24)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(152, 580)
        Me.GroupBox8.TabIndex = 197
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Abilitazioni"
        'Label2_12
        Me.Label2_12.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2_12.Location = New System.Drawing.Point(124, 19)
        Me.Label2_12.Name = "Label2_12"
        Me.Label2_12.Size = New System.Drawing.Size(23, 14)
        Me.Label2_12.TabIndex = 55
        Me.Label2_12.Text = "On"
        'Label2_11
        Me.Label2_11.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2_11.Location = New System.Drawing.Point(97, 19)
        Me.Label2_11.Name = "Label2_11"
        Me.Label2_11.Size = New System.Drawing.Size(25, 14)
        Me.Label2_11.TabIndex = 54
        Me.Label2_11.Text = "Off"
        'Label1_40
        Me.Label1_40.AutoEllipsis = True
        Me.Label1_40.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1_40.Location = New System.Drawing.Point(1, 546)
        Me.Label1_40.Name = "Label1_40"
        Me.Label1_40.Size = New System.Drawing.Size(75, 15)
        Me.Label1_40.TabIndex = 43
        Me.Label1_40.Text = "Amaro"
        'AxiSwitchToggleX1_5
        Me.AxiSwitchToggleX1_5.CausesValidation = False
        Me.AxiSwitchToggleX1_5.Location = New System.Drawing.Point(108, 540)
        Me.AxiSwitchToggleX1_5.Name = "AxiSwitchToggleX1_5"
        Me.AxiSwitchToggleX1_5.OcxState = CType(resources.GetObject("AxiSwitchToggleX1_5.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxiSwitchToggleX1_5.Size = New System.Drawing.Size(36, 21)
        Me.AxiSwitchToggleX1_5.TabIndex = 42
        'Label1_38
        Me.Label1_38.AutoEllipsis = True
        Me.Label1_38.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1_38.Location = New System.Drawing.Point(1, 450)
        Me.Label1_38.Name = "Label1_38"
        Me.Label1_38.Size = New System.Drawing.Size(75, 15)
        Me.Label1_38.TabIndex = 40
        Me.Label1_38.Text = "Gratis"
        'Label1_37
        Me.Label1_37.AutoEllipsis = True
        Me.Label1_37.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1_37.Location = New System.Drawing.Point(1, 349)
        Me.Label1_37.Name = "Label1_37"
        Me.Label1_37.Size = New System.Drawing.Size(101, 11)
        Me.Label1_37.TabIndex = 39
        Me.Label1_37.Text = "Bevanda Fredda"
        'Label1_36
        Me.Label1_36.AutoEllipsis = True
        Me.Label1_36.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1_36.Location = New System.Drawing.Point(1, 140)
        Me.Label1_36.Name = "Label1_36"
        Me.Label1_36.Size = New System.Drawing.Size(75, 15)
        Me.Label1_36.TabIndex = 38
        Me.Label1_36.Text = "Bicchiere"
        'Label1_35
        Me.Label1_35.AutoEllipsis = True
        Me.Label1_35.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1_35.Location = New System.Drawing.Point(1, 240)
        Me.Label1_35.Name = "Label1_35"
        Me.Label1_35.Size = New System.Drawing.Size(75, 15)
        Me.Label1_35.TabIndex = 37
        Me.Label1_35.Text = "Paletta"
        'Label1_34
        Me.Label1_34.AutoEllipsis = True
        Me.Label1_34.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1_34.Location = New System.Drawing.Point(1, 49)
        Me.Label1_34.Name = "Label1_34"
        Me.Label1_34.Size = New System.Drawing.Size(75, 15)
        Me.Label1_34.TabIndex = 36
        Me.Label1_34.Text = "Bevanda"
        'AxiSwitchToggleX1_4
        Me.AxiSwitchToggleX1_4.CausesValidation = False
        Me.AxiSwitchToggleX1_4.Location = New System.Drawing.Point(108, 443)
        Me.AxiSwitchToggleX1_4.Name = "AxiSwitchToggleX1_4"
        Me.AxiSwitchToggleX1_4.OcxState = CType(resources.GetObject("AxiSwitchToggleX1_4.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxiSwitchToggleX1_4.Size = New System.Drawing.Size(36, 21)
        Me.AxiSwitchToggleX1_4.TabIndex = 4
        'AxiSwitchToggleX1_3
        Me.AxiSwitchToggleX1_3.CausesValidation = False
        Me.AxiSwitchToggleX1_3.Location = New System.Drawing.Point(108, 346)
        Me.AxiSwitchToggleX1_3.Name = "AxiSwitchToggleX1_3"
        Me.AxiSwitchToggleX1_3.OcxState = CType(resources.GetObject("AxiSwitchToggleX1_3.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxiSwitchToggleX1_3.Size = New System.Drawing.Size(36, 21)
        Me.AxiSwitchToggleX1_3.TabIndex = 3
        'AxiSwitchToggleX1_2
        Me.AxiSwitchToggleX1_2.CausesValidation = False
        Me.AxiSwitchToggleX1_2.Location = New System.Drawing.Point(108, 235)
        Me.AxiSwitchToggleX1_2.Name = "AxiSwitchToggleX1_2"
        Me.AxiSwitchToggleX1_2.OcxState = CType(resources.GetObject("AxiSwitchToggleX1_2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxiSwitchToggleX1_2.Size = New System.Drawing.Size(36, 21)
        Me.AxiSwitchToggleX1_2.TabIndex = 2
        'AxiSwitchToggleX1_1
        Me.AxiSwitchToggleX1_1.CausesValidation = False
        Me.AxiSwitchToggleX1_1.Location = New System.Drawing.Point(108, 134)
        Me.AxiSwitchToggleX1_1.Name = "AxiSwitchToggleX1_1"
        Me.AxiSwitchToggleX1_1.OcxState = CType(resources.GetObject("AxiSwitchToggleX1_1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxiSwitchToggleX1_1.Size = New System.Drawing.Size(36, 21)
        Me.AxiSwitchToggleX1_1.TabIndex = 1
        'AxiSwitchToggleX1_0
        Me.AxiSwitchToggleX1_0.CausesValidation = False
        Me.AxiSwitchToggleX1_0.Location = New System.Drawing.Point(108, 43)
        Me.AxiSwitchToggleX1_0.Name = "AxiSwitchToggleX1_0"
        Me.AxiSwitchToggleX1_0.OcxState = CType(resources.GetObject("AxiSwitchToggleX1_0.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxiSwitchToggleX1_0.Size = New System.Drawing.Size(36, 21)
        Me.AxiSwitchToggleX1_0.TabIndex = 0
        'FrmDosi
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(954, 609)
        Me.Controls.Add(Me.GroupBox8)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Slabel1)
        Me.Controls.Add(Me.Slabel0)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "FrmDosi"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FrmDosi"
        Me.GroupBox1.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        CType(Me.AxiSwitchToggleX1_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxiSwitchToggleX1_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxiSwitchToggleX1_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxiSwitchToggleX1_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxiSwitchToggleX1_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxiSwitchToggleX1_0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
