<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmTempi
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
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmTempi))
		Me.Label4_5 = New System.Windows.Forms.Label
		Me.HScrollBar2_4 = New System.Windows.Forms.HScrollBar
		Me.TextBox2_4 = New System.Windows.Forms.TextBox
		Me.HScrollBar1_2 = New System.Windows.Forms.HScrollBar
		Me.Label4_4 = New System.Windows.Forms.Label
		Me.HScrollBar2_3 = New System.Windows.Forms.HScrollBar
		Me.TextBox2_5 = New System.Windows.Forms.TextBox
		Me.HScrollBar2_6 = New System.Windows.Forms.HScrollBar
		Me.TextBox2_6 = New System.Windows.Forms.TextBox
		Me.TextBox1_2 = New System.Windows.Forms.TextBox
		Me.Label4_6 = New System.Windows.Forms.Label
		Me.HScrollBar2_5 = New System.Windows.Forms.HScrollBar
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
		Me.GroupBox2 = New System.Windows.Forms.GroupBox
		Me.HScrollBar2_11 = New System.Windows.Forms.HScrollBar
		Me.TextBox2_11 = New System.Windows.Forms.TextBox
		Me.Label4_11 = New System.Windows.Forms.Label
		Me.HScrollBar2_10 = New System.Windows.Forms.HScrollBar
		Me.TextBox2_10 = New System.Windows.Forms.TextBox
		Me.Label4_10 = New System.Windows.Forms.Label
		Me.HScrollBar2_9 = New System.Windows.Forms.HScrollBar
		Me.TextBox2_9 = New System.Windows.Forms.TextBox
		Me.Label4_9 = New System.Windows.Forms.Label
		Me.HScrollBar2_8 = New System.Windows.Forms.HScrollBar
		Me.TextBox2_8 = New System.Windows.Forms.TextBox
		Me.Label4_8 = New System.Windows.Forms.Label
		Me.HScrollBar2_7 = New System.Windows.Forms.HScrollBar
		Me.TextBox2_7 = New System.Windows.Forms.TextBox
		Me.Label4_7 = New System.Windows.Forms.Label
		Me.Label4_0 = New System.Windows.Forms.Label
		Me.TabPage2 = New System.Windows.Forms.TabPage
		Me.Slabel0 = New System.Windows.Forms.Label
		Me.Label1_2 = New System.Windows.Forms.Label
		Me.HScrollBar1_1 = New System.Windows.Forms.HScrollBar
		Me.TextBox1_1 = New System.Windows.Forms.TextBox
		Me.Label1_1 = New System.Windows.Forms.Label
		Me.TabControl1 = New System.Windows.Forms.TabControl
		Me.TabPage1 = New System.Windows.Forms.TabPage
		Me.GroupBox1 = New System.Windows.Forms.GroupBox
		Me.HScrollBar1_6 = New System.Windows.Forms.HScrollBar
		Me.TextBox1_6 = New System.Windows.Forms.TextBox
		Me.Label1_6 = New System.Windows.Forms.Label
		Me.HScrollBar1_5 = New System.Windows.Forms.HScrollBar
		Me.TextBox1_5 = New System.Windows.Forms.TextBox
		Me.Label1_5 = New System.Windows.Forms.Label
		Me.HScrollBar1_4 = New System.Windows.Forms.HScrollBar
		Me.TextBox1_4 = New System.Windows.Forms.TextBox
		Me.Label1_4 = New System.Windows.Forms.Label
		Me.HScrollBar1_3 = New System.Windows.Forms.HScrollBar
		Me.TextBox1_3 = New System.Windows.Forms.TextBox
		Me.Label1_3 = New System.Windows.Forms.Label
		Me.TabPage3 = New System.Windows.Forms.TabPage
		Me.GroupBox3 = New System.Windows.Forms.GroupBox
		Me.HScrollBar3_11 = New System.Windows.Forms.HScrollBar
		Me.TextBox3_11 = New System.Windows.Forms.TextBox
		Me.Label5_11 = New System.Windows.Forms.Label
		Me.HScrollBar3_10 = New System.Windows.Forms.HScrollBar
		Me.TextBox3_10 = New System.Windows.Forms.TextBox
		Me.Label5_10 = New System.Windows.Forms.Label
		Me.HScrollBar3_9 = New System.Windows.Forms.HScrollBar
		Me.TextBox3_9 = New System.Windows.Forms.TextBox
		Me.Label5_9 = New System.Windows.Forms.Label
		Me.HScrollBar3_8 = New System.Windows.Forms.HScrollBar
		Me.TextBox3_8 = New System.Windows.Forms.TextBox
		Me.Label5_8 = New System.Windows.Forms.Label
		Me.HScrollBar3_7 = New System.Windows.Forms.HScrollBar
		Me.TextBox3_7 = New System.Windows.Forms.TextBox
		Me.Label5_7 = New System.Windows.Forms.Label
		Me.HScrollBar3_6 = New System.Windows.Forms.HScrollBar
		Me.TextBox3_6 = New System.Windows.Forms.TextBox
		Me.Label5_6 = New System.Windows.Forms.Label
		Me.HScrollBar3_5 = New System.Windows.Forms.HScrollBar
		Me.TextBox3_5 = New System.Windows.Forms.TextBox
		Me.Label5_5 = New System.Windows.Forms.Label
		Me.HScrollBar3_4 = New System.Windows.Forms.HScrollBar
		Me.TextBox3_4 = New System.Windows.Forms.TextBox
		Me.Label5_4 = New System.Windows.Forms.Label
		Me.HScrollBar3_3 = New System.Windows.Forms.HScrollBar
		Me.TextBox3_3 = New System.Windows.Forms.TextBox
		Me.Label5_3 = New System.Windows.Forms.Label
		Me.HScrollBar3_2 = New System.Windows.Forms.HScrollBar
		Me.TextBox3_2 = New System.Windows.Forms.TextBox
		Me.Label5_2 = New System.Windows.Forms.Label
		Me.HScrollBar3_1 = New System.Windows.Forms.HScrollBar
		Me.TextBox3_1 = New System.Windows.Forms.TextBox
		Me.Label5_1 = New System.Windows.Forms.Label
		Me.HScrollBar3_0 = New System.Windows.Forms.HScrollBar
		Me.TextBox3_0 = New System.Windows.Forms.TextBox
		Me.Label5_0 = New System.Windows.Forms.Label
		Me.Slabel1 = New System.Windows.Forms.Label
		Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
		Me.GroupBox2.SuspendLayout()
		Me.TabPage2.SuspendLayout()
		Me.TabControl1.SuspendLayout()
		Me.TabPage1.SuspendLayout()
		Me.GroupBox1.SuspendLayout()
		Me.TabPage3.SuspendLayout()
		Me.GroupBox3.SuspendLayout()
		Me.SuspendLayout()
		'
		'Label4_5
		'
		Me.Label4_5.AutoSize = True
		Me.Label4_5.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label4_5.Location = New System.Drawing.Point(7, 179)
		Me.Label4_5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label4_5.Name = "Label4_5"
		Me.Label4_5.Size = New System.Drawing.Size(139, 14)
		Me.Label4_5.TabIndex = 2
		Me.Label4_5.Text = "Tentativo Cassetto 2"
		'
		'HScrollBar2_4
		'
		Me.HScrollBar2_4.LargeChange = 1
		Me.HScrollBar2_4.Location = New System.Drawing.Point(224, 150)
		Me.HScrollBar2_4.Maximum = 3
		Me.HScrollBar2_4.Minimum = 1
		Me.HScrollBar2_4.Name = "HScrollBar2_4"
		Me.HScrollBar2_4.Size = New System.Drawing.Size(65, 21)
		Me.HScrollBar2_4.TabIndex = 34
		Me.HScrollBar2_4.Value = 1
		'
		'TextBox2_4
		'
		Me.TextBox2_4.BackColor = System.Drawing.SystemColors.Control
		Me.TextBox2_4.Location = New System.Drawing.Point(153, 151)
		Me.TextBox2_4.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
		Me.TextBox2_4.Name = "TextBox2_4"
		Me.TextBox2_4.ReadOnly = True
		Me.TextBox2_4.Size = New System.Drawing.Size(65, 21)
		Me.TextBox2_4.TabIndex = 33
		Me.TextBox2_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'HScrollBar1_2
		'
		Me.HScrollBar1_2.LargeChange = 1
		Me.HScrollBar1_2.Location = New System.Drawing.Point(250, 94)
		Me.HScrollBar1_2.Maximum = 180
		Me.HScrollBar1_2.Minimum = 5
		Me.HScrollBar1_2.Name = "HScrollBar1_2"
		Me.HScrollBar1_2.Size = New System.Drawing.Size(65, 21)
		Me.HScrollBar1_2.TabIndex = 25
		Me.HScrollBar1_2.Value = 5
		'
		'Label4_4
		'
		Me.Label4_4.AutoSize = True
		Me.Label4_4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label4_4.Location = New System.Drawing.Point(7, 154)
		Me.Label4_4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label4_4.Name = "Label4_4"
		Me.Label4_4.Size = New System.Drawing.Size(139, 14)
		Me.Label4_4.TabIndex = 1
		Me.Label4_4.Text = "Tentativo Cassetto 1"
		'
		'HScrollBar2_3
		'
		Me.HScrollBar2_3.LargeChange = 1
		Me.HScrollBar2_3.Location = New System.Drawing.Point(224, 112)
		Me.HScrollBar2_3.Maximum = 240
		Me.HScrollBar2_3.Minimum = 120
		Me.HScrollBar2_3.Name = "HScrollBar2_3"
		Me.HScrollBar2_3.Size = New System.Drawing.Size(65, 21)
		Me.HScrollBar2_3.TabIndex = 31
		Me.HScrollBar2_3.Value = 120
		'
		'TextBox2_5
		'
		Me.TextBox2_5.BackColor = System.Drawing.SystemColors.Control
		Me.TextBox2_5.Location = New System.Drawing.Point(153, 176)
		Me.TextBox2_5.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
		Me.TextBox2_5.Name = "TextBox2_5"
		Me.TextBox2_5.ReadOnly = True
		Me.TextBox2_5.Size = New System.Drawing.Size(65, 21)
		Me.TextBox2_5.TabIndex = 36
		Me.TextBox2_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'HScrollBar2_6
		'
		Me.HScrollBar2_6.LargeChange = 1
		Me.HScrollBar2_6.Location = New System.Drawing.Point(224, 203)
		Me.HScrollBar2_6.Maximum = 3
		Me.HScrollBar2_6.Minimum = 1
		Me.HScrollBar2_6.Name = "HScrollBar2_6"
		Me.HScrollBar2_6.Size = New System.Drawing.Size(65, 21)
		Me.HScrollBar2_6.TabIndex = 40
		Me.HScrollBar2_6.Value = 1
		'
		'TextBox2_6
		'
		Me.TextBox2_6.BackColor = System.Drawing.SystemColors.Control
		Me.TextBox2_6.Location = New System.Drawing.Point(153, 203)
		Me.TextBox2_6.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
		Me.TextBox2_6.Name = "TextBox2_6"
		Me.TextBox2_6.ReadOnly = True
		Me.TextBox2_6.Size = New System.Drawing.Size(65, 21)
		Me.TextBox2_6.TabIndex = 39
		Me.TextBox2_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'TextBox1_2
		'
		Me.TextBox1_2.BackColor = System.Drawing.SystemColors.Control
		Me.TextBox1_2.Location = New System.Drawing.Point(181, 94)
		Me.TextBox1_2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
		Me.TextBox1_2.Name = "TextBox1_2"
		Me.TextBox1_2.ReadOnly = True
		Me.TextBox1_2.Size = New System.Drawing.Size(65, 22)
		Me.TextBox1_2.TabIndex = 24
		Me.TextBox1_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Label4_6
		'
		Me.Label4_6.AutoSize = True
		Me.Label4_6.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label4_6.Location = New System.Drawing.Point(7, 206)
		Me.Label4_6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label4_6.Name = "Label4_6"
		Me.Label4_6.Size = New System.Drawing.Size(139, 14)
		Me.Label4_6.TabIndex = 3
		Me.Label4_6.Text = "Tentativo Cassetto 3"
		'
		'HScrollBar2_5
		'
		Me.HScrollBar2_5.LargeChange = 1
		Me.HScrollBar2_5.Location = New System.Drawing.Point(224, 175)
		Me.HScrollBar2_5.Maximum = 3
		Me.HScrollBar2_5.Minimum = 1
		Me.HScrollBar2_5.Name = "HScrollBar2_5"
		Me.HScrollBar2_5.Size = New System.Drawing.Size(65, 21)
		Me.HScrollBar2_5.TabIndex = 37
		Me.HScrollBar2_5.Value = 1
		'
		'TextBox2_3
		'
		Me.TextBox2_3.BackColor = System.Drawing.SystemColors.Control
		Me.TextBox2_3.Location = New System.Drawing.Point(153, 112)
		Me.TextBox2_3.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
		Me.TextBox2_3.Name = "TextBox2_3"
		Me.TextBox2_3.ReadOnly = True
		Me.TextBox2_3.Size = New System.Drawing.Size(65, 21)
		Me.TextBox2_3.TabIndex = 30
		Me.TextBox2_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Label4_3
		'
		Me.Label4_3.AutoSize = True
		Me.Label4_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label4_3.Location = New System.Drawing.Point(10, 115)
		Me.Label4_3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label4_3.Name = "Label4_3"
		Me.Label4_3.Size = New System.Drawing.Size(104, 14)
		Me.Label4_3.TabIndex = 29
		Me.Label4_3.Text = "Tempo sensore"
		'
		'HScrollBar2_2
		'
		Me.HScrollBar2_2.LargeChange = 1
		Me.HScrollBar2_2.Location = New System.Drawing.Point(224, 85)
		Me.HScrollBar2_2.Maximum = 199
		Me.HScrollBar2_2.Name = "HScrollBar2_2"
		Me.HScrollBar2_2.Size = New System.Drawing.Size(65, 21)
		Me.HScrollBar2_2.TabIndex = 28
		Me.HScrollBar2_2.Value = 10
		'
		'TextBox2_2
		'
		Me.TextBox2_2.BackColor = System.Drawing.SystemColors.Control
		Me.TextBox2_2.Location = New System.Drawing.Point(153, 85)
		Me.TextBox2_2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
		Me.TextBox2_2.Name = "TextBox2_2"
		Me.TextBox2_2.ReadOnly = True
		Me.TextBox2_2.Size = New System.Drawing.Size(65, 21)
		Me.TextBox2_2.TabIndex = 27
		Me.TextBox2_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Label4_2
		'
		Me.Label4_2.AutoSize = True
		Me.Label4_2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label4_2.Location = New System.Drawing.Point(10, 88)
		Me.Label4_2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label4_2.Name = "Label4_2"
		Me.Label4_2.Size = New System.Drawing.Size(115, 14)
		Me.Label4_2.TabIndex = 26
		Me.Label4_2.Text = "Tempo power Off"
		'
		'HScrollBar2_1
		'
		Me.HScrollBar2_1.LargeChange = 1
		Me.HScrollBar2_1.Location = New System.Drawing.Point(222, 58)
		Me.HScrollBar2_1.Maximum = 30
		Me.HScrollBar2_1.Minimum = 10
		Me.HScrollBar2_1.Name = "HScrollBar2_1"
		Me.HScrollBar2_1.Size = New System.Drawing.Size(65, 21)
		Me.HScrollBar2_1.TabIndex = 25
		Me.HScrollBar2_1.Value = 10
		'
		'TextBox2_1
		'
		Me.TextBox2_1.BackColor = System.Drawing.SystemColors.Control
		Me.TextBox2_1.Location = New System.Drawing.Point(153, 58)
		Me.TextBox2_1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
		Me.TextBox2_1.Name = "TextBox2_1"
		Me.TextBox2_1.ReadOnly = True
		Me.TextBox2_1.Size = New System.Drawing.Size(65, 21)
		Me.TextBox2_1.TabIndex = 24
		Me.TextBox2_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Label4_1
		'
		Me.Label4_1.AutoSize = True
		Me.Label4_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label4_1.Location = New System.Drawing.Point(7, 61)
		Me.Label4_1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label4_1.Name = "Label4_1"
		Me.Label4_1.Size = New System.Drawing.Size(127, 14)
		Me.Label4_1.TabIndex = 23
		Me.Label4_1.Text = "Tempo rilevamento"
		'
		'HScrollBar2_0
		'
		Me.HScrollBar2_0.LargeChange = 1
		Me.HScrollBar2_0.Location = New System.Drawing.Point(224, 30)
		Me.HScrollBar2_0.Maximum = 250
		Me.HScrollBar2_0.Name = "HScrollBar2_0"
		Me.HScrollBar2_0.Size = New System.Drawing.Size(65, 21)
		Me.HScrollBar2_0.TabIndex = 22
		'
		'TextBox2_0
		'
		Me.TextBox2_0.BackColor = System.Drawing.SystemColors.Control
		Me.TextBox2_0.Location = New System.Drawing.Point(153, 31)
		Me.TextBox2_0.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
		Me.TextBox2_0.Name = "TextBox2_0"
		Me.TextBox2_0.ReadOnly = True
		Me.TextBox2_0.Size = New System.Drawing.Size(65, 21)
		Me.TextBox2_0.TabIndex = 21
		Me.TextBox2_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'GroupBox2
		'
		Me.GroupBox2.Controls.Add(Me.HScrollBar2_11)
		Me.GroupBox2.Controls.Add(Me.TextBox2_11)
		Me.GroupBox2.Controls.Add(Me.Label4_11)
		Me.GroupBox2.Controls.Add(Me.HScrollBar2_10)
		Me.GroupBox2.Controls.Add(Me.TextBox2_10)
		Me.GroupBox2.Controls.Add(Me.Label4_10)
		Me.GroupBox2.Controls.Add(Me.HScrollBar2_9)
		Me.GroupBox2.Controls.Add(Me.TextBox2_9)
		Me.GroupBox2.Controls.Add(Me.Label4_9)
		Me.GroupBox2.Controls.Add(Me.HScrollBar2_8)
		Me.GroupBox2.Controls.Add(Me.TextBox2_8)
		Me.GroupBox2.Controls.Add(Me.Label4_8)
		Me.GroupBox2.Controls.Add(Me.HScrollBar2_7)
		Me.GroupBox2.Controls.Add(Me.TextBox2_7)
		Me.GroupBox2.Controls.Add(Me.Label4_7)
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
		Me.GroupBox2.Location = New System.Drawing.Point(30, 20)
		Me.GroupBox2.Name = "GroupBox2"
		Me.GroupBox2.Size = New System.Drawing.Size(301, 372)
		Me.GroupBox2.TabIndex = 25
		Me.GroupBox2.TabStop = False
		'
		'HScrollBar2_11
		'
		Me.HScrollBar2_11.LargeChange = 1
		Me.HScrollBar2_11.Location = New System.Drawing.Point(224, 338)
		Me.HScrollBar2_11.Maximum = 3
		Me.HScrollBar2_11.Minimum = 1
		Me.HScrollBar2_11.Name = "HScrollBar2_11"
		Me.HScrollBar2_11.Size = New System.Drawing.Size(65, 21)
		Me.HScrollBar2_11.TabIndex = 55
		Me.HScrollBar2_11.Value = 1
		'
		'TextBox2_11
		'
		Me.TextBox2_11.BackColor = System.Drawing.SystemColors.Control
		Me.TextBox2_11.Location = New System.Drawing.Point(153, 338)
		Me.TextBox2_11.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
		Me.TextBox2_11.Name = "TextBox2_11"
		Me.TextBox2_11.ReadOnly = True
		Me.TextBox2_11.Size = New System.Drawing.Size(65, 21)
		Me.TextBox2_11.TabIndex = 54
		Me.TextBox2_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Label4_11
		'
		Me.Label4_11.AutoSize = True
		Me.Label4_11.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label4_11.Location = New System.Drawing.Point(7, 341)
		Me.Label4_11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label4_11.Name = "Label4_11"
		Me.Label4_11.Size = New System.Drawing.Size(139, 14)
		Me.Label4_11.TabIndex = 8
		Me.Label4_11.Text = "Tentativo Cassetto 8"
		'
		'HScrollBar2_10
		'
		Me.HScrollBar2_10.LargeChange = 1
		Me.HScrollBar2_10.Location = New System.Drawing.Point(224, 311)
		Me.HScrollBar2_10.Maximum = 3
		Me.HScrollBar2_10.Minimum = 1
		Me.HScrollBar2_10.Name = "HScrollBar2_10"
		Me.HScrollBar2_10.Size = New System.Drawing.Size(65, 21)
		Me.HScrollBar2_10.TabIndex = 52
		Me.HScrollBar2_10.Value = 1
		'
		'TextBox2_10
		'
		Me.TextBox2_10.BackColor = System.Drawing.SystemColors.Control
		Me.TextBox2_10.Location = New System.Drawing.Point(153, 311)
		Me.TextBox2_10.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
		Me.TextBox2_10.Name = "TextBox2_10"
		Me.TextBox2_10.ReadOnly = True
		Me.TextBox2_10.Size = New System.Drawing.Size(65, 21)
		Me.TextBox2_10.TabIndex = 51
		Me.TextBox2_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Label4_10
		'
		Me.Label4_10.AutoSize = True
		Me.Label4_10.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label4_10.Location = New System.Drawing.Point(7, 314)
		Me.Label4_10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label4_10.Name = "Label4_10"
		Me.Label4_10.Size = New System.Drawing.Size(139, 14)
		Me.Label4_10.TabIndex = 7
		Me.Label4_10.Text = "Tentativo Cassetto 7"
		'
		'HScrollBar2_9
		'
		Me.HScrollBar2_9.LargeChange = 1
		Me.HScrollBar2_9.Location = New System.Drawing.Point(224, 284)
		Me.HScrollBar2_9.Maximum = 3
		Me.HScrollBar2_9.Minimum = 1
		Me.HScrollBar2_9.Name = "HScrollBar2_9"
		Me.HScrollBar2_9.Size = New System.Drawing.Size(65, 21)
		Me.HScrollBar2_9.TabIndex = 49
		Me.HScrollBar2_9.Value = 1
		'
		'TextBox2_9
		'
		Me.TextBox2_9.BackColor = System.Drawing.SystemColors.Control
		Me.TextBox2_9.Location = New System.Drawing.Point(153, 284)
		Me.TextBox2_9.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
		Me.TextBox2_9.Name = "TextBox2_9"
		Me.TextBox2_9.ReadOnly = True
		Me.TextBox2_9.Size = New System.Drawing.Size(65, 21)
		Me.TextBox2_9.TabIndex = 48
		Me.TextBox2_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Label4_9
		'
		Me.Label4_9.AutoSize = True
		Me.Label4_9.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label4_9.Location = New System.Drawing.Point(7, 287)
		Me.Label4_9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label4_9.Name = "Label4_9"
		Me.Label4_9.Size = New System.Drawing.Size(139, 14)
		Me.Label4_9.TabIndex = 6
		Me.Label4_9.Text = "Tentativo Cassetto 6"
		'
		'HScrollBar2_8
		'
		Me.HScrollBar2_8.LargeChange = 1
		Me.HScrollBar2_8.Location = New System.Drawing.Point(222, 257)
		Me.HScrollBar2_8.Maximum = 3
		Me.HScrollBar2_8.Minimum = 1
		Me.HScrollBar2_8.Name = "HScrollBar2_8"
		Me.HScrollBar2_8.Size = New System.Drawing.Size(65, 21)
		Me.HScrollBar2_8.TabIndex = 46
		Me.HScrollBar2_8.Value = 1
		'
		'TextBox2_8
		'
		Me.TextBox2_8.BackColor = System.Drawing.SystemColors.Control
		Me.TextBox2_8.Location = New System.Drawing.Point(153, 257)
		Me.TextBox2_8.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
		Me.TextBox2_8.Name = "TextBox2_8"
		Me.TextBox2_8.ReadOnly = True
		Me.TextBox2_8.Size = New System.Drawing.Size(65, 21)
		Me.TextBox2_8.TabIndex = 45
		Me.TextBox2_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Label4_8
		'
		Me.Label4_8.AutoSize = True
		Me.Label4_8.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label4_8.Location = New System.Drawing.Point(7, 260)
		Me.Label4_8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label4_8.Name = "Label4_8"
		Me.Label4_8.Size = New System.Drawing.Size(139, 14)
		Me.Label4_8.TabIndex = 5
		Me.Label4_8.Text = "Tentativo Cassetto 5"
		'
		'HScrollBar2_7
		'
		Me.HScrollBar2_7.LargeChange = 1
		Me.HScrollBar2_7.Location = New System.Drawing.Point(222, 230)
		Me.HScrollBar2_7.Maximum = 3
		Me.HScrollBar2_7.Minimum = 1
		Me.HScrollBar2_7.Name = "HScrollBar2_7"
		Me.HScrollBar2_7.Size = New System.Drawing.Size(65, 21)
		Me.HScrollBar2_7.TabIndex = 43
		Me.HScrollBar2_7.Value = 1
		'
		'TextBox2_7
		'
		Me.TextBox2_7.BackColor = System.Drawing.SystemColors.Control
		Me.TextBox2_7.Location = New System.Drawing.Point(153, 230)
		Me.TextBox2_7.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
		Me.TextBox2_7.Name = "TextBox2_7"
		Me.TextBox2_7.ReadOnly = True
		Me.TextBox2_7.Size = New System.Drawing.Size(65, 21)
		Me.TextBox2_7.TabIndex = 42
		Me.TextBox2_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Label4_7
		'
		Me.Label4_7.AutoSize = True
		Me.Label4_7.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label4_7.Location = New System.Drawing.Point(7, 233)
		Me.Label4_7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label4_7.Name = "Label4_7"
		Me.Label4_7.Size = New System.Drawing.Size(139, 14)
		Me.Label4_7.TabIndex = 4
		Me.Label4_7.Text = "Tentativo Cassetto 4"
		'
		'Label4_0
		'
		Me.Label4_0.AutoSize = True
		Me.Label4_0.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label4_0.Location = New System.Drawing.Point(7, 34)
		Me.Label4_0.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label4_0.Name = "Label4_0"
		Me.Label4_0.Size = New System.Drawing.Size(98, 14)
		Me.Label4_0.TabIndex = 20
		Me.Label4_0.Text = "Timeout spirali"
		'
		'TabPage2
		'
		Me.TabPage2.Controls.Add(Me.GroupBox2)
		Me.TabPage2.Location = New System.Drawing.Point(4, 22)
		Me.TabPage2.Name = "TabPage2"
		Me.TabPage2.Size = New System.Drawing.Size(362, 410)
		Me.TabPage2.TabIndex = 3
		Me.TabPage2.Text = "Slave 2"
		Me.TabPage2.UseVisualStyleBackColor = True
		'
		'Slabel0
		'
		Me.Slabel0.BackColor = System.Drawing.Color.Red
		Me.Slabel0.Location = New System.Drawing.Point(14, 451)
		Me.Slabel0.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Slabel0.Name = "Slabel0"
		Me.Slabel0.Size = New System.Drawing.Size(23, 17)
		Me.Slabel0.TabIndex = 9
		Me.Slabel0.Visible = False
		'
		'Label1_2
		'
		Me.Label1_2.AutoSize = True
		Me.Label1_2.Location = New System.Drawing.Point(8, 97)
		Me.Label1_2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label1_2.Name = "Label1_2"
		Me.Label1_2.Size = New System.Drawing.Size(97, 14)
		Me.Label1_2.TabIndex = 23
		Me.Label1_2.Text = "Timeout carico"
		'
		'HScrollBar1_1
		'
		Me.HScrollBar1_1.LargeChange = 1
		Me.HScrollBar1_1.Location = New System.Drawing.Point(250, 42)
		Me.HScrollBar1_1.Maximum = 90
		Me.HScrollBar1_1.Name = "HScrollBar1_1"
		Me.HScrollBar1_1.Size = New System.Drawing.Size(65, 21)
		Me.HScrollBar1_1.TabIndex = 22
		'
		'TextBox1_1
		'
		Me.TextBox1_1.BackColor = System.Drawing.SystemColors.Control
		Me.TextBox1_1.Location = New System.Drawing.Point(181, 42)
		Me.TextBox1_1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
		Me.TextBox1_1.Name = "TextBox1_1"
		Me.TextBox1_1.ReadOnly = True
		Me.TextBox1_1.Size = New System.Drawing.Size(65, 22)
		Me.TextBox1_1.TabIndex = 21
		Me.TextBox1_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Label1_1
		'
		Me.Label1_1.AutoSize = True
		Me.Label1_1.Location = New System.Drawing.Point(8, 45)
		Me.Label1_1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label1_1.Name = "Label1_1"
		Me.Label1_1.Size = New System.Drawing.Size(104, 14)
		Me.Label1_1.TabIndex = 20
		Me.Label1_1.Text = "Timeout pompa"
		'
		'TabControl1
		'
		Me.TabControl1.Controls.Add(Me.TabPage1)
		Me.TabControl1.Controls.Add(Me.TabPage2)
		Me.TabControl1.Controls.Add(Me.TabPage3)
		Me.TabControl1.Location = New System.Drawing.Point(13, 12)
		Me.TabControl1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
		Me.TabControl1.Name = "TabControl1"
		Me.TabControl1.SelectedIndex = 0
		Me.TabControl1.Size = New System.Drawing.Size(370, 436)
		Me.TabControl1.TabIndex = 11
		'
		'TabPage1
		'
		Me.TabPage1.Controls.Add(Me.GroupBox1)
		Me.TabPage1.Location = New System.Drawing.Point(4, 22)
		Me.TabPage1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
		Me.TabPage1.Name = "TabPage1"
		Me.TabPage1.Padding = New System.Windows.Forms.Padding(4, 3, 4, 3)
		Me.TabPage1.Size = New System.Drawing.Size(362, 410)
		Me.TabPage1.TabIndex = 0
		Me.TabPage1.Text = "Slave 1"
		Me.TabPage1.UseVisualStyleBackColor = True
		'
		'GroupBox1
		'
		Me.GroupBox1.Controls.Add(Me.HScrollBar1_6)
		Me.GroupBox1.Controls.Add(Me.TextBox1_6)
		Me.GroupBox1.Controls.Add(Me.Label1_6)
		Me.GroupBox1.Controls.Add(Me.HScrollBar1_5)
		Me.GroupBox1.Controls.Add(Me.TextBox1_5)
		Me.GroupBox1.Controls.Add(Me.Label1_5)
		Me.GroupBox1.Controls.Add(Me.HScrollBar1_4)
		Me.GroupBox1.Controls.Add(Me.TextBox1_4)
		Me.GroupBox1.Controls.Add(Me.Label1_4)
		Me.GroupBox1.Controls.Add(Me.HScrollBar1_3)
		Me.GroupBox1.Controls.Add(Me.TextBox1_3)
		Me.GroupBox1.Controls.Add(Me.Label1_3)
		Me.GroupBox1.Controls.Add(Me.HScrollBar1_2)
		Me.GroupBox1.Controls.Add(Me.TextBox1_2)
		Me.GroupBox1.Controls.Add(Me.Label1_2)
		Me.GroupBox1.Controls.Add(Me.HScrollBar1_1)
		Me.GroupBox1.Controls.Add(Me.TextBox1_1)
		Me.GroupBox1.Controls.Add(Me.Label1_1)
		Me.GroupBox1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GroupBox1.Location = New System.Drawing.Point(18, 20)
		Me.GroupBox1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
		Me.GroupBox1.Name = "GroupBox1"
		Me.GroupBox1.Padding = New System.Windows.Forms.Padding(4, 3, 4, 3)
		Me.GroupBox1.Size = New System.Drawing.Size(327, 372)
		Me.GroupBox1.TabIndex = 19
		Me.GroupBox1.TabStop = False
		'
		'HScrollBar1_6
		'
		Me.HScrollBar1_6.LargeChange = 1
		Me.HScrollBar1_6.Location = New System.Drawing.Point(250, 309)
		Me.HScrollBar1_6.Maximum = 255
		Me.HScrollBar1_6.Name = "HScrollBar1_6"
		Me.HScrollBar1_6.Size = New System.Drawing.Size(65, 21)
		Me.HScrollBar1_6.TabIndex = 37
		'
		'TextBox1_6
		'
		Me.TextBox1_6.BackColor = System.Drawing.SystemColors.Control
		Me.TextBox1_6.Location = New System.Drawing.Point(181, 308)
		Me.TextBox1_6.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
		Me.TextBox1_6.Name = "TextBox1_6"
		Me.TextBox1_6.ReadOnly = True
		Me.TextBox1_6.Size = New System.Drawing.Size(65, 22)
		Me.TextBox1_6.TabIndex = 36
		Me.TextBox1_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Label1_6
		'
		Me.Label1_6.AutoSize = True
		Me.Label1_6.Location = New System.Drawing.Point(9, 311)
		Me.Label1_6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label1_6.Name = "Label1_6"
		Me.Label1_6.Size = New System.Drawing.Size(106, 14)
		Me.Label1_6.TabIndex = 35
		Me.Label1_6.Text = "Tempo lavaggio"
		'
		'HScrollBar1_5
		'
		Me.HScrollBar1_5.LargeChange = 1
		Me.HScrollBar1_5.Location = New System.Drawing.Point(250, 256)
		Me.HScrollBar1_5.Maximum = 255
		Me.HScrollBar1_5.Name = "HScrollBar1_5"
		Me.HScrollBar1_5.Size = New System.Drawing.Size(65, 21)
		Me.HScrollBar1_5.TabIndex = 34
		'
		'TextBox1_5
		'
		Me.TextBox1_5.BackColor = System.Drawing.SystemColors.Control
		Me.TextBox1_5.Location = New System.Drawing.Point(181, 256)
		Me.TextBox1_5.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
		Me.TextBox1_5.Name = "TextBox1_5"
		Me.TextBox1_5.ReadOnly = True
		Me.TextBox1_5.Size = New System.Drawing.Size(65, 22)
		Me.TextBox1_5.TabIndex = 33
		Me.TextBox1_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Label1_5
		'
		Me.Label1_5.AutoSize = True
		Me.Label1_5.Location = New System.Drawing.Point(9, 259)
		Me.Label1_5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label1_5.Name = "Label1_5"
		Me.Label1_5.Size = New System.Drawing.Size(114, 14)
		Me.Label1_5.TabIndex = 32
		Me.Label1_5.Text = "Timeout tamburo"
		'
		'HScrollBar1_4
		'
		Me.HScrollBar1_4.LargeChange = 1
		Me.HScrollBar1_4.Location = New System.Drawing.Point(250, 205)
		Me.HScrollBar1_4.Maximum = 255
		Me.HScrollBar1_4.Name = "HScrollBar1_4"
		Me.HScrollBar1_4.Size = New System.Drawing.Size(65, 21)
		Me.HScrollBar1_4.TabIndex = 31
		'
		'TextBox1_4
		'
		Me.TextBox1_4.BackColor = System.Drawing.SystemColors.Control
		Me.TextBox1_4.Location = New System.Drawing.Point(181, 204)
		Me.TextBox1_4.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
		Me.TextBox1_4.Name = "TextBox1_4"
		Me.TextBox1_4.ReadOnly = True
		Me.TextBox1_4.Size = New System.Drawing.Size(65, 22)
		Me.TextBox1_4.TabIndex = 30
		Me.TextBox1_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Label1_4
		'
		Me.Label1_4.AutoSize = True
		Me.Label1_4.Location = New System.Drawing.Point(8, 207)
		Me.Label1_4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label1_4.Name = "Label1_4"
		Me.Label1_4.Size = New System.Drawing.Size(98, 14)
		Me.Label1_4.TabIndex = 29
		Me.Label1_4.Text = "Timeout piatto"
		'
		'HScrollBar1_3
		'
		Me.HScrollBar1_3.LargeChange = 1
		Me.HScrollBar1_3.Location = New System.Drawing.Point(250, 146)
		Me.HScrollBar1_3.Maximum = 180
		Me.HScrollBar1_3.Minimum = 5
		Me.HScrollBar1_3.Name = "HScrollBar1_3"
		Me.HScrollBar1_3.Size = New System.Drawing.Size(65, 21)
		Me.HScrollBar1_3.TabIndex = 28
		Me.HScrollBar1_3.Value = 5
		'
		'TextBox1_3
		'
		Me.TextBox1_3.BackColor = System.Drawing.SystemColors.Control
		Me.TextBox1_3.Location = New System.Drawing.Point(181, 146)
		Me.TextBox1_3.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
		Me.TextBox1_3.Name = "TextBox1_3"
		Me.TextBox1_3.ReadOnly = True
		Me.TextBox1_3.Size = New System.Drawing.Size(65, 22)
		Me.TextBox1_3.TabIndex = 27
		Me.TextBox1_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Label1_3
		'
		Me.Label1_3.AutoEllipsis = True
		Me.Label1_3.Location = New System.Drawing.Point(9, 149)
		Me.Label1_3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label1_3.Name = "Label1_3"
		Me.Label1_3.Size = New System.Drawing.Size(174, 20)
		Me.Label1_3.TabIndex = 26
		Me.Label1_3.Text = "Timeout pompa Autonoma"
		'
		'TabPage3
		'
		Me.TabPage3.Controls.Add(Me.GroupBox3)
		Me.TabPage3.Location = New System.Drawing.Point(4, 22)
		Me.TabPage3.Name = "TabPage3"
		Me.TabPage3.Size = New System.Drawing.Size(362, 410)
		Me.TabPage3.TabIndex = 5
		Me.TabPage3.Text = "Slave 3"
		Me.TabPage3.UseVisualStyleBackColor = True
		'
		'GroupBox3
		'
		Me.GroupBox3.Controls.Add(Me.HScrollBar3_11)
		Me.GroupBox3.Controls.Add(Me.TextBox3_11)
		Me.GroupBox3.Controls.Add(Me.Label5_11)
		Me.GroupBox3.Controls.Add(Me.HScrollBar3_10)
		Me.GroupBox3.Controls.Add(Me.TextBox3_10)
		Me.GroupBox3.Controls.Add(Me.Label5_10)
		Me.GroupBox3.Controls.Add(Me.HScrollBar3_9)
		Me.GroupBox3.Controls.Add(Me.TextBox3_9)
		Me.GroupBox3.Controls.Add(Me.Label5_9)
		Me.GroupBox3.Controls.Add(Me.HScrollBar3_8)
		Me.GroupBox3.Controls.Add(Me.TextBox3_8)
		Me.GroupBox3.Controls.Add(Me.Label5_8)
		Me.GroupBox3.Controls.Add(Me.HScrollBar3_7)
		Me.GroupBox3.Controls.Add(Me.TextBox3_7)
		Me.GroupBox3.Controls.Add(Me.Label5_7)
		Me.GroupBox3.Controls.Add(Me.HScrollBar3_6)
		Me.GroupBox3.Controls.Add(Me.TextBox3_6)
		Me.GroupBox3.Controls.Add(Me.Label5_6)
		Me.GroupBox3.Controls.Add(Me.HScrollBar3_5)
		Me.GroupBox3.Controls.Add(Me.TextBox3_5)
		Me.GroupBox3.Controls.Add(Me.Label5_5)
		Me.GroupBox3.Controls.Add(Me.HScrollBar3_4)
		Me.GroupBox3.Controls.Add(Me.TextBox3_4)
		Me.GroupBox3.Controls.Add(Me.Label5_4)
		Me.GroupBox3.Controls.Add(Me.HScrollBar3_3)
		Me.GroupBox3.Controls.Add(Me.TextBox3_3)
		Me.GroupBox3.Controls.Add(Me.Label5_3)
		Me.GroupBox3.Controls.Add(Me.HScrollBar3_2)
		Me.GroupBox3.Controls.Add(Me.TextBox3_2)
		Me.GroupBox3.Controls.Add(Me.Label5_2)
		Me.GroupBox3.Controls.Add(Me.HScrollBar3_1)
		Me.GroupBox3.Controls.Add(Me.TextBox3_1)
		Me.GroupBox3.Controls.Add(Me.Label5_1)
		Me.GroupBox3.Controls.Add(Me.HScrollBar3_0)
		Me.GroupBox3.Controls.Add(Me.TextBox3_0)
		Me.GroupBox3.Controls.Add(Me.Label5_0)
		Me.GroupBox3.Location = New System.Drawing.Point(30, 20)
		Me.GroupBox3.Name = "GroupBox3"
		Me.GroupBox3.Size = New System.Drawing.Size(301, 372)
		Me.GroupBox3.TabIndex = 26
		Me.GroupBox3.TabStop = False
		'
		'HScrollBar3_11
		'
		Me.HScrollBar3_11.LargeChange = 1
		Me.HScrollBar3_11.Location = New System.Drawing.Point(224, 338)
		Me.HScrollBar3_11.Maximum = 3
		Me.HScrollBar3_11.Minimum = 1
		Me.HScrollBar3_11.Name = "HScrollBar3_11"
		Me.HScrollBar3_11.Size = New System.Drawing.Size(65, 21)
		Me.HScrollBar3_11.TabIndex = 55
		Me.HScrollBar3_11.Value = 1
		'
		'TextBox3_11
		'
		Me.TextBox3_11.BackColor = System.Drawing.SystemColors.Control
		Me.TextBox3_11.Location = New System.Drawing.Point(153, 338)
		Me.TextBox3_11.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
		Me.TextBox3_11.Name = "TextBox3_11"
		Me.TextBox3_11.ReadOnly = True
		Me.TextBox3_11.Size = New System.Drawing.Size(65, 21)
		Me.TextBox3_11.TabIndex = 54
		Me.TextBox3_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Label5_11
		'
		Me.Label5_11.AutoSize = True
		Me.Label5_11.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label5_11.Location = New System.Drawing.Point(7, 341)
		Me.Label5_11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label5_11.Name = "Label5_11"
		Me.Label5_11.Size = New System.Drawing.Size(139, 14)
		Me.Label5_11.TabIndex = 8
		Me.Label5_11.Text = "Tentativo Cassetto 8"
		'
		'HScrollBar3_10
		'
		Me.HScrollBar3_10.LargeChange = 1
		Me.HScrollBar3_10.Location = New System.Drawing.Point(224, 311)
		Me.HScrollBar3_10.Maximum = 3
		Me.HScrollBar3_10.Minimum = 1
		Me.HScrollBar3_10.Name = "HScrollBar3_10"
		Me.HScrollBar3_10.Size = New System.Drawing.Size(65, 21)
		Me.HScrollBar3_10.TabIndex = 52
		Me.HScrollBar3_10.Value = 1
		'
		'TextBox3_10
		'
		Me.TextBox3_10.BackColor = System.Drawing.SystemColors.Control
		Me.TextBox3_10.Location = New System.Drawing.Point(153, 311)
		Me.TextBox3_10.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
		Me.TextBox3_10.Name = "TextBox3_10"
		Me.TextBox3_10.ReadOnly = True
		Me.TextBox3_10.Size = New System.Drawing.Size(65, 21)
		Me.TextBox3_10.TabIndex = 51
		Me.TextBox3_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Label5_10
		'
		Me.Label5_10.AutoSize = True
		Me.Label5_10.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label5_10.Location = New System.Drawing.Point(7, 314)
		Me.Label5_10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label5_10.Name = "Label5_10"
		Me.Label5_10.Size = New System.Drawing.Size(139, 14)
		Me.Label5_10.TabIndex = 7
		Me.Label5_10.Text = "Tentativo Cassetto 7"
		'
		'HScrollBar3_9
		'
		Me.HScrollBar3_9.LargeChange = 1
		Me.HScrollBar3_9.Location = New System.Drawing.Point(224, 284)
		Me.HScrollBar3_9.Maximum = 3
		Me.HScrollBar3_9.Minimum = 1
		Me.HScrollBar3_9.Name = "HScrollBar3_9"
		Me.HScrollBar3_9.Size = New System.Drawing.Size(65, 21)
		Me.HScrollBar3_9.TabIndex = 49
		Me.HScrollBar3_9.Value = 1
		'
		'TextBox3_9
		'
		Me.TextBox3_9.BackColor = System.Drawing.SystemColors.Control
		Me.TextBox3_9.Location = New System.Drawing.Point(153, 284)
		Me.TextBox3_9.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
		Me.TextBox3_9.Name = "TextBox3_9"
		Me.TextBox3_9.ReadOnly = True
		Me.TextBox3_9.Size = New System.Drawing.Size(65, 21)
		Me.TextBox3_9.TabIndex = 48
		Me.TextBox3_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Label5_9
		'
		Me.Label5_9.AutoSize = True
		Me.Label5_9.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label5_9.Location = New System.Drawing.Point(7, 287)
		Me.Label5_9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label5_9.Name = "Label5_9"
		Me.Label5_9.Size = New System.Drawing.Size(139, 14)
		Me.Label5_9.TabIndex = 6
		Me.Label5_9.Text = "Tentativo Cassetto 6"
		'
		'HScrollBar3_8
		'
		Me.HScrollBar3_8.LargeChange = 1
		Me.HScrollBar3_8.Location = New System.Drawing.Point(222, 257)
		Me.HScrollBar3_8.Maximum = 3
		Me.HScrollBar3_8.Minimum = 1
		Me.HScrollBar3_8.Name = "HScrollBar3_8"
		Me.HScrollBar3_8.Size = New System.Drawing.Size(65, 21)
		Me.HScrollBar3_8.TabIndex = 46
		Me.HScrollBar3_8.Value = 1
		'
		'TextBox3_8
		'
		Me.TextBox3_8.BackColor = System.Drawing.SystemColors.Control
		Me.TextBox3_8.Location = New System.Drawing.Point(153, 257)
		Me.TextBox3_8.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
		Me.TextBox3_8.Name = "TextBox3_8"
		Me.TextBox3_8.ReadOnly = True
		Me.TextBox3_8.Size = New System.Drawing.Size(65, 21)
		Me.TextBox3_8.TabIndex = 45
		Me.TextBox3_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Label5_8
		'
		Me.Label5_8.AutoSize = True
		Me.Label5_8.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label5_8.Location = New System.Drawing.Point(7, 260)
		Me.Label5_8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label5_8.Name = "Label5_8"
		Me.Label5_8.Size = New System.Drawing.Size(139, 14)
		Me.Label5_8.TabIndex = 5
		Me.Label5_8.Text = "Tentativo Cassetto 5"
		'
		'HScrollBar3_7
		'
		Me.HScrollBar3_7.LargeChange = 1
		Me.HScrollBar3_7.Location = New System.Drawing.Point(222, 230)
		Me.HScrollBar3_7.Maximum = 3
		Me.HScrollBar3_7.Minimum = 1
		Me.HScrollBar3_7.Name = "HScrollBar3_7"
		Me.HScrollBar3_7.Size = New System.Drawing.Size(65, 21)
		Me.HScrollBar3_7.TabIndex = 43
		Me.HScrollBar3_7.Value = 1
		'
		'TextBox3_7
		'
		Me.TextBox3_7.BackColor = System.Drawing.SystemColors.Control
		Me.TextBox3_7.Location = New System.Drawing.Point(153, 230)
		Me.TextBox3_7.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
		Me.TextBox3_7.Name = "TextBox3_7"
		Me.TextBox3_7.ReadOnly = True
		Me.TextBox3_7.Size = New System.Drawing.Size(65, 21)
		Me.TextBox3_7.TabIndex = 42
		Me.TextBox3_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Label5_7
		'
		Me.Label5_7.AutoSize = True
		Me.Label5_7.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label5_7.Location = New System.Drawing.Point(7, 233)
		Me.Label5_7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label5_7.Name = "Label5_7"
		Me.Label5_7.Size = New System.Drawing.Size(139, 14)
		Me.Label5_7.TabIndex = 4
		Me.Label5_7.Text = "Tentativo Cassetto 4"
		'
		'HScrollBar3_6
		'
		Me.HScrollBar3_6.LargeChange = 1
		Me.HScrollBar3_6.Location = New System.Drawing.Point(224, 203)
		Me.HScrollBar3_6.Maximum = 3
		Me.HScrollBar3_6.Minimum = 1
		Me.HScrollBar3_6.Name = "HScrollBar3_6"
		Me.HScrollBar3_6.Size = New System.Drawing.Size(65, 21)
		Me.HScrollBar3_6.TabIndex = 40
		Me.HScrollBar3_6.Value = 1
		'
		'TextBox3_6
		'
		Me.TextBox3_6.BackColor = System.Drawing.SystemColors.Control
		Me.TextBox3_6.Location = New System.Drawing.Point(153, 203)
		Me.TextBox3_6.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
		Me.TextBox3_6.Name = "TextBox3_6"
		Me.TextBox3_6.ReadOnly = True
		Me.TextBox3_6.Size = New System.Drawing.Size(65, 21)
		Me.TextBox3_6.TabIndex = 39
		Me.TextBox3_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Label5_6
		'
		Me.Label5_6.AutoSize = True
		Me.Label5_6.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label5_6.Location = New System.Drawing.Point(7, 206)
		Me.Label5_6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label5_6.Name = "Label5_6"
		Me.Label5_6.Size = New System.Drawing.Size(139, 14)
		Me.Label5_6.TabIndex = 3
		Me.Label5_6.Text = "Tentativo Cassetto 3"
		'
		'HScrollBar3_5
		'
		Me.HScrollBar3_5.LargeChange = 1
		Me.HScrollBar3_5.Location = New System.Drawing.Point(224, 175)
		Me.HScrollBar3_5.Maximum = 3
		Me.HScrollBar3_5.Minimum = 1
		Me.HScrollBar3_5.Name = "HScrollBar3_5"
		Me.HScrollBar3_5.Size = New System.Drawing.Size(65, 21)
		Me.HScrollBar3_5.TabIndex = 37
		Me.HScrollBar3_5.Value = 1
		'
		'TextBox3_5
		'
		Me.TextBox3_5.BackColor = System.Drawing.SystemColors.Control
		Me.TextBox3_5.Location = New System.Drawing.Point(153, 176)
		Me.TextBox3_5.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
		Me.TextBox3_5.Name = "TextBox3_5"
		Me.TextBox3_5.ReadOnly = True
		Me.TextBox3_5.Size = New System.Drawing.Size(65, 21)
		Me.TextBox3_5.TabIndex = 36
		Me.TextBox3_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Label5_5
		'
		Me.Label5_5.AutoSize = True
		Me.Label5_5.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label5_5.Location = New System.Drawing.Point(7, 179)
		Me.Label5_5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label5_5.Name = "Label5_5"
		Me.Label5_5.Size = New System.Drawing.Size(139, 14)
		Me.Label5_5.TabIndex = 2
		Me.Label5_5.Text = "Tentativo Cassetto 2"
		'
		'HScrollBar3_4
		'
		Me.HScrollBar3_4.LargeChange = 1
		Me.HScrollBar3_4.Location = New System.Drawing.Point(224, 150)
		Me.HScrollBar3_4.Maximum = 3
		Me.HScrollBar3_4.Minimum = 1
		Me.HScrollBar3_4.Name = "HScrollBar3_4"
		Me.HScrollBar3_4.Size = New System.Drawing.Size(65, 21)
		Me.HScrollBar3_4.TabIndex = 34
		Me.HScrollBar3_4.Value = 1
		'
		'TextBox3_4
		'
		Me.TextBox3_4.BackColor = System.Drawing.SystemColors.Control
		Me.TextBox3_4.Location = New System.Drawing.Point(153, 151)
		Me.TextBox3_4.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
		Me.TextBox3_4.Name = "TextBox3_4"
		Me.TextBox3_4.ReadOnly = True
		Me.TextBox3_4.Size = New System.Drawing.Size(65, 21)
		Me.TextBox3_4.TabIndex = 33
		Me.TextBox3_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Label5_4
		'
		Me.Label5_4.AutoSize = True
		Me.Label5_4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label5_4.Location = New System.Drawing.Point(7, 154)
		Me.Label5_4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label5_4.Name = "Label5_4"
		Me.Label5_4.Size = New System.Drawing.Size(139, 14)
		Me.Label5_4.TabIndex = 1
		Me.Label5_4.Text = "Tentativo Cassetto 1"
		'
		'HScrollBar3_3
		'
		Me.HScrollBar3_3.LargeChange = 1
		Me.HScrollBar3_3.Location = New System.Drawing.Point(224, 112)
		Me.HScrollBar3_3.Maximum = 240
		Me.HScrollBar3_3.Minimum = 120
		Me.HScrollBar3_3.Name = "HScrollBar3_3"
		Me.HScrollBar3_3.Size = New System.Drawing.Size(65, 21)
		Me.HScrollBar3_3.TabIndex = 31
		Me.HScrollBar3_3.Value = 120
		'
		'TextBox3_3
		'
		Me.TextBox3_3.BackColor = System.Drawing.SystemColors.Control
		Me.TextBox3_3.Location = New System.Drawing.Point(153, 112)
		Me.TextBox3_3.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
		Me.TextBox3_3.Name = "TextBox3_3"
		Me.TextBox3_3.ReadOnly = True
		Me.TextBox3_3.Size = New System.Drawing.Size(65, 21)
		Me.TextBox3_3.TabIndex = 30
		Me.TextBox3_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Label5_3
		'
		Me.Label5_3.AutoSize = True
		Me.Label5_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label5_3.Location = New System.Drawing.Point(10, 115)
		Me.Label5_3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label5_3.Name = "Label5_3"
		Me.Label5_3.Size = New System.Drawing.Size(104, 14)
		Me.Label5_3.TabIndex = 29
		Me.Label5_3.Text = "Tempo sensore"
		'
		'HScrollBar3_2
		'
		Me.HScrollBar3_2.LargeChange = 1
		Me.HScrollBar3_2.Location = New System.Drawing.Point(224, 85)
		Me.HScrollBar3_2.Maximum = 199
		Me.HScrollBar3_2.Name = "HScrollBar3_2"
		Me.HScrollBar3_2.Size = New System.Drawing.Size(65, 21)
		Me.HScrollBar3_2.TabIndex = 28
		'
		'TextBox3_2
		'
		Me.TextBox3_2.BackColor = System.Drawing.SystemColors.Control
		Me.TextBox3_2.Location = New System.Drawing.Point(153, 85)
		Me.TextBox3_2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
		Me.TextBox3_2.Name = "TextBox3_2"
		Me.TextBox3_2.ReadOnly = True
		Me.TextBox3_2.Size = New System.Drawing.Size(65, 21)
		Me.TextBox3_2.TabIndex = 27
		Me.TextBox3_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Label5_2
		'
		Me.Label5_2.AutoSize = True
		Me.Label5_2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label5_2.Location = New System.Drawing.Point(10, 88)
		Me.Label5_2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label5_2.Name = "Label5_2"
		Me.Label5_2.Size = New System.Drawing.Size(115, 14)
		Me.Label5_2.TabIndex = 26
		Me.Label5_2.Text = "Tempo power Off"
		'
		'HScrollBar3_1
		'
		Me.HScrollBar3_1.LargeChange = 1
		Me.HScrollBar3_1.Location = New System.Drawing.Point(222, 58)
		Me.HScrollBar3_1.Maximum = 30
		Me.HScrollBar3_1.Minimum = 10
		Me.HScrollBar3_1.Name = "HScrollBar3_1"
		Me.HScrollBar3_1.Size = New System.Drawing.Size(65, 21)
		Me.HScrollBar3_1.TabIndex = 25
		Me.HScrollBar3_1.Value = 10
		'
		'TextBox3_1
		'
		Me.TextBox3_1.BackColor = System.Drawing.SystemColors.Control
		Me.TextBox3_1.Location = New System.Drawing.Point(153, 58)
		Me.TextBox3_1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
		Me.TextBox3_1.Name = "TextBox3_1"
		Me.TextBox3_1.ReadOnly = True
		Me.TextBox3_1.Size = New System.Drawing.Size(65, 21)
		Me.TextBox3_1.TabIndex = 24
		Me.TextBox3_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Label5_1
		'
		Me.Label5_1.AutoSize = True
		Me.Label5_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label5_1.Location = New System.Drawing.Point(7, 61)
		Me.Label5_1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label5_1.Name = "Label5_1"
		Me.Label5_1.Size = New System.Drawing.Size(127, 14)
		Me.Label5_1.TabIndex = 23
		Me.Label5_1.Text = "Tempo rilevamento"
		'
		'HScrollBar3_0
		'
		Me.HScrollBar3_0.LargeChange = 1
		Me.HScrollBar3_0.Location = New System.Drawing.Point(224, 30)
		Me.HScrollBar3_0.Maximum = 250
		Me.HScrollBar3_0.Name = "HScrollBar3_0"
		Me.HScrollBar3_0.Size = New System.Drawing.Size(65, 21)
		Me.HScrollBar3_0.TabIndex = 22
		'
		'TextBox3_0
		'
		Me.TextBox3_0.BackColor = System.Drawing.SystemColors.Control
		Me.TextBox3_0.Location = New System.Drawing.Point(153, 31)
		Me.TextBox3_0.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
		Me.TextBox3_0.Name = "TextBox3_0"
		Me.TextBox3_0.ReadOnly = True
		Me.TextBox3_0.Size = New System.Drawing.Size(65, 21)
		Me.TextBox3_0.TabIndex = 21
		Me.TextBox3_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Label5_0
		'
		Me.Label5_0.AutoSize = True
		Me.Label5_0.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label5_0.Location = New System.Drawing.Point(7, 34)
		Me.Label5_0.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label5_0.Name = "Label5_0"
		Me.Label5_0.Size = New System.Drawing.Size(98, 14)
		Me.Label5_0.TabIndex = 20
		Me.Label5_0.Text = "Timeout spirali"
		'
		'Slabel1
		'
		Me.Slabel1.BackColor = System.Drawing.Color.Red
		Me.Slabel1.Location = New System.Drawing.Point(42, 451)
		Me.Slabel1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Slabel1.Name = "Slabel1"
		Me.Slabel1.Size = New System.Drawing.Size(20, 17)
		Me.Slabel1.TabIndex = 10
		Me.Slabel1.Visible = False
		'
		'Timer1
		'
		Me.Timer1.Interval = 1000
		'
		'FrmTempi
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.ClientSize = New System.Drawing.Size(397, 459)
		Me.Controls.Add(Me.Slabel0)
		Me.Controls.Add(Me.TabControl1)
		Me.Controls.Add(Me.Slabel1)
		Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.MaximizeBox = False
		Me.Name = "FrmTempi"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "Tempi"
		Me.GroupBox2.ResumeLayout(False)
		Me.GroupBox2.PerformLayout()
		Me.TabPage2.ResumeLayout(False)
		Me.TabControl1.ResumeLayout(False)
		Me.TabPage1.ResumeLayout(False)
		Me.GroupBox1.ResumeLayout(False)
		Me.GroupBox1.PerformLayout()
		Me.TabPage3.ResumeLayout(False)
		Me.GroupBox3.ResumeLayout(False)
		Me.GroupBox3.PerformLayout()
		Me.ResumeLayout(False)

	End Sub
	Friend WithEvents Label4_5 As System.Windows.Forms.Label
	Friend WithEvents HScrollBar2_4 As System.Windows.Forms.HScrollBar
	Friend WithEvents TextBox2_4 As System.Windows.Forms.TextBox
	Private WithEvents HScrollBar1_2 As System.Windows.Forms.HScrollBar
	Friend WithEvents Label4_4 As System.Windows.Forms.Label
	Friend WithEvents HScrollBar2_3 As System.Windows.Forms.HScrollBar
	Friend WithEvents TextBox2_5 As System.Windows.Forms.TextBox
	Friend WithEvents HScrollBar2_6 As System.Windows.Forms.HScrollBar
	Friend WithEvents TextBox2_6 As System.Windows.Forms.TextBox
	Private WithEvents TextBox1_2 As System.Windows.Forms.TextBox
	Friend WithEvents Label4_6 As System.Windows.Forms.Label
	Friend WithEvents HScrollBar2_5 As System.Windows.Forms.HScrollBar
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
	Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
	Friend WithEvents Label4_0 As System.Windows.Forms.Label
	Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
	Public WithEvents Slabel0 As System.Windows.Forms.Label
	Friend WithEvents Label1_2 As System.Windows.Forms.Label
	Private WithEvents HScrollBar1_1 As System.Windows.Forms.HScrollBar
	Private WithEvents TextBox1_1 As System.Windows.Forms.TextBox
	Friend WithEvents Label1_1 As System.Windows.Forms.Label
	Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
	Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
	Private WithEvents GroupBox1 As System.Windows.Forms.GroupBox
	Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
	Public WithEvents Slabel1 As System.Windows.Forms.Label
	Friend WithEvents Timer1 As System.Windows.Forms.Timer
	Private WithEvents HScrollBar1_6 As System.Windows.Forms.HScrollBar
	Private WithEvents TextBox1_6 As System.Windows.Forms.TextBox
	Friend WithEvents Label1_6 As System.Windows.Forms.Label
	Private WithEvents HScrollBar1_5 As System.Windows.Forms.HScrollBar
	Private WithEvents TextBox1_5 As System.Windows.Forms.TextBox
	Friend WithEvents Label1_5 As System.Windows.Forms.Label
	Private WithEvents HScrollBar1_4 As System.Windows.Forms.HScrollBar
	Private WithEvents TextBox1_4 As System.Windows.Forms.TextBox
	Friend WithEvents Label1_4 As System.Windows.Forms.Label
	Private WithEvents HScrollBar1_3 As System.Windows.Forms.HScrollBar
	Private WithEvents TextBox1_3 As System.Windows.Forms.TextBox
	Friend WithEvents Label1_3 As System.Windows.Forms.Label
	Friend WithEvents HScrollBar2_10 As System.Windows.Forms.HScrollBar
	Friend WithEvents TextBox2_10 As System.Windows.Forms.TextBox
	Friend WithEvents Label4_10 As System.Windows.Forms.Label
	Friend WithEvents HScrollBar2_9 As System.Windows.Forms.HScrollBar
	Friend WithEvents TextBox2_9 As System.Windows.Forms.TextBox
	Friend WithEvents Label4_9 As System.Windows.Forms.Label
	Friend WithEvents HScrollBar2_8 As System.Windows.Forms.HScrollBar
	Friend WithEvents TextBox2_8 As System.Windows.Forms.TextBox
	Friend WithEvents Label4_8 As System.Windows.Forms.Label
	Friend WithEvents HScrollBar2_7 As System.Windows.Forms.HScrollBar
	Friend WithEvents TextBox2_7 As System.Windows.Forms.TextBox
	Friend WithEvents Label4_7 As System.Windows.Forms.Label
	Friend WithEvents HScrollBar2_11 As System.Windows.Forms.HScrollBar
	Friend WithEvents TextBox2_11 As System.Windows.Forms.TextBox
	Friend WithEvents Label4_11 As System.Windows.Forms.Label
	Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
	Friend WithEvents HScrollBar3_11 As System.Windows.Forms.HScrollBar
	Friend WithEvents TextBox3_11 As System.Windows.Forms.TextBox
	Friend WithEvents Label5_11 As System.Windows.Forms.Label
	Friend WithEvents HScrollBar3_10 As System.Windows.Forms.HScrollBar
	Friend WithEvents TextBox3_10 As System.Windows.Forms.TextBox
	Friend WithEvents Label5_10 As System.Windows.Forms.Label
	Friend WithEvents HScrollBar3_9 As System.Windows.Forms.HScrollBar
	Friend WithEvents TextBox3_9 As System.Windows.Forms.TextBox
	Friend WithEvents Label5_9 As System.Windows.Forms.Label
	Friend WithEvents HScrollBar3_8 As System.Windows.Forms.HScrollBar
	Friend WithEvents TextBox3_8 As System.Windows.Forms.TextBox
	Friend WithEvents Label5_8 As System.Windows.Forms.Label
	Friend WithEvents HScrollBar3_7 As System.Windows.Forms.HScrollBar
	Friend WithEvents TextBox3_7 As System.Windows.Forms.TextBox
	Friend WithEvents Label5_7 As System.Windows.Forms.Label
	Friend WithEvents HScrollBar3_6 As System.Windows.Forms.HScrollBar
	Friend WithEvents TextBox3_6 As System.Windows.Forms.TextBox
	Friend WithEvents Label5_6 As System.Windows.Forms.Label
	Friend WithEvents HScrollBar3_5 As System.Windows.Forms.HScrollBar
	Friend WithEvents TextBox3_5 As System.Windows.Forms.TextBox
	Friend WithEvents Label5_5 As System.Windows.Forms.Label
	Friend WithEvents HScrollBar3_4 As System.Windows.Forms.HScrollBar
	Friend WithEvents TextBox3_4 As System.Windows.Forms.TextBox
	Friend WithEvents Label5_4 As System.Windows.Forms.Label
	Friend WithEvents HScrollBar3_3 As System.Windows.Forms.HScrollBar
	Friend WithEvents TextBox3_3 As System.Windows.Forms.TextBox
	Friend WithEvents Label5_3 As System.Windows.Forms.Label
	Friend WithEvents HScrollBar3_2 As System.Windows.Forms.HScrollBar
	Friend WithEvents TextBox3_2 As System.Windows.Forms.TextBox
	Friend WithEvents Label5_2 As System.Windows.Forms.Label
	Friend WithEvents HScrollBar3_1 As System.Windows.Forms.HScrollBar
	Friend WithEvents TextBox3_1 As System.Windows.Forms.TextBox
	Friend WithEvents Label5_1 As System.Windows.Forms.Label
	Friend WithEvents HScrollBar3_0 As System.Windows.Forms.HScrollBar
	Friend WithEvents TextBox3_0 As System.Windows.Forms.TextBox
	Friend WithEvents Label5_0 As System.Windows.Forms.Label
End Class
