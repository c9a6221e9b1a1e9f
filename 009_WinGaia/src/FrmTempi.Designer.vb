<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmTempi
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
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
        Me.HScrollBar2_16 = New System.Windows.Forms.HScrollBar
        Me.TextBox2_16 = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.HScrollBar2_15 = New System.Windows.Forms.HScrollBar
        Me.TextBox2_15 = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.HScrollBar2_14 = New System.Windows.Forms.HScrollBar
        Me.TextBox2_14 = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.HScrollBar2_13 = New System.Windows.Forms.HScrollBar
        Me.TextBox2_13 = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.HScrollBar2_12 = New System.Windows.Forms.HScrollBar
        Me.TextBox2_12 = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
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
        Me.HScrollBar1_11 = New System.Windows.Forms.HScrollBar
        Me.TextBox1_11 = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.HScrollBar1_10 = New System.Windows.Forms.HScrollBar
        Me.TextBox1_10 = New System.Windows.Forms.TextBox
        Me.Label1_10 = New System.Windows.Forms.Label
        Me.HScrollBar1_9 = New System.Windows.Forms.HScrollBar
        Me.TextBox1_9 = New System.Windows.Forms.TextBox
        Me.Label1_9 = New System.Windows.Forms.Label
        Me.HScrollBar1_8 = New System.Windows.Forms.HScrollBar
        Me.TextBox1_8 = New System.Windows.Forms.TextBox
        Me.Label1_8 = New System.Windows.Forms.Label
        Me.HScrollBar1_7 = New System.Windows.Forms.HScrollBar
        Me.TextBox1_7 = New System.Windows.Forms.TextBox
        Me.Label1_7 = New System.Windows.Forms.Label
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
        Me.Slabel1 = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox2.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label4_5
        '
        Me.Label4_5.AutoEllipsis = True
        Me.Label4_5.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4_5.Location = New System.Drawing.Point(7, 258)
        Me.Label4_5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4_5.Name = "Label4_5"
        Me.Label4_5.Size = New System.Drawing.Size(276, 14)
        Me.Label4_5.TabIndex = 2
        Me.Label4_5.Tag = "17"
        Me.Label4_5.Text = "Tentativo Cassetto 2"
        '
        'HScrollBar2_4
        '
        Me.HScrollBar2_4.LargeChange = 1
        Me.HScrollBar2_4.Location = New System.Drawing.Point(356, 232)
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
        Me.TextBox2_4.Location = New System.Drawing.Point(285, 233)
        Me.TextBox2_4.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox2_4.Name = "TextBox2_4"
        Me.TextBox2_4.ReadOnly = True
        Me.TextBox2_4.Size = New System.Drawing.Size(65, 21)
        Me.TextBox2_4.TabIndex = 33
        Me.TextBox2_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HScrollBar1_2
        '
        Me.HScrollBar1_2.Location = New System.Drawing.Point(344, 54)
        Me.HScrollBar1_2.Maximum = 180
        Me.HScrollBar1_2.Name = "HScrollBar1_2"
        Me.HScrollBar1_2.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar1_2.TabIndex = 25
        '
        'Label4_4
        '
        Me.Label4_4.AutoEllipsis = True
        Me.Label4_4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4_4.Location = New System.Drawing.Point(7, 235)
        Me.Label4_4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4_4.Name = "Label4_4"
        Me.Label4_4.Size = New System.Drawing.Size(276, 14)
        Me.Label4_4.TabIndex = 1
        Me.Label4_4.Tag = "16"
        Me.Label4_4.Text = "Tentativo Cassetto 1"
        '
        'HScrollBar2_3
        '
        Me.HScrollBar2_3.Location = New System.Drawing.Point(356, 87)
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
        Me.TextBox2_5.Location = New System.Drawing.Point(285, 256)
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
        Me.HScrollBar2_6.Location = New System.Drawing.Point(356, 278)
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
        Me.TextBox2_6.Location = New System.Drawing.Point(285, 279)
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
        Me.TextBox1_2.Location = New System.Drawing.Point(275, 53)
        Me.TextBox1_2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox1_2.Name = "TextBox1_2"
        Me.TextBox1_2.ReadOnly = True
        Me.TextBox1_2.Size = New System.Drawing.Size(65, 22)
        Me.TextBox1_2.TabIndex = 24
        Me.TextBox1_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4_6
        '
        Me.Label4_6.AutoEllipsis = True
        Me.Label4_6.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4_6.Location = New System.Drawing.Point(7, 281)
        Me.Label4_6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4_6.Name = "Label4_6"
        Me.Label4_6.Size = New System.Drawing.Size(276, 14)
        Me.Label4_6.TabIndex = 3
        Me.Label4_6.Tag = "18"
        Me.Label4_6.Text = "Tentativo Cassetto 3"
        '
        'HScrollBar2_5
        '
        Me.HScrollBar2_5.LargeChange = 1
        Me.HScrollBar2_5.Location = New System.Drawing.Point(356, 255)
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
        Me.TextBox2_3.Location = New System.Drawing.Point(285, 88)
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
        Me.Label4_3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4_3.Location = New System.Drawing.Point(7, 90)
        Me.Label4_3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4_3.Name = "Label4_3"
        Me.Label4_3.Size = New System.Drawing.Size(276, 14)
        Me.Label4_3.TabIndex = 29
        Me.Label4_3.Tag = "15"
        Me.Label4_3.Text = "Tempo sensore"
        '
        'HScrollBar2_2
        '
        Me.HScrollBar2_2.Location = New System.Drawing.Point(356, 64)
        Me.HScrollBar2_2.Maximum = 199
        Me.HScrollBar2_2.Name = "HScrollBar2_2"
        Me.HScrollBar2_2.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar2_2.TabIndex = 28
        '
        'TextBox2_2
        '
        Me.TextBox2_2.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox2_2.Location = New System.Drawing.Point(285, 65)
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
        Me.Label4_2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4_2.Location = New System.Drawing.Point(7, 67)
        Me.Label4_2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4_2.Name = "Label4_2"
        Me.Label4_2.Size = New System.Drawing.Size(276, 14)
        Me.Label4_2.TabIndex = 26
        Me.Label4_2.Tag = "14"
        Me.Label4_2.Text = "Tempo power Off"
        '
        'HScrollBar2_1
        '
        Me.HScrollBar2_1.Location = New System.Drawing.Point(356, 41)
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
        Me.TextBox2_1.Location = New System.Drawing.Point(285, 42)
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
        Me.Label4_1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4_1.Location = New System.Drawing.Point(7, 44)
        Me.Label4_1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4_1.Name = "Label4_1"
        Me.Label4_1.Size = New System.Drawing.Size(276, 14)
        Me.Label4_1.TabIndex = 23
        Me.Label4_1.Tag = "13"
        Me.Label4_1.Text = "Tempo rilevamento"
        '
        'HScrollBar2_0
        '
        Me.HScrollBar2_0.Location = New System.Drawing.Point(356, 18)
        Me.HScrollBar2_0.Maximum = 255
        Me.HScrollBar2_0.Name = "HScrollBar2_0"
        Me.HScrollBar2_0.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar2_0.TabIndex = 22
        '
        'TextBox2_0
        '
        Me.TextBox2_0.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox2_0.Location = New System.Drawing.Point(285, 19)
        Me.TextBox2_0.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox2_0.Name = "TextBox2_0"
        Me.TextBox2_0.ReadOnly = True
        Me.TextBox2_0.Size = New System.Drawing.Size(65, 21)
        Me.TextBox2_0.TabIndex = 21
        Me.TextBox2_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.HScrollBar2_16)
        Me.GroupBox2.Controls.Add(Me.TextBox2_16)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.HScrollBar2_15)
        Me.GroupBox2.Controls.Add(Me.TextBox2_15)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.HScrollBar2_14)
        Me.GroupBox2.Controls.Add(Me.TextBox2_14)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.HScrollBar2_13)
        Me.GroupBox2.Controls.Add(Me.TextBox2_13)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.HScrollBar2_12)
        Me.GroupBox2.Controls.Add(Me.TextBox2_12)
        Me.GroupBox2.Controls.Add(Me.Label2)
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
        Me.GroupBox2.Location = New System.Drawing.Point(15, 10)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(432, 424)
        Me.GroupBox2.TabIndex = 25
        Me.GroupBox2.TabStop = False
        '
        'HScrollBar2_16
        '
        Me.HScrollBar2_16.Location = New System.Drawing.Point(356, 202)
        Me.HScrollBar2_16.Maximum = 50
        Me.HScrollBar2_16.Name = "HScrollBar2_16"
        Me.HScrollBar2_16.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar2_16.TabIndex = 70
        '
        'TextBox2_16
        '
        Me.TextBox2_16.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox2_16.Location = New System.Drawing.Point(285, 203)
        Me.TextBox2_16.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox2_16.Name = "TextBox2_16"
        Me.TextBox2_16.ReadOnly = True
        Me.TextBox2_16.Size = New System.Drawing.Size(65, 21)
        Me.TextBox2_16.TabIndex = 69
        Me.TextBox2_16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label5
        '
        Me.Label5.AutoEllipsis = True
        Me.Label5.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(7, 205)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(276, 14)
        Me.Label5.TabIndex = 68
        Me.Label5.Tag = "30"
        Me.Label5.Text = "Tempo apertura dopo sgancio bicchiere (s)"
        '
        'HScrollBar2_15
        '
        Me.HScrollBar2_15.Location = New System.Drawing.Point(356, 179)
        Me.HScrollBar2_15.Maximum = 50
        Me.HScrollBar2_15.Name = "HScrollBar2_15"
        Me.HScrollBar2_15.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar2_15.TabIndex = 67
        '
        'TextBox2_15
        '
        Me.TextBox2_15.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox2_15.Location = New System.Drawing.Point(285, 180)
        Me.TextBox2_15.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox2_15.Name = "TextBox2_15"
        Me.TextBox2_15.ReadOnly = True
        Me.TextBox2_15.Size = New System.Drawing.Size(65, 21)
        Me.TextBox2_15.TabIndex = 66
        Me.TextBox2_15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.AutoEllipsis = True
        Me.Label4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(7, 182)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(276, 14)
        Me.Label4.TabIndex = 65
        Me.Label4.Tag = "29"
        Me.Label4.Text = "Tempo pausa dopo sgancio bicchiere (s)"
        '
        'HScrollBar2_14
        '
        Me.HScrollBar2_14.Location = New System.Drawing.Point(356, 156)
        Me.HScrollBar2_14.Maximum = 255
        Me.HScrollBar2_14.Name = "HScrollBar2_14"
        Me.HScrollBar2_14.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar2_14.TabIndex = 64
        '
        'TextBox2_14
        '
        Me.TextBox2_14.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox2_14.Location = New System.Drawing.Point(285, 157)
        Me.TextBox2_14.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox2_14.Name = "TextBox2_14"
        Me.TextBox2_14.ReadOnly = True
        Me.TextBox2_14.Size = New System.Drawing.Size(65, 21)
        Me.TextBox2_14.TabIndex = 63
        Me.TextBox2_14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.AutoEllipsis = True
        Me.Label3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(7, 159)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(276, 14)
        Me.Label3.TabIndex = 62
        Me.Label3.Tag = "28"
        Me.Label3.Text = "Tempo illuminazione porta (s)"
        '
        'HScrollBar2_13
        '
        Me.HScrollBar2_13.Location = New System.Drawing.Point(356, 133)
        Me.HScrollBar2_13.Maximum = 120
        Me.HScrollBar2_13.Name = "HScrollBar2_13"
        Me.HScrollBar2_13.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar2_13.TabIndex = 61
        '
        'TextBox2_13
        '
        Me.TextBox2_13.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox2_13.Location = New System.Drawing.Point(285, 134)
        Me.TextBox2_13.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox2_13.Name = "TextBox2_13"
        Me.TextBox2_13.ReadOnly = True
        Me.TextBox2_13.Size = New System.Drawing.Size(65, 21)
        Me.TextBox2_13.TabIndex = 60
        Me.TextBox2_13.Text = "Off"
        Me.TextBox2_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.AutoEllipsis = True
        Me.Label1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(7, 136)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(276, 14)
        Me.Label1.TabIndex = 59
        Me.Label1.Tag = "27"
        Me.Label1.Text = "Tempo disattivaz. magnete PULL"
        '
        'HScrollBar2_12
        '
        Me.HScrollBar2_12.Location = New System.Drawing.Point(356, 110)
        Me.HScrollBar2_12.Maximum = 120
        Me.HScrollBar2_12.Name = "HScrollBar2_12"
        Me.HScrollBar2_12.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar2_12.TabIndex = 58
        '
        'TextBox2_12
        '
        Me.TextBox2_12.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox2_12.Location = New System.Drawing.Point(285, 111)
        Me.TextBox2_12.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox2_12.Name = "TextBox2_12"
        Me.TextBox2_12.ReadOnly = True
        Me.TextBox2_12.Size = New System.Drawing.Size(65, 21)
        Me.TextBox2_12.TabIndex = 57
        Me.TextBox2_12.Text = "Off"
        Me.TextBox2_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.AutoEllipsis = True
        Me.Label2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(7, 113)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(276, 14)
        Me.Label2.TabIndex = 56
        Me.Label2.Tag = "26"
        Me.Label2.Text = "Tempo illuminaizone vano"
        '
        'HScrollBar2_11
        '
        Me.HScrollBar2_11.Enabled = False
        Me.HScrollBar2_11.LargeChange = 1
        Me.HScrollBar2_11.Location = New System.Drawing.Point(356, 393)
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
        Me.TextBox2_11.Enabled = False
        Me.TextBox2_11.Location = New System.Drawing.Point(285, 394)
        Me.TextBox2_11.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox2_11.Name = "TextBox2_11"
        Me.TextBox2_11.ReadOnly = True
        Me.TextBox2_11.Size = New System.Drawing.Size(65, 21)
        Me.TextBox2_11.TabIndex = 54
        Me.TextBox2_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4_11
        '
        Me.Label4_11.AutoEllipsis = True
        Me.Label4_11.Enabled = False
        Me.Label4_11.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4_11.Location = New System.Drawing.Point(7, 396)
        Me.Label4_11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4_11.Name = "Label4_11"
        Me.Label4_11.Size = New System.Drawing.Size(276, 14)
        Me.Label4_11.TabIndex = 8
        Me.Label4_11.Tag = "23"
        Me.Label4_11.Text = "Tentativo Cassetto 8"
        '
        'HScrollBar2_10
        '
        Me.HScrollBar2_10.LargeChange = 1
        Me.HScrollBar2_10.Location = New System.Drawing.Point(356, 370)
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
        Me.TextBox2_10.Location = New System.Drawing.Point(285, 371)
        Me.TextBox2_10.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox2_10.Name = "TextBox2_10"
        Me.TextBox2_10.ReadOnly = True
        Me.TextBox2_10.Size = New System.Drawing.Size(65, 21)
        Me.TextBox2_10.TabIndex = 51
        Me.TextBox2_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4_10
        '
        Me.Label4_10.AutoEllipsis = True
        Me.Label4_10.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4_10.Location = New System.Drawing.Point(7, 373)
        Me.Label4_10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4_10.Name = "Label4_10"
        Me.Label4_10.Size = New System.Drawing.Size(276, 14)
        Me.Label4_10.TabIndex = 7
        Me.Label4_10.Tag = "22"
        Me.Label4_10.Text = "Tentativo Cassetto 7"
        '
        'HScrollBar2_9
        '
        Me.HScrollBar2_9.LargeChange = 1
        Me.HScrollBar2_9.Location = New System.Drawing.Point(356, 347)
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
        Me.TextBox2_9.Location = New System.Drawing.Point(285, 348)
        Me.TextBox2_9.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox2_9.Name = "TextBox2_9"
        Me.TextBox2_9.ReadOnly = True
        Me.TextBox2_9.Size = New System.Drawing.Size(65, 21)
        Me.TextBox2_9.TabIndex = 48
        Me.TextBox2_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4_9
        '
        Me.Label4_9.AutoEllipsis = True
        Me.Label4_9.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4_9.Location = New System.Drawing.Point(7, 350)
        Me.Label4_9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4_9.Name = "Label4_9"
        Me.Label4_9.Size = New System.Drawing.Size(276, 14)
        Me.Label4_9.TabIndex = 6
        Me.Label4_9.Tag = "21"
        Me.Label4_9.Text = "Tentativo Cassetto 6"
        '
        'HScrollBar2_8
        '
        Me.HScrollBar2_8.LargeChange = 1
        Me.HScrollBar2_8.Location = New System.Drawing.Point(356, 324)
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
        Me.TextBox2_8.Location = New System.Drawing.Point(285, 325)
        Me.TextBox2_8.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox2_8.Name = "TextBox2_8"
        Me.TextBox2_8.ReadOnly = True
        Me.TextBox2_8.Size = New System.Drawing.Size(65, 21)
        Me.TextBox2_8.TabIndex = 45
        Me.TextBox2_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4_8
        '
        Me.Label4_8.AutoEllipsis = True
        Me.Label4_8.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4_8.Location = New System.Drawing.Point(7, 327)
        Me.Label4_8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4_8.Name = "Label4_8"
        Me.Label4_8.Size = New System.Drawing.Size(276, 14)
        Me.Label4_8.TabIndex = 5
        Me.Label4_8.Tag = "20"
        Me.Label4_8.Text = "Tentativo Cassetto 5"
        '
        'HScrollBar2_7
        '
        Me.HScrollBar2_7.LargeChange = 1
        Me.HScrollBar2_7.Location = New System.Drawing.Point(356, 301)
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
        Me.TextBox2_7.Location = New System.Drawing.Point(285, 302)
        Me.TextBox2_7.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox2_7.Name = "TextBox2_7"
        Me.TextBox2_7.ReadOnly = True
        Me.TextBox2_7.Size = New System.Drawing.Size(65, 21)
        Me.TextBox2_7.TabIndex = 42
        Me.TextBox2_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4_7
        '
        Me.Label4_7.AutoEllipsis = True
        Me.Label4_7.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4_7.Location = New System.Drawing.Point(7, 304)
        Me.Label4_7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4_7.Name = "Label4_7"
        Me.Label4_7.Size = New System.Drawing.Size(276, 14)
        Me.Label4_7.TabIndex = 4
        Me.Label4_7.Tag = "19"
        Me.Label4_7.Text = "Tentativo Cassetto 4"
        '
        'Label4_0
        '
        Me.Label4_0.AutoEllipsis = True
        Me.Label4_0.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4_0.Location = New System.Drawing.Point(7, 21)
        Me.Label4_0.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4_0.Name = "Label4_0"
        Me.Label4_0.Size = New System.Drawing.Size(276, 14)
        Me.Label4_0.TabIndex = 20
        Me.Label4_0.Tag = "12"
        Me.Label4_0.Text = "Timeout spirali"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.GroupBox2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(464, 446)
        Me.TabPage2.TabIndex = 3
        Me.TabPage2.Tag = "11"
        Me.TabPage2.Text = "Vega"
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
        Me.Label1_2.AutoEllipsis = True
        Me.Label1_2.Location = New System.Drawing.Point(6, 57)
        Me.Label1_2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1_2.Name = "Label1_2"
        Me.Label1_2.Size = New System.Drawing.Size(261, 14)
        Me.Label1_2.TabIndex = 23
        Me.Label1_2.Tag = "4"
        Me.Label1_2.Text = "Soglia macinino"
        '
        'HScrollBar1_1
        '
        Me.HScrollBar1_1.Location = New System.Drawing.Point(344, 19)
        Me.HScrollBar1_1.Maximum = 255
        Me.HScrollBar1_1.Name = "HScrollBar1_1"
        Me.HScrollBar1_1.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar1_1.TabIndex = 22
        '
        'TextBox1_1
        '
        Me.TextBox1_1.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1_1.Location = New System.Drawing.Point(275, 18)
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
        Me.Label1_1.Location = New System.Drawing.Point(6, 22)
        Me.Label1_1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1_1.Name = "Label1_1"
        Me.Label1_1.Size = New System.Drawing.Size(261, 14)
        Me.Label1_1.TabIndex = 20
        Me.Label1_1.Tag = "3"
        Me.Label1_1.Text = "Timeout macinino"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(13, 12)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(472, 472)
        Me.TabControl1.TabIndex = 11
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TabPage1.Size = New System.Drawing.Size(464, 446)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Tag = "2"
        Me.TabPage1.Text = "Caldo"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_11)
        Me.GroupBox1.Controls.Add(Me.TextBox1_11)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_10)
        Me.GroupBox1.Controls.Add(Me.TextBox1_10)
        Me.GroupBox1.Controls.Add(Me.Label1_10)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_9)
        Me.GroupBox1.Controls.Add(Me.TextBox1_9)
        Me.GroupBox1.Controls.Add(Me.Label1_9)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_8)
        Me.GroupBox1.Controls.Add(Me.TextBox1_8)
        Me.GroupBox1.Controls.Add(Me.Label1_8)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_7)
        Me.GroupBox1.Controls.Add(Me.TextBox1_7)
        Me.GroupBox1.Controls.Add(Me.Label1_7)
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
        Me.GroupBox1.Location = New System.Drawing.Point(18, 19)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.GroupBox1.Size = New System.Drawing.Size(424, 401)
        Me.GroupBox1.TabIndex = 19
        Me.GroupBox1.TabStop = False
        '
        'HScrollBar1_11
        '
        Me.HScrollBar1_11.Location = New System.Drawing.Point(344, 369)
        Me.HScrollBar1_11.Minimum = 1
        Me.HScrollBar1_11.Name = "HScrollBar1_11"
        Me.HScrollBar1_11.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar1_11.TabIndex = 52
        Me.HScrollBar1_11.Value = 1
        '
        'TextBox1_11
        '
        Me.TextBox1_11.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1_11.Location = New System.Drawing.Point(275, 368)
        Me.TextBox1_11.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox1_11.Name = "TextBox1_11"
        Me.TextBox1_11.ReadOnly = True
        Me.TextBox1_11.Size = New System.Drawing.Size(65, 22)
        Me.TextBox1_11.TabIndex = 51
        Me.TextBox1_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label6
        '
        Me.Label6.AutoEllipsis = True
        Me.Label6.Location = New System.Drawing.Point(6, 372)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(261, 14)
        Me.Label6.TabIndex = 50
        Me.Label6.Tag = "31"
        Me.Label6.Text = "Intensità Led"
        '
        'HScrollBar1_10
        '
        Me.HScrollBar1_10.Location = New System.Drawing.Point(344, 334)
        Me.HScrollBar1_10.Maximum = 255
        Me.HScrollBar1_10.Name = "HScrollBar1_10"
        Me.HScrollBar1_10.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar1_10.TabIndex = 49
        '
        'TextBox1_10
        '
        Me.TextBox1_10.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1_10.Location = New System.Drawing.Point(275, 333)
        Me.TextBox1_10.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox1_10.Name = "TextBox1_10"
        Me.TextBox1_10.ReadOnly = True
        Me.TextBox1_10.Size = New System.Drawing.Size(65, 22)
        Me.TextBox1_10.TabIndex = 48
        Me.TextBox1_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1_10
        '
        Me.Label1_10.AutoEllipsis = True
        Me.Label1_10.Location = New System.Drawing.Point(6, 337)
        Me.Label1_10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1_10.Name = "Label1_10"
        Me.Label1_10.Size = New System.Drawing.Size(261, 14)
        Me.Label1_10.TabIndex = 47
        Me.Label1_10.Tag = "25"
        Me.Label1_10.Text = "Dose reintegro"
        '
        'HScrollBar1_9
        '
        Me.HScrollBar1_9.LargeChange = 5
        Me.HScrollBar1_9.Location = New System.Drawing.Point(344, 299)
        Me.HScrollBar1_9.Maximum = 20
        Me.HScrollBar1_9.Minimum = 1
        Me.HScrollBar1_9.Name = "HScrollBar1_9"
        Me.HScrollBar1_9.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar1_9.TabIndex = 46
        Me.HScrollBar1_9.Value = 1
        '
        'TextBox1_9
        '
        Me.TextBox1_9.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1_9.Location = New System.Drawing.Point(275, 298)
        Me.TextBox1_9.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox1_9.Name = "TextBox1_9"
        Me.TextBox1_9.ReadOnly = True
        Me.TextBox1_9.Size = New System.Drawing.Size(65, 22)
        Me.TextBox1_9.TabIndex = 45
        Me.TextBox1_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1_9
        '
        Me.Label1_9.AutoEllipsis = True
        Me.Label1_9.Location = New System.Drawing.Point(6, 302)
        Me.Label1_9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1_9.Name = "Label1_9"
        Me.Label1_9.Size = New System.Drawing.Size(261, 14)
        Me.Label1_9.TabIndex = 44
        Me.Label1_9.Tag = "24"
        Me.Label1_9.Text = "Ritardo tasti"
        '
        'HScrollBar1_8
        '
        Me.HScrollBar1_8.Location = New System.Drawing.Point(344, 264)
        Me.HScrollBar1_8.Maximum = 200
        Me.HScrollBar1_8.Minimum = 20
        Me.HScrollBar1_8.Name = "HScrollBar1_8"
        Me.HScrollBar1_8.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar1_8.TabIndex = 43
        Me.HScrollBar1_8.Value = 20
        '
        'TextBox1_8
        '
        Me.TextBox1_8.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1_8.Location = New System.Drawing.Point(275, 263)
        Me.TextBox1_8.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox1_8.Name = "TextBox1_8"
        Me.TextBox1_8.ReadOnly = True
        Me.TextBox1_8.Size = New System.Drawing.Size(65, 22)
        Me.TextBox1_8.TabIndex = 42
        Me.TextBox1_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1_8
        '
        Me.Label1_8.AutoEllipsis = True
        Me.Label1_8.Location = New System.Drawing.Point(6, 267)
        Me.Label1_8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1_8.Name = "Label1_8"
        Me.Label1_8.Size = New System.Drawing.Size(261, 14)
        Me.Label1_8.TabIndex = 41
        Me.Label1_8.Tag = "10"
        Me.Label1_8.Text = "Sonda livello 2"
        '
        'HScrollBar1_7
        '
        Me.HScrollBar1_7.Location = New System.Drawing.Point(344, 229)
        Me.HScrollBar1_7.Maximum = 200
        Me.HScrollBar1_7.Minimum = 20
        Me.HScrollBar1_7.Name = "HScrollBar1_7"
        Me.HScrollBar1_7.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar1_7.TabIndex = 40
        Me.HScrollBar1_7.Value = 20
        '
        'TextBox1_7
        '
        Me.TextBox1_7.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1_7.Location = New System.Drawing.Point(275, 228)
        Me.TextBox1_7.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox1_7.Name = "TextBox1_7"
        Me.TextBox1_7.ReadOnly = True
        Me.TextBox1_7.Size = New System.Drawing.Size(65, 22)
        Me.TextBox1_7.TabIndex = 39
        Me.TextBox1_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1_7
        '
        Me.Label1_7.AutoEllipsis = True
        Me.Label1_7.Location = New System.Drawing.Point(6, 232)
        Me.Label1_7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1_7.Name = "Label1_7"
        Me.Label1_7.Size = New System.Drawing.Size(261, 14)
        Me.Label1_7.TabIndex = 38
        Me.Label1_7.Tag = "9"
        Me.Label1_7.Text = "Sonda livello 1"
        '
        'HScrollBar1_6
        '
        Me.HScrollBar1_6.Location = New System.Drawing.Point(344, 194)
        Me.HScrollBar1_6.Maximum = 255
        Me.HScrollBar1_6.Name = "HScrollBar1_6"
        Me.HScrollBar1_6.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar1_6.TabIndex = 37
        '
        'TextBox1_6
        '
        Me.TextBox1_6.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1_6.Location = New System.Drawing.Point(275, 193)
        Me.TextBox1_6.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox1_6.Name = "TextBox1_6"
        Me.TextBox1_6.ReadOnly = True
        Me.TextBox1_6.Size = New System.Drawing.Size(65, 22)
        Me.TextBox1_6.TabIndex = 36
        Me.TextBox1_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1_6
        '
        Me.Label1_6.AutoEllipsis = True
        Me.Label1_6.Location = New System.Drawing.Point(6, 197)
        Me.Label1_6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1_6.Name = "Label1_6"
        Me.Label1_6.Size = New System.Drawing.Size(261, 14)
        Me.Label1_6.TabIndex = 35
        Me.Label1_6.Tag = "8"
        Me.Label1_6.Text = "Tempo lavaggio"
        '
        'HScrollBar1_5
        '
        Me.HScrollBar1_5.Location = New System.Drawing.Point(344, 159)
        Me.HScrollBar1_5.Maximum = 240
        Me.HScrollBar1_5.Minimum = 5
        Me.HScrollBar1_5.Name = "HScrollBar1_5"
        Me.HScrollBar1_5.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar1_5.TabIndex = 34
        Me.HScrollBar1_5.Value = 5
        '
        'TextBox1_5
        '
        Me.TextBox1_5.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1_5.Location = New System.Drawing.Point(275, 158)
        Me.TextBox1_5.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox1_5.Name = "TextBox1_5"
        Me.TextBox1_5.ReadOnly = True
        Me.TextBox1_5.Size = New System.Drawing.Size(65, 22)
        Me.TextBox1_5.TabIndex = 33
        Me.TextBox1_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1_5
        '
        Me.Label1_5.AutoEllipsis = True
        Me.Label1_5.Location = New System.Drawing.Point(6, 162)
        Me.Label1_5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1_5.Name = "Label1_5"
        Me.Label1_5.Size = New System.Drawing.Size(261, 14)
        Me.Label1_5.TabIndex = 32
        Me.Label1_5.Tag = "7"
        Me.Label1_5.Text = "Timeout carico"
        '
        'HScrollBar1_4
        '
        Me.HScrollBar1_4.Location = New System.Drawing.Point(344, 124)
        Me.HScrollBar1_4.Maximum = 90
        Me.HScrollBar1_4.Name = "HScrollBar1_4"
        Me.HScrollBar1_4.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar1_4.TabIndex = 31
        '
        'TextBox1_4
        '
        Me.TextBox1_4.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1_4.Location = New System.Drawing.Point(275, 123)
        Me.TextBox1_4.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox1_4.Name = "TextBox1_4"
        Me.TextBox1_4.ReadOnly = True
        Me.TextBox1_4.Size = New System.Drawing.Size(65, 22)
        Me.TextBox1_4.TabIndex = 30
        Me.TextBox1_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1_4
        '
        Me.Label1_4.AutoEllipsis = True
        Me.Label1_4.Location = New System.Drawing.Point(6, 127)
        Me.Label1_4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1_4.Name = "Label1_4"
        Me.Label1_4.Size = New System.Drawing.Size(261, 14)
        Me.Label1_4.TabIndex = 29
        Me.Label1_4.Tag = "6"
        Me.Label1_4.Text = "Timeout pompa"
        '
        'HScrollBar1_3
        '
        Me.HScrollBar1_3.Location = New System.Drawing.Point(344, 89)
        Me.HScrollBar1_3.Maximum = 255
        Me.HScrollBar1_3.Name = "HScrollBar1_3"
        Me.HScrollBar1_3.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar1_3.TabIndex = 28
        '
        'TextBox1_3
        '
        Me.TextBox1_3.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1_3.Location = New System.Drawing.Point(275, 88)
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
        Me.Label1_3.Location = New System.Drawing.Point(6, 92)
        Me.Label1_3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1_3.Name = "Label1_3"
        Me.Label1_3.Size = New System.Drawing.Size(261, 14)
        Me.Label1_3.TabIndex = 26
        Me.Label1_3.Tag = "5"
        Me.Label1_3.Text = "Timeout gruppo"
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
        Me.ClientSize = New System.Drawing.Size(494, 496)
        Me.Controls.Add(Me.Slabel0)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Slabel1)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "FrmTempi"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = "1"
        Me.Text = "Tempi"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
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
    Private WithEvents HScrollBar1_8 As System.Windows.Forms.HScrollBar
    Private WithEvents TextBox1_8 As System.Windows.Forms.TextBox
    Friend WithEvents Label1_8 As System.Windows.Forms.Label
    Private WithEvents HScrollBar1_7 As System.Windows.Forms.HScrollBar
    Private WithEvents TextBox1_7 As System.Windows.Forms.TextBox
    Friend WithEvents Label1_7 As System.Windows.Forms.Label
    Private WithEvents HScrollBar1_3 As System.Windows.Forms.HScrollBar
    Private WithEvents TextBox1_3 As System.Windows.Forms.TextBox
    Friend WithEvents Label1_3 As System.Windows.Forms.Label
    Private WithEvents HScrollBar1_9 As System.Windows.Forms.HScrollBar
    Private WithEvents TextBox1_9 As System.Windows.Forms.TextBox
    Friend WithEvents Label1_9 As System.Windows.Forms.Label
    Private WithEvents HScrollBar1_10 As System.Windows.Forms.HScrollBar
    Private WithEvents TextBox1_10 As System.Windows.Forms.TextBox
    Friend WithEvents Label1_10 As System.Windows.Forms.Label
    Friend WithEvents HScrollBar2_13 As System.Windows.Forms.HScrollBar
    Friend WithEvents TextBox2_13 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents HScrollBar2_12 As System.Windows.Forms.HScrollBar
    Friend WithEvents TextBox2_12 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents HScrollBar2_14 As System.Windows.Forms.HScrollBar
    Friend WithEvents TextBox2_14 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents HScrollBar2_15 As System.Windows.Forms.HScrollBar
    Friend WithEvents TextBox2_15 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents HScrollBar2_16 As System.Windows.Forms.HScrollBar
    Friend WithEvents TextBox2_16 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Private WithEvents HScrollBar1_11 As System.Windows.Forms.HScrollBar
    Private WithEvents TextBox1_11 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
End Class
