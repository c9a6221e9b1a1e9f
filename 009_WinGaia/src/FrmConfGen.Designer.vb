<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmConfGen
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmConfGen))
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label3_0 = New System.Windows.Forms.Label()
        Me.CheckBox2_0 = New System.Windows.Forms.CheckBox()
        Me.Label1_0 = New System.Windows.Forms.Label()
        Me.TextBox2_0 = New System.Windows.Forms.TextBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Label2_7 = New System.Windows.Forms.Label()
        Me.Label2_6 = New System.Windows.Forms.Label()
        Me.Label2_5 = New System.Windows.Forms.Label()
        Me.Label2_4 = New System.Windows.Forms.Label()
        Me.Label2_3 = New System.Windows.Forms.Label()
        Me.Label2_2 = New System.Windows.Forms.Label()
        Me.Label2_1 = New System.Windows.Forms.Label()
        Me.Label2_0 = New System.Windows.Forms.Label()
        Me.TextBox1_7 = New System.Windows.Forms.TextBox()
        Me.TextBox1_6 = New System.Windows.Forms.TextBox()
        Me.TextBox1_5 = New System.Windows.Forms.TextBox()
        Me.TextBox1_4 = New System.Windows.Forms.TextBox()
        Me.TextBox1_3 = New System.Windows.Forms.TextBox()
        Me.TextBox1_2 = New System.Windows.Forms.TextBox()
        Me.TextBox1_1 = New System.Windows.Forms.TextBox()
        Me.TextBox1_0 = New System.Windows.Forms.TextBox()
        Me.HScrollBar1_7 = New System.Windows.Forms.HScrollBar()
        Me.HScrollBar1_6 = New System.Windows.Forms.HScrollBar()
        Me.HScrollBar1_5 = New System.Windows.Forms.HScrollBar()
        Me.HScrollBar1_4 = New System.Windows.Forms.HScrollBar()
        Me.HScrollBar1_3 = New System.Windows.Forms.HScrollBar()
        Me.HScrollBar1_2 = New System.Windows.Forms.HScrollBar()
        Me.HScrollBar1_1 = New System.Windows.Forms.HScrollBar()
        Me.HScrollBar1_0 = New System.Windows.Forms.HScrollBar()
        Me.Slabel0 = New System.Windows.Forms.Label()
        Me.Slabel1 = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.SuspendLayout()
        '
        'Timer1
        '
        Me.Timer1.Interval = 10
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label3_0)
        Me.GroupBox1.Controls.Add(Me.CheckBox2_0)
        Me.GroupBox1.Controls.Add(Me.Label1_0)
        Me.GroupBox1.Controls.Add(Me.TextBox2_0)
        Me.GroupBox1.Controls.Add(Me.ComboBox1)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(466, 110)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'Label3_0
        '
        Me.Label3_0.AutoEllipsis = True
        Me.Label3_0.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3_0.Location = New System.Drawing.Point(13, 20)
        Me.Label3_0.Name = "Label3_0"
        Me.Label3_0.Size = New System.Drawing.Size(205, 15)
        Me.Label3_0.TabIndex = 1
        Me.Label3_0.Text = "Bricco Unico"
        '
        'CheckBox2_0
        '
        Me.CheckBox2_0.Location = New System.Drawing.Point(286, 17)
        Me.CheckBox2_0.Name = "CheckBox2_0"
        Me.CheckBox2_0.Size = New System.Drawing.Size(36, 21)
        Me.CheckBox2_0.TabIndex = 231
        '
        'Label1_0
        '
        Me.Label1_0.AutoEllipsis = True
        Me.Label1_0.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1_0.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1_0.Location = New System.Drawing.Point(13, 76)
        Me.Label1_0.Name = "Label1_0"
        Me.Label1_0.Size = New System.Drawing.Size(87, 13)
        Me.Label1_0.TabIndex = 2
        Me.Label1_0.Text = "Tipo Macchina"
        '
        'TextBox2_0
        '
        Me.TextBox2_0.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox2_0.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2_0.Location = New System.Drawing.Point(119, 53)
        Me.TextBox2_0.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox2_0.Name = "TextBox2_0"
        Me.TextBox2_0.ReadOnly = True
        Me.TextBox2_0.Size = New System.Drawing.Size(237, 21)
        Me.TextBox2_0.TabIndex = 223
        Me.TextBox2_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"Nothing", "Gaia espresso", "Gaia pre-ground", "Gaia instant", "FennotoSa espresso", "FennotoSa pre-ground", "FennotoSa instant", "Fennoto200 espresso", "Fennoto200 pre-ground", "Fennoto200 instant", "Gaia FAP"})
        Me.ComboBox1.Location = New System.Drawing.Point(119, 76)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(237, 21)
        Me.ComboBox1.TabIndex = 0
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Label2_7)
        Me.GroupBox7.Controls.Add(Me.Label2_6)
        Me.GroupBox7.Controls.Add(Me.Label2_5)
        Me.GroupBox7.Controls.Add(Me.Label2_4)
        Me.GroupBox7.Controls.Add(Me.Label2_3)
        Me.GroupBox7.Controls.Add(Me.Label2_2)
        Me.GroupBox7.Controls.Add(Me.Label2_1)
        Me.GroupBox7.Controls.Add(Me.Label2_0)
        Me.GroupBox7.Controls.Add(Me.TextBox1_7)
        Me.GroupBox7.Controls.Add(Me.TextBox1_6)
        Me.GroupBox7.Controls.Add(Me.TextBox1_5)
        Me.GroupBox7.Controls.Add(Me.TextBox1_4)
        Me.GroupBox7.Controls.Add(Me.TextBox1_3)
        Me.GroupBox7.Controls.Add(Me.TextBox1_2)
        Me.GroupBox7.Controls.Add(Me.TextBox1_1)
        Me.GroupBox7.Controls.Add(Me.TextBox1_0)
        Me.GroupBox7.Controls.Add(Me.HScrollBar1_7)
        Me.GroupBox7.Controls.Add(Me.HScrollBar1_6)
        Me.GroupBox7.Controls.Add(Me.HScrollBar1_5)
        Me.GroupBox7.Controls.Add(Me.HScrollBar1_4)
        Me.GroupBox7.Controls.Add(Me.HScrollBar1_3)
        Me.GroupBox7.Controls.Add(Me.HScrollBar1_2)
        Me.GroupBox7.Controls.Add(Me.HScrollBar1_1)
        Me.GroupBox7.Controls.Add(Me.HScrollBar1_0)
        Me.GroupBox7.Enabled = False
        Me.GroupBox7.Location = New System.Drawing.Point(12, 128)
        Me.GroupBox7.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Padding = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.GroupBox7.Size = New System.Drawing.Size(466, 146)
        Me.GroupBox7.TabIndex = 4
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Velocità Motoriduttori"
        '
        'Label2_7
        '
        Me.Label2_7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2_7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2_7.Location = New System.Drawing.Point(224, 112)
        Me.Label2_7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2_7.Name = "Label2_7"
        Me.Label2_7.Size = New System.Drawing.Size(77, 13)
        Me.Label2_7.TabIndex = 11
        Me.Label2_7.Text = "Motorid. 8"
        '
        'Label2_6
        '
        Me.Label2_6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2_6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2_6.Location = New System.Drawing.Point(224, 85)
        Me.Label2_6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2_6.Name = "Label2_6"
        Me.Label2_6.Size = New System.Drawing.Size(77, 13)
        Me.Label2_6.TabIndex = 10
        Me.Label2_6.Text = "Motorid. 7"
        '
        'Label2_5
        '
        Me.Label2_5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2_5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2_5.Location = New System.Drawing.Point(223, 58)
        Me.Label2_5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2_5.Name = "Label2_5"
        Me.Label2_5.Size = New System.Drawing.Size(111, 13)
        Me.Label2_5.TabIndex = 9
        Me.Label2_5.Text = "Motorid. Gruppo"
        '
        'Label2_4
        '
        Me.Label2_4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2_4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2_4.Location = New System.Drawing.Point(224, 31)
        Me.Label2_4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2_4.Name = "Label2_4"
        Me.Label2_4.Size = New System.Drawing.Size(77, 13)
        Me.Label2_4.TabIndex = 8
        Me.Label2_4.Text = "Motorid. 5"
        '
        'Label2_3
        '
        Me.Label2_3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2_3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2_3.Location = New System.Drawing.Point(9, 112)
        Me.Label2_3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2_3.Name = "Label2_3"
        Me.Label2_3.Size = New System.Drawing.Size(77, 13)
        Me.Label2_3.TabIndex = 7
        Me.Label2_3.Text = "Motorid. 4"
        '
        'Label2_2
        '
        Me.Label2_2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2_2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2_2.Location = New System.Drawing.Point(9, 85)
        Me.Label2_2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2_2.Name = "Label2_2"
        Me.Label2_2.Size = New System.Drawing.Size(77, 13)
        Me.Label2_2.TabIndex = 6
        Me.Label2_2.Text = "Motorid. 3"
        '
        'Label2_1
        '
        Me.Label2_1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2_1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2_1.Location = New System.Drawing.Point(9, 58)
        Me.Label2_1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2_1.Name = "Label2_1"
        Me.Label2_1.Size = New System.Drawing.Size(77, 13)
        Me.Label2_1.TabIndex = 5
        Me.Label2_1.Text = "Motorid. 2"
        '
        'Label2_0
        '
        Me.Label2_0.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2_0.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2_0.Location = New System.Drawing.Point(8, 31)
        Me.Label2_0.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2_0.Name = "Label2_0"
        Me.Label2_0.Size = New System.Drawing.Size(77, 13)
        Me.Label2_0.TabIndex = 4
        Me.Label2_0.Text = "Motorid. 1"
        Me.Label2_0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox1_7
        '
        Me.TextBox1_7.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1_7.Location = New System.Drawing.Point(403, 109)
        Me.TextBox1_7.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox1_7.Name = "TextBox1_7"
        Me.TextBox1_7.ReadOnly = True
        Me.TextBox1_7.Size = New System.Drawing.Size(51, 21)
        Me.TextBox1_7.TabIndex = 201
        Me.TextBox1_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1_6
        '
        Me.TextBox1_6.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1_6.Location = New System.Drawing.Point(403, 82)
        Me.TextBox1_6.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox1_6.Name = "TextBox1_6"
        Me.TextBox1_6.ReadOnly = True
        Me.TextBox1_6.Size = New System.Drawing.Size(51, 21)
        Me.TextBox1_6.TabIndex = 200
        Me.TextBox1_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1_5
        '
        Me.TextBox1_5.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1_5.Location = New System.Drawing.Point(403, 55)
        Me.TextBox1_5.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox1_5.Name = "TextBox1_5"
        Me.TextBox1_5.ReadOnly = True
        Me.TextBox1_5.Size = New System.Drawing.Size(51, 21)
        Me.TextBox1_5.TabIndex = 199
        Me.TextBox1_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1_4
        '
        Me.TextBox1_4.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1_4.Location = New System.Drawing.Point(403, 28)
        Me.TextBox1_4.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox1_4.Name = "TextBox1_4"
        Me.TextBox1_4.ReadOnly = True
        Me.TextBox1_4.Size = New System.Drawing.Size(51, 21)
        Me.TextBox1_4.TabIndex = 198
        Me.TextBox1_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1_3
        '
        Me.TextBox1_3.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1_3.Location = New System.Drawing.Point(164, 109)
        Me.TextBox1_3.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox1_3.Name = "TextBox1_3"
        Me.TextBox1_3.ReadOnly = True
        Me.TextBox1_3.Size = New System.Drawing.Size(51, 21)
        Me.TextBox1_3.TabIndex = 197
        Me.TextBox1_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1_2
        '
        Me.TextBox1_2.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1_2.Location = New System.Drawing.Point(164, 82)
        Me.TextBox1_2.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox1_2.Name = "TextBox1_2"
        Me.TextBox1_2.ReadOnly = True
        Me.TextBox1_2.Size = New System.Drawing.Size(51, 21)
        Me.TextBox1_2.TabIndex = 196
        Me.TextBox1_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1_1
        '
        Me.TextBox1_1.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1_1.Location = New System.Drawing.Point(164, 55)
        Me.TextBox1_1.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox1_1.Name = "TextBox1_1"
        Me.TextBox1_1.ReadOnly = True
        Me.TextBox1_1.Size = New System.Drawing.Size(51, 21)
        Me.TextBox1_1.TabIndex = 195
        Me.TextBox1_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1_0
        '
        Me.TextBox1_0.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1_0.Location = New System.Drawing.Point(164, 28)
        Me.TextBox1_0.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox1_0.Name = "TextBox1_0"
        Me.TextBox1_0.ReadOnly = True
        Me.TextBox1_0.Size = New System.Drawing.Size(51, 21)
        Me.TextBox1_0.TabIndex = 194
        Me.TextBox1_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HScrollBar1_7
        '
        Me.HScrollBar1_7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar1_7.LargeChange = 1
        Me.HScrollBar1_7.Location = New System.Drawing.Point(342, 109)
        Me.HScrollBar1_7.Minimum = 20
        Me.HScrollBar1_7.Name = "HScrollBar1_7"
        Me.HScrollBar1_7.Size = New System.Drawing.Size(55, 21)
        Me.HScrollBar1_7.TabIndex = 193
        Me.HScrollBar1_7.Value = 20
        '
        'HScrollBar1_6
        '
        Me.HScrollBar1_6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar1_6.LargeChange = 1
        Me.HScrollBar1_6.Location = New System.Drawing.Point(342, 82)
        Me.HScrollBar1_6.Minimum = 20
        Me.HScrollBar1_6.Name = "HScrollBar1_6"
        Me.HScrollBar1_6.Size = New System.Drawing.Size(55, 21)
        Me.HScrollBar1_6.TabIndex = 192
        Me.HScrollBar1_6.Value = 20
        '
        'HScrollBar1_5
        '
        Me.HScrollBar1_5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar1_5.LargeChange = 1
        Me.HScrollBar1_5.Location = New System.Drawing.Point(343, 55)
        Me.HScrollBar1_5.Minimum = 20
        Me.HScrollBar1_5.Name = "HScrollBar1_5"
        Me.HScrollBar1_5.Size = New System.Drawing.Size(55, 21)
        Me.HScrollBar1_5.TabIndex = 191
        Me.HScrollBar1_5.Value = 20
        '
        'HScrollBar1_4
        '
        Me.HScrollBar1_4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar1_4.LargeChange = 1
        Me.HScrollBar1_4.Location = New System.Drawing.Point(343, 28)
        Me.HScrollBar1_4.Minimum = 20
        Me.HScrollBar1_4.Name = "HScrollBar1_4"
        Me.HScrollBar1_4.Size = New System.Drawing.Size(55, 21)
        Me.HScrollBar1_4.TabIndex = 180
        Me.HScrollBar1_4.Value = 20
        '
        'HScrollBar1_3
        '
        Me.HScrollBar1_3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar1_3.LargeChange = 1
        Me.HScrollBar1_3.Location = New System.Drawing.Point(104, 109)
        Me.HScrollBar1_3.Minimum = 20
        Me.HScrollBar1_3.Name = "HScrollBar1_3"
        Me.HScrollBar1_3.Size = New System.Drawing.Size(55, 21)
        Me.HScrollBar1_3.TabIndex = 190
        Me.HScrollBar1_3.Value = 20
        '
        'HScrollBar1_2
        '
        Me.HScrollBar1_2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar1_2.LargeChange = 1
        Me.HScrollBar1_2.Location = New System.Drawing.Point(104, 82)
        Me.HScrollBar1_2.Minimum = 20
        Me.HScrollBar1_2.Name = "HScrollBar1_2"
        Me.HScrollBar1_2.Size = New System.Drawing.Size(55, 21)
        Me.HScrollBar1_2.TabIndex = 189
        Me.HScrollBar1_2.Value = 20
        '
        'HScrollBar1_1
        '
        Me.HScrollBar1_1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar1_1.LargeChange = 1
        Me.HScrollBar1_1.Location = New System.Drawing.Point(103, 55)
        Me.HScrollBar1_1.Minimum = 20
        Me.HScrollBar1_1.Name = "HScrollBar1_1"
        Me.HScrollBar1_1.Size = New System.Drawing.Size(55, 21)
        Me.HScrollBar1_1.TabIndex = 188
        Me.HScrollBar1_1.Value = 20
        '
        'HScrollBar1_0
        '
        Me.HScrollBar1_0.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar1_0.LargeChange = 1
        Me.HScrollBar1_0.Location = New System.Drawing.Point(104, 28)
        Me.HScrollBar1_0.Minimum = 20
        Me.HScrollBar1_0.Name = "HScrollBar1_0"
        Me.HScrollBar1_0.Size = New System.Drawing.Size(55, 21)
        Me.HScrollBar1_0.TabIndex = 187
        Me.HScrollBar1_0.Value = 20
        '
        'Slabel0
        '
        Me.Slabel0.BackColor = System.Drawing.Color.Red
        Me.Slabel0.Location = New System.Drawing.Point(486, 52)
        Me.Slabel0.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Slabel0.Name = "Slabel0"
        Me.Slabel0.Size = New System.Drawing.Size(61, 17)
        Me.Slabel0.TabIndex = 226
        Me.Slabel0.Visible = False
        '
        'Slabel1
        '
        Me.Slabel1.BackColor = System.Drawing.Color.Red
        Me.Slabel1.Location = New System.Drawing.Point(486, 84)
        Me.Slabel1.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Slabel1.Name = "Slabel1"
        Me.Slabel1.Size = New System.Drawing.Size(61, 17)
        Me.Slabel1.TabIndex = 227
        Me.Slabel1.Visible = False
        '
        'FrmConfGen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(490, 283)
        Me.Controls.Add(Me.Slabel1)
        Me.Controls.Add(Me.Slabel0)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.GroupBox1)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "FrmConfGen"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Configurazioni Generali"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Private WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Private WithEvents TextBox2_0 As System.Windows.Forms.TextBox
    Friend WithEvents Label1_0 As System.Windows.Forms.Label
    Private WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Private WithEvents TextBox1_7 As System.Windows.Forms.TextBox
    Private WithEvents TextBox1_6 As System.Windows.Forms.TextBox
    Private WithEvents TextBox1_5 As System.Windows.Forms.TextBox
    Private WithEvents TextBox1_4 As System.Windows.Forms.TextBox
    Private WithEvents TextBox1_3 As System.Windows.Forms.TextBox
    Private WithEvents TextBox1_2 As System.Windows.Forms.TextBox
    Private WithEvents TextBox1_1 As System.Windows.Forms.TextBox
    Private WithEvents TextBox1_0 As System.Windows.Forms.TextBox
    Private WithEvents HScrollBar1_7 As System.Windows.Forms.HScrollBar
    Private WithEvents HScrollBar1_6 As System.Windows.Forms.HScrollBar
    Private WithEvents HScrollBar1_5 As System.Windows.Forms.HScrollBar
    Private WithEvents HScrollBar1_4 As System.Windows.Forms.HScrollBar
    Private WithEvents HScrollBar1_3 As System.Windows.Forms.HScrollBar
    Private WithEvents HScrollBar1_2 As System.Windows.Forms.HScrollBar
    Private WithEvents HScrollBar1_1 As System.Windows.Forms.HScrollBar
    Private WithEvents HScrollBar1_0 As System.Windows.Forms.HScrollBar
    Private WithEvents Label2_6 As System.Windows.Forms.Label
    Private WithEvents Label2_5 As System.Windows.Forms.Label
    Private WithEvents Label2_4 As System.Windows.Forms.Label
    Private WithEvents Label2_3 As System.Windows.Forms.Label
    Private WithEvents Label2_2 As System.Windows.Forms.Label
    Private WithEvents Label2_1 As System.Windows.Forms.Label
    Private WithEvents Label2_0 As System.Windows.Forms.Label
    Private WithEvents Label3_0 As System.Windows.Forms.Label
    Private WithEvents CheckBox2_0 As System.Windows.Forms.CheckBox
    Private WithEvents Label2_7 As System.Windows.Forms.Label
    Public WithEvents Slabel0 As System.Windows.Forms.Label
    Public WithEvents Slabel1 As System.Windows.Forms.Label
    WithEvents ComboBox1 As System.Windows.Forms.ComboBox
End Class
