<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmTemperatura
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmTemperatura))
        Me.Slabel0 = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.TextBox1_0 = New System.Windows.Forms.TextBox
        Me.Label1_0 = New System.Windows.Forms.Label
        Me.HScrollBar1_0 = New System.Windows.Forms.HScrollBar
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.HScrollBar3 = New System.Windows.Forms.HScrollBar
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.HScrollBar2 = New System.Windows.Forms.HScrollBar
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.ENABL_0 = New System.Windows.Forms.Label
        Me.ENAB_1 = New System.Windows.Forms.NumericUpDown
        Me.Label3 = New System.Windows.Forms.Label
        Me.HScrollBar1_1 = New System.Windows.Forms.HScrollBar
        Me.TextBox1_1 = New System.Windows.Forms.TextBox
        Me.Label1_1 = New System.Windows.Forms.Label
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.HScrollBar2_7 = New System.Windows.Forms.HScrollBar
        Me.TextBox2_7 = New System.Windows.Forms.TextBox
        Me.Label2_7 = New System.Windows.Forms.Label
        Me.ENABL_2 = New System.Windows.Forms.Label
        Me.ENAB_2 = New System.Windows.Forms.NumericUpDown
        Me.Label1 = New System.Windows.Forms.Label
        Me.HScrollBar2_6 = New System.Windows.Forms.HScrollBar
        Me.TextBox2_6 = New System.Windows.Forms.TextBox
        Me.Label4_6 = New System.Windows.Forms.Label
        Me.HScrollBar2_5 = New System.Windows.Forms.HScrollBar
        Me.TextBox2_5 = New System.Windows.Forms.TextBox
        Me.Label4_5 = New System.Windows.Forms.Label
        Me.HScrollBar2_4 = New System.Windows.Forms.HScrollBar
        Me.TextBox2_4 = New System.Windows.Forms.TextBox
        Me.Label4_4 = New System.Windows.Forms.Label
        Me.HScrollBar2_3 = New System.Windows.Forms.HScrollBar
        Me.TextBox2_3 = New System.Windows.Forms.TextBox
        Me.Label4_3 = New System.Windows.Forms.Label
        Me.HScrollBar2_2 = New System.Windows.Forms.HScrollBar
        Me.TextBox2_2 = New System.Windows.Forms.TextBox
        Me.Label4_2 = New System.Windows.Forms.Label
        Me.HScrollBar2_1 = New System.Windows.Forms.HScrollBar
        Me.TextBox2_1 = New System.Windows.Forms.TextBox
        Me.Label4_1 = New System.Windows.Forms.Label
        Me.HScrollBar2_0 = New System.Windows.Forms.HScrollBar
        Me.TextBox2_0 = New System.Windows.Forms.TextBox
        Me.Label4_0 = New System.Windows.Forms.Label
        Me.Slabel1 = New System.Windows.Forms.Label
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.ENAB_1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.ENAB_2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Slabel0
        '
        Me.Slabel0.BackColor = System.Drawing.Color.Red
        Me.Slabel0.Location = New System.Drawing.Point(20, 353)
        Me.Slabel0.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Slabel0.Name = "Slabel0"
        Me.Slabel0.Size = New System.Drawing.Size(23, 10)
        Me.Slabel0.TabIndex = 6
        Me.Slabel0.Visible = False
        '
        'Timer1
        '
        '
        'TextBox1_0
        '
        Me.TextBox1_0.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1_0.Location = New System.Drawing.Point(179, 23)
        Me.TextBox1_0.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox1_0.Name = "TextBox1_0"
        Me.TextBox1_0.ReadOnly = True
        Me.TextBox1_0.Size = New System.Drawing.Size(65, 22)
        Me.TextBox1_0.TabIndex = 18
        Me.TextBox1_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1_0
        '
        Me.Label1_0.AutoEllipsis = True
        Me.Label1_0.Location = New System.Drawing.Point(8, 26)
        Me.Label1_0.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1_0.Name = "Label1_0"
        Me.Label1_0.Size = New System.Drawing.Size(163, 14)
        Me.Label1_0.TabIndex = 17
        Me.Label1_0.Tag = "3"
        Me.Label1_0.Text = "Caldaia "
        '
        'HScrollBar1_0
        '
        Me.HScrollBar1_0.LargeChange = 5
        Me.HScrollBar1_0.Location = New System.Drawing.Point(260, 23)
        Me.HScrollBar1_0.Maximum = 110
        Me.HScrollBar1_0.Minimum = 70
        Me.HScrollBar1_0.Name = "HScrollBar1_0"
        Me.HScrollBar1_0.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar1_0.TabIndex = 19
        Me.HScrollBar1_0.Value = 70
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(13, 12)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(372, 338)
        Me.TabControl1.TabIndex = 8
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TabPage1.Size = New System.Drawing.Size(364, 312)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Tag = "2"
        Me.TabPage1.Text = "Caldo"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.HScrollBar3)
        Me.GroupBox1.Controls.Add(Me.TextBox3)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.HScrollBar2)
        Me.GroupBox1.Controls.Add(Me.TextBox2)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.ENABL_0)
        Me.GroupBox1.Controls.Add(Me.ENAB_1)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_1)
        Me.GroupBox1.Controls.Add(Me.TextBox1_1)
        Me.GroupBox1.Controls.Add(Me.Label1_1)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_0)
        Me.GroupBox1.Controls.Add(Me.TextBox1_0)
        Me.GroupBox1.Controls.Add(Me.Label1_0)
        Me.GroupBox1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(9, 9)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.GroupBox1.Size = New System.Drawing.Size(345, 294)
        Me.GroupBox1.TabIndex = 19
        Me.GroupBox1.TabStop = False
        '
        'HScrollBar3
        '
        Me.HScrollBar3.LargeChange = 5
        Me.HScrollBar3.Location = New System.Drawing.Point(260, 174)
        Me.HScrollBar3.Maximum = 90
        Me.HScrollBar3.Minimum = 40
        Me.HScrollBar3.Name = "HScrollBar3"
        Me.HScrollBar3.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar3.TabIndex = 274
        Me.HScrollBar3.Value = 40
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox3.Location = New System.Drawing.Point(179, 174)
        Me.TextBox3.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.Size = New System.Drawing.Size(65, 22)
        Me.TextBox3.TabIndex = 273
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.AutoEllipsis = True
        Me.Label4.Location = New System.Drawing.Point(8, 177)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(163, 14)
        Me.Label4.TabIndex = 272
        Me.Label4.Tag = "17"
        Me.Label4.Text = "Stand-by 2"
        '
        'HScrollBar2
        '
        Me.HScrollBar2.LargeChange = 5
        Me.HScrollBar2.Location = New System.Drawing.Point(260, 146)
        Me.HScrollBar2.Minimum = 40
        Me.HScrollBar2.Name = "HScrollBar2"
        Me.HScrollBar2.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar2.TabIndex = 271
        Me.HScrollBar2.Value = 40
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox2.Location = New System.Drawing.Point(179, 146)
        Me.TextBox2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(65, 22)
        Me.TextBox2.TabIndex = 270
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label5
        '
        Me.Label5.AutoEllipsis = True
        Me.Label5.Location = New System.Drawing.Point(8, 149)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(163, 14)
        Me.Label5.TabIndex = 269
        Me.Label5.Tag = "16"
        Me.Label5.Text = "Stand-by"
        '
        'ENABL_0
        '
        Me.ENABL_0.BackColor = System.Drawing.Color.White
        Me.ENABL_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ENABL_0.Location = New System.Drawing.Point(179, 117)
        Me.ENABL_0.Name = "ENABL_0"
        Me.ENABL_0.Size = New System.Drawing.Size(47, 20)
        Me.ENABL_0.TabIndex = 268
        Me.ENABL_0.Text = "Off"
        Me.ENABL_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ENAB_1
        '
        Me.ENAB_1.Location = New System.Drawing.Point(179, 117)
        Me.ENAB_1.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ENAB_1.Name = "ENAB_1"
        Me.ENAB_1.Size = New System.Drawing.Size(65, 22)
        Me.ENAB_1.TabIndex = 267
        '
        'Label3
        '
        Me.Label3.AutoEllipsis = True
        Me.Label3.Location = New System.Drawing.Point(8, 120)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(141, 13)
        Me.Label3.TabIndex = 266
        Me.Label3.Tag = "15"
        Me.Label3.Text = "Abilita Stand-by"
        '
        'HScrollBar1_1
        '
        Me.HScrollBar1_1.LargeChange = 5
        Me.HScrollBar1_1.Location = New System.Drawing.Point(260, 51)
        Me.HScrollBar1_1.Maximum = 70
        Me.HScrollBar1_1.Minimum = 40
        Me.HScrollBar1_1.Name = "HScrollBar1_1"
        Me.HScrollBar1_1.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar1_1.TabIndex = 22
        Me.HScrollBar1_1.Value = 40
        '
        'TextBox1_1
        '
        Me.TextBox1_1.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1_1.Location = New System.Drawing.Point(179, 51)
        Me.TextBox1_1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox1_1.Name = "TextBox1_1"
        Me.TextBox1_1.ReadOnly = True
        Me.TextBox1_1.Size = New System.Drawing.Size(65, 22)
        Me.TextBox1_1.TabIndex = 21
        Me.TextBox1_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1_1
        '
        Me.Label1_1.AutoEllipsis = True
        Me.Label1_1.Location = New System.Drawing.Point(8, 54)
        Me.Label1_1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1_1.Name = "Label1_1"
        Me.Label1_1.Size = New System.Drawing.Size(163, 14)
        Me.Label1_1.TabIndex = 20
        Me.Label1_1.Tag = "13"
        Me.Label1_1.Text = "Caldaia exp."
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.GroupBox2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(364, 312)
        Me.TabPage2.TabIndex = 3
        Me.TabPage2.Tag = "4"
        Me.TabPage2.Text = "Vega"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.HScrollBar2_7)
        Me.GroupBox2.Controls.Add(Me.TextBox2_7)
        Me.GroupBox2.Controls.Add(Me.Label2_7)
        Me.GroupBox2.Controls.Add(Me.ENABL_2)
        Me.GroupBox2.Controls.Add(Me.ENAB_2)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.HScrollBar2_6)
        Me.GroupBox2.Controls.Add(Me.TextBox2_6)
        Me.GroupBox2.Controls.Add(Me.Label4_6)
        Me.GroupBox2.Controls.Add(Me.HScrollBar2_5)
        Me.GroupBox2.Controls.Add(Me.TextBox2_5)
        Me.GroupBox2.Controls.Add(Me.Label4_5)
        Me.GroupBox2.Controls.Add(Me.HScrollBar2_4)
        Me.GroupBox2.Controls.Add(Me.TextBox2_4)
        Me.GroupBox2.Controls.Add(Me.Label4_4)
        Me.GroupBox2.Controls.Add(Me.HScrollBar2_3)
        Me.GroupBox2.Controls.Add(Me.TextBox2_3)
        Me.GroupBox2.Controls.Add(Me.Label4_3)
        Me.GroupBox2.Controls.Add(Me.HScrollBar2_2)
        Me.GroupBox2.Controls.Add(Me.TextBox2_2)
        Me.GroupBox2.Controls.Add(Me.Label4_2)
        Me.GroupBox2.Controls.Add(Me.HScrollBar2_1)
        Me.GroupBox2.Controls.Add(Me.TextBox2_1)
        Me.GroupBox2.Controls.Add(Me.Label4_1)
        Me.GroupBox2.Controls.Add(Me.HScrollBar2_0)
        Me.GroupBox2.Controls.Add(Me.TextBox2_0)
        Me.GroupBox2.Controls.Add(Me.Label4_0)
        Me.GroupBox2.Location = New System.Drawing.Point(9, 9)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(345, 294)
        Me.GroupBox2.TabIndex = 25
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Tag = "5"
        Me.GroupBox2.Text = "Impostazioni Freddo"
        '
        'HScrollBar2_7
        '
        Me.HScrollBar2_7.Location = New System.Drawing.Point(268, 234)
        Me.HScrollBar2_7.Maximum = 255
        Me.HScrollBar2_7.Minimum = 10
        Me.HScrollBar2_7.Name = "HScrollBar2_7"
        Me.HScrollBar2_7.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar2_7.TabIndex = 268
        Me.HScrollBar2_7.Value = 10
        '
        'TextBox2_7
        '
        Me.TextBox2_7.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox2_7.Location = New System.Drawing.Point(198, 234)
        Me.TextBox2_7.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox2_7.Name = "TextBox2_7"
        Me.TextBox2_7.ReadOnly = True
        Me.TextBox2_7.Size = New System.Drawing.Size(65, 21)
        Me.TextBox2_7.TabIndex = 267
        Me.TextBox2_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2_7
        '
        Me.Label2_7.AutoEllipsis = True
        Me.Label2_7.Location = New System.Drawing.Point(7, 237)
        Me.Label2_7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2_7.Name = "Label2_7"
        Me.Label2_7.Size = New System.Drawing.Size(189, 13)
        Me.Label2_7.TabIndex = 266
        Me.Label2_7.Tag = "18"
        Me.Label2_7.Text = "Delta Temp. max sbrinam. (°C)"
        '
        'ENABL_2
        '
        Me.ENABL_2.BackColor = System.Drawing.Color.White
        Me.ENABL_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ENABL_2.Location = New System.Drawing.Point(198, 263)
        Me.ENABL_2.Name = "ENABL_2"
        Me.ENABL_2.Size = New System.Drawing.Size(36, 19)
        Me.ENABL_2.TabIndex = 265
        Me.ENABL_2.Text = "Off"
        Me.ENABL_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ENAB_2
        '
        Me.ENAB_2.Location = New System.Drawing.Point(198, 263)
        Me.ENAB_2.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ENAB_2.Name = "ENAB_2"
        Me.ENAB_2.Size = New System.Drawing.Size(52, 21)
        Me.ENAB_2.TabIndex = 264
        '
        'Label1
        '
        Me.Label1.AutoEllipsis = True
        Me.Label1.Location = New System.Drawing.Point(7, 267)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(189, 13)
        Me.Label1.TabIndex = 41
        Me.Label1.Tag = "14"
        Me.Label1.Text = "Abilita codice T98"
        '
        'HScrollBar2_6
        '
        Me.HScrollBar2_6.LargeChange = 1
        Me.HScrollBar2_6.Location = New System.Drawing.Point(268, 205)
        Me.HScrollBar2_6.Maximum = 30
        Me.HScrollBar2_6.Minimum = 1
        Me.HScrollBar2_6.Name = "HScrollBar2_6"
        Me.HScrollBar2_6.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar2_6.TabIndex = 40
        Me.HScrollBar2_6.Value = 1
        '
        'TextBox2_6
        '
        Me.TextBox2_6.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox2_6.Location = New System.Drawing.Point(198, 205)
        Me.TextBox2_6.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox2_6.Name = "TextBox2_6"
        Me.TextBox2_6.ReadOnly = True
        Me.TextBox2_6.Size = New System.Drawing.Size(65, 21)
        Me.TextBox2_6.TabIndex = 39
        Me.TextBox2_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4_6
        '
        Me.Label4_6.AutoEllipsis = True
        Me.Label4_6.Location = New System.Drawing.Point(7, 208)
        Me.Label4_6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4_6.Name = "Label4_6"
        Me.Label4_6.Size = New System.Drawing.Size(189, 13)
        Me.Label4_6.TabIndex = 38
        Me.Label4_6.Tag = "12"
        Me.Label4_6.Text = "Sbrina Per"
        '
        'HScrollBar2_5
        '
        Me.HScrollBar2_5.LargeChange = 2
        Me.HScrollBar2_5.Location = New System.Drawing.Point(268, 176)
        Me.HScrollBar2_5.Maximum = 12
        Me.HScrollBar2_5.Minimum = 1
        Me.HScrollBar2_5.Name = "HScrollBar2_5"
        Me.HScrollBar2_5.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar2_5.TabIndex = 37
        Me.HScrollBar2_5.Value = 1
        '
        'TextBox2_5
        '
        Me.TextBox2_5.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox2_5.Location = New System.Drawing.Point(198, 176)
        Me.TextBox2_5.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox2_5.Name = "TextBox2_5"
        Me.TextBox2_5.ReadOnly = True
        Me.TextBox2_5.Size = New System.Drawing.Size(65, 21)
        Me.TextBox2_5.TabIndex = 36
        Me.TextBox2_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4_5
        '
        Me.Label4_5.AutoEllipsis = True
        Me.Label4_5.Location = New System.Drawing.Point(7, 179)
        Me.Label4_5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4_5.Name = "Label4_5"
        Me.Label4_5.Size = New System.Drawing.Size(189, 13)
        Me.Label4_5.TabIndex = 35
        Me.Label4_5.Tag = "11"
        Me.Label4_5.Text = "Sbrina Dopo"
        '
        'HScrollBar2_4
        '
        Me.HScrollBar2_4.LargeChange = 2
        Me.HScrollBar2_4.Location = New System.Drawing.Point(268, 147)
        Me.HScrollBar2_4.Maximum = 9
        Me.HScrollBar2_4.Minimum = 1
        Me.HScrollBar2_4.Name = "HScrollBar2_4"
        Me.HScrollBar2_4.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar2_4.TabIndex = 34
        Me.HScrollBar2_4.Value = 1
        '
        'TextBox2_4
        '
        Me.TextBox2_4.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox2_4.Location = New System.Drawing.Point(198, 147)
        Me.TextBox2_4.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox2_4.Name = "TextBox2_4"
        Me.TextBox2_4.ReadOnly = True
        Me.TextBox2_4.Size = New System.Drawing.Size(65, 21)
        Me.TextBox2_4.TabIndex = 33
        Me.TextBox2_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4_4
        '
        Me.Label4_4.AutoEllipsis = True
        Me.Label4_4.Location = New System.Drawing.Point(7, 150)
        Me.Label4_4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4_4.Name = "Label4_4"
        Me.Label4_4.Size = New System.Drawing.Size(189, 13)
        Me.Label4_4.TabIndex = 32
        Me.Label4_4.Tag = "10"
        Me.Label4_4.Text = "Tempo Sicura "
        '
        'HScrollBar2_3
        '
        Me.HScrollBar2_3.LargeChange = 5
        Me.HScrollBar2_3.Location = New System.Drawing.Point(268, 118)
        Me.HScrollBar2_3.Maximum = 50
        Me.HScrollBar2_3.Minimum = 5
        Me.HScrollBar2_3.Name = "HScrollBar2_3"
        Me.HScrollBar2_3.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar2_3.TabIndex = 31
        Me.HScrollBar2_3.Value = 5
        '
        'TextBox2_3
        '
        Me.TextBox2_3.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox2_3.Location = New System.Drawing.Point(198, 118)
        Me.TextBox2_3.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox2_3.Name = "TextBox2_3"
        Me.TextBox2_3.ReadOnly = True
        Me.TextBox2_3.Size = New System.Drawing.Size(65, 21)
        Me.TextBox2_3.TabIndex = 30
        Me.TextBox2_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4_3
        '
        Me.Label4_3.AutoEllipsis = True
        Me.Label4_3.Location = New System.Drawing.Point(7, 121)
        Me.Label4_3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4_3.Name = "Label4_3"
        Me.Label4_3.Size = New System.Drawing.Size(189, 13)
        Me.Label4_3.TabIndex = 29
        Me.Label4_3.Tag = "9"
        Me.Label4_3.Text = "Delta Sicura "
        '
        'HScrollBar2_2
        '
        Me.HScrollBar2_2.LargeChange = 5
        Me.HScrollBar2_2.Location = New System.Drawing.Point(268, 89)
        Me.HScrollBar2_2.Maximum = 50
        Me.HScrollBar2_2.Minimum = 10
        Me.HScrollBar2_2.Name = "HScrollBar2_2"
        Me.HScrollBar2_2.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar2_2.TabIndex = 28
        Me.HScrollBar2_2.Value = 10
        '
        'TextBox2_2
        '
        Me.TextBox2_2.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox2_2.Location = New System.Drawing.Point(198, 89)
        Me.TextBox2_2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox2_2.Name = "TextBox2_2"
        Me.TextBox2_2.ReadOnly = True
        Me.TextBox2_2.Size = New System.Drawing.Size(65, 21)
        Me.TextBox2_2.TabIndex = 27
        Me.TextBox2_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4_2
        '
        Me.Label4_2.AutoEllipsis = True
        Me.Label4_2.Location = New System.Drawing.Point(7, 92)
        Me.Label4_2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4_2.Name = "Label4_2"
        Me.Label4_2.Size = New System.Drawing.Size(189, 13)
        Me.Label4_2.TabIndex = 26
        Me.Label4_2.Tag = "8"
        Me.Label4_2.Text = "Delta Temp."
        '
        'HScrollBar2_1
        '
        Me.HScrollBar2_1.LargeChange = 2
        Me.HScrollBar2_1.Location = New System.Drawing.Point(268, 60)
        Me.HScrollBar2_1.Maximum = 10
        Me.HScrollBar2_1.Name = "HScrollBar2_1"
        Me.HScrollBar2_1.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar2_1.TabIndex = 25
        '
        'TextBox2_1
        '
        Me.TextBox2_1.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox2_1.Location = New System.Drawing.Point(198, 60)
        Me.TextBox2_1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox2_1.Name = "TextBox2_1"
        Me.TextBox2_1.ReadOnly = True
        Me.TextBox2_1.Size = New System.Drawing.Size(65, 21)
        Me.TextBox2_1.TabIndex = 24
        Me.TextBox2_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4_1
        '
        Me.Label4_1.AutoEllipsis = True
        Me.Label4_1.Location = New System.Drawing.Point(7, 63)
        Me.Label4_1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4_1.Name = "Label4_1"
        Me.Label4_1.Size = New System.Drawing.Size(189, 13)
        Me.Label4_1.TabIndex = 23
        Me.Label4_1.Tag = "7"
        Me.Label4_1.Text = "Offset Temp."
        '
        'HScrollBar2_0
        '
        Me.HScrollBar2_0.Location = New System.Drawing.Point(268, 31)
        Me.HScrollBar2_0.Maximum = 151
        Me.HScrollBar2_0.Minimum = 10
        Me.HScrollBar2_0.Name = "HScrollBar2_0"
        Me.HScrollBar2_0.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar2_0.TabIndex = 22
        Me.HScrollBar2_0.Value = 10
        '
        'TextBox2_0
        '
        Me.TextBox2_0.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox2_0.Location = New System.Drawing.Point(198, 31)
        Me.TextBox2_0.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox2_0.Name = "TextBox2_0"
        Me.TextBox2_0.ReadOnly = True
        Me.TextBox2_0.Size = New System.Drawing.Size(65, 21)
        Me.TextBox2_0.TabIndex = 21
        Me.TextBox2_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4_0
        '
        Me.Label4_0.AutoEllipsis = True
        Me.Label4_0.Location = New System.Drawing.Point(7, 34)
        Me.Label4_0.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4_0.Name = "Label4_0"
        Me.Label4_0.Size = New System.Drawing.Size(189, 13)
        Me.Label4_0.TabIndex = 20
        Me.Label4_0.Tag = "6"
        Me.Label4_0.Text = "Temperatura frigo"
        '
        'Slabel1
        '
        Me.Slabel1.BackColor = System.Drawing.Color.Red
        Me.Slabel1.Location = New System.Drawing.Point(51, 353)
        Me.Slabel1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Slabel1.Name = "Slabel1"
        Me.Slabel1.Size = New System.Drawing.Size(20, 10)
        Me.Slabel1.TabIndex = 7
        Me.Slabel1.Visible = False
        '
        'FrmTemperatura
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(397, 364)
        Me.Controls.Add(Me.Slabel0)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Slabel1)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "FrmTemperatura"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = "1"
        Me.Text = "Temperature"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.ENAB_1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.ENAB_2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents Slabel0 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Private WithEvents TextBox1_0 As System.Windows.Forms.TextBox
    Private WithEvents Label1_0 As System.Windows.Forms.Label
    Private WithEvents HScrollBar1_0 As System.Windows.Forms.HScrollBar
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Private WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Public WithEvents Slabel1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents HScrollBar2_6 As System.Windows.Forms.HScrollBar
    Friend WithEvents TextBox2_6 As System.Windows.Forms.TextBox
    Friend WithEvents Label4_6 As System.Windows.Forms.Label
    Friend WithEvents HScrollBar2_5 As System.Windows.Forms.HScrollBar
    Friend WithEvents TextBox2_5 As System.Windows.Forms.TextBox
    Friend WithEvents Label4_5 As System.Windows.Forms.Label
    Friend WithEvents HScrollBar2_4 As System.Windows.Forms.HScrollBar
    Friend WithEvents TextBox2_4 As System.Windows.Forms.TextBox
    Friend WithEvents Label4_4 As System.Windows.Forms.Label
    Friend WithEvents HScrollBar2_3 As System.Windows.Forms.HScrollBar
    Friend WithEvents TextBox2_3 As System.Windows.Forms.TextBox
    Friend WithEvents Label4_3 As System.Windows.Forms.Label
    Friend WithEvents HScrollBar2_2 As System.Windows.Forms.HScrollBar
    Friend WithEvents TextBox2_2 As System.Windows.Forms.TextBox
    Friend WithEvents Label4_2 As System.Windows.Forms.Label
    Friend WithEvents HScrollBar2_1 As System.Windows.Forms.HScrollBar
    Friend WithEvents TextBox2_1 As System.Windows.Forms.TextBox
    Friend WithEvents Label4_1 As System.Windows.Forms.Label
    Friend WithEvents HScrollBar2_0 As System.Windows.Forms.HScrollBar
    Friend WithEvents TextBox2_0 As System.Windows.Forms.TextBox
    Friend WithEvents Label4_0 As System.Windows.Forms.Label
    Private WithEvents HScrollBar1_1 As System.Windows.Forms.HScrollBar
    Private WithEvents TextBox1_1 As System.Windows.Forms.TextBox
    Private WithEvents Label1_1 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ENABL_2 As System.Windows.Forms.Label
    Friend WithEvents ENAB_2 As System.Windows.Forms.NumericUpDown
    Private WithEvents HScrollBar3 As System.Windows.Forms.HScrollBar
    Private WithEvents TextBox3 As System.Windows.Forms.TextBox
    Private WithEvents Label4 As System.Windows.Forms.Label
    Private WithEvents HScrollBar2 As System.Windows.Forms.HScrollBar
    Private WithEvents TextBox2 As System.Windows.Forms.TextBox
    Private WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ENABL_0 As System.Windows.Forms.Label
    Friend WithEvents ENAB_1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents HScrollBar2_7 As System.Windows.Forms.HScrollBar
    Friend WithEvents TextBox2_7 As System.Windows.Forms.TextBox
    Friend WithEvents Label2_7 As System.Windows.Forms.Label
End Class
