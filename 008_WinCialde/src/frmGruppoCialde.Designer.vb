<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGruppoCialde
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmGruppoCialde))
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Slabel0 = New System.Windows.Forms.Label
        Me.Slabel1 = New System.Windows.Forms.Label
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.TextBox6_11 = New System.Windows.Forms.TextBox
        Me.HScrollBar6_11 = New System.Windows.Forms.HScrollBar
        Me.TextBox6_10 = New System.Windows.Forms.TextBox
        Me.HScrollBar6_10 = New System.Windows.Forms.HScrollBar
        Me.TextBox6_9 = New System.Windows.Forms.TextBox
        Me.HScrollBar6_9 = New System.Windows.Forms.HScrollBar
        Me.TextBox6_8 = New System.Windows.Forms.TextBox
        Me.HScrollBar6_8 = New System.Windows.Forms.HScrollBar
        Me.TextBox6_7 = New System.Windows.Forms.TextBox
        Me.TextBox6_6 = New System.Windows.Forms.TextBox
        Me.TextBox6_5 = New System.Windows.Forms.TextBox
        Me.TextBox6_4 = New System.Windows.Forms.TextBox
        Me.TextBox6_3 = New System.Windows.Forms.TextBox
        Me.TextBox6_2 = New System.Windows.Forms.TextBox
        Me.TextBox6_1 = New System.Windows.Forms.TextBox
        Me.TextBox6_0 = New System.Windows.Forms.TextBox
        Me.HScrollBar6_7 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar6_6 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar6_5 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar6_4 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar6_3 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar6_2 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar6_1 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar6_0 = New System.Windows.Forms.HScrollBar
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.HScrollBar8 = New System.Windows.Forms.HScrollBar
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.HScrollBar7 = New System.Windows.Forms.HScrollBar
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.HScrollBar6 = New System.Windows.Forms.HScrollBar
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.HScrollBar5 = New System.Windows.Forms.HScrollBar
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.HScrollBar4 = New System.Windows.Forms.HScrollBar
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.HScrollBar3 = New System.Windows.Forms.HScrollBar
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.HScrollBar2 = New System.Windows.Forms.HScrollBar
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.HScrollBar1 = New System.Windows.Forms.HScrollBar
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.HScrollBar0 = New System.Windows.Forms.HScrollBar
        Me.TextBox0 = New System.Windows.Forms.TextBox
        Me.Label0 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.HScrollBarH11 = New System.Windows.Forms.HScrollBar
        Me.TextBoxT11 = New System.Windows.Forms.TextBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.HScrollBarH10 = New System.Windows.Forms.HScrollBar
        Me.TextBoxT10 = New System.Windows.Forms.TextBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.HScrollBarH12 = New System.Windows.Forms.HScrollBar
        Me.TextBoxT12 = New System.Windows.Forms.TextBox
        Me.Label33 = New System.Windows.Forms.Label
        Me.HScrollBarH8 = New System.Windows.Forms.HScrollBar
        Me.TextBoxT8 = New System.Windows.Forms.TextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.HScrollBarH7 = New System.Windows.Forms.HScrollBar
        Me.TextBoxT7 = New System.Windows.Forms.TextBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.HScrollBarH6 = New System.Windows.Forms.HScrollBar
        Me.TextBoxT6 = New System.Windows.Forms.TextBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.HScrollBarH5 = New System.Windows.Forms.HScrollBar
        Me.TextBoxT5 = New System.Windows.Forms.TextBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.HScrollBarH4 = New System.Windows.Forms.HScrollBar
        Me.TextBoxT4 = New System.Windows.Forms.TextBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.HScrollBarH3 = New System.Windows.Forms.HScrollBar
        Me.TextBoxT3 = New System.Windows.Forms.TextBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.HScrollBarH2 = New System.Windows.Forms.HScrollBar
        Me.TextBoxT2 = New System.Windows.Forms.TextBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.HScrollBarH1 = New System.Windows.Forms.HScrollBar
        Me.TextBoxT1 = New System.Windows.Forms.TextBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.HScrollBarH9 = New System.Windows.Forms.HScrollBar
        Me.TextBoxT9 = New System.Windows.Forms.TextBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.HScrollBar7Q = New System.Windows.Forms.HScrollBar
        Me.TextBox7Q = New System.Windows.Forms.TextBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.LabelSi = New System.Windows.Forms.Label
        Me.LabelNo = New System.Windows.Forms.Label
        Me.AxiSwitchToggleX1_0 = New AxisDigitalLibrary.AxiSwitchToggleX
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.AxiSwitchToggleX1_0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'Slabel0
        '
        Me.Slabel0.BackColor = System.Drawing.Color.Red
        Me.Slabel0.Location = New System.Drawing.Point(232, -8)
        Me.Slabel0.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Slabel0.Name = "Slabel0"
        Me.Slabel0.Size = New System.Drawing.Size(23, 17)
        Me.Slabel0.TabIndex = 23
        Me.Slabel0.Visible = False
        '
        'Slabel1
        '
        Me.Slabel1.BackColor = System.Drawing.Color.Red
        Me.Slabel1.Location = New System.Drawing.Point(260, -8)
        Me.Slabel1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Slabel1.Name = "Slabel1"
        Me.Slabel1.Size = New System.Drawing.Size(20, 17)
        Me.Slabel1.TabIndex = 24
        Me.Slabel1.Visible = False
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Label17)
        Me.GroupBox6.Controls.Add(Me.Label16)
        Me.GroupBox6.Controls.Add(Me.Label15)
        Me.GroupBox6.Controls.Add(Me.Label14)
        Me.GroupBox6.Controls.Add(Me.Label5)
        Me.GroupBox6.Controls.Add(Me.Label6)
        Me.GroupBox6.Controls.Add(Me.Label7)
        Me.GroupBox6.Controls.Add(Me.Label8)
        Me.GroupBox6.Controls.Add(Me.Label11)
        Me.GroupBox6.Controls.Add(Me.Label12)
        Me.GroupBox6.Controls.Add(Me.Label13)
        Me.GroupBox6.Controls.Add(Me.Label4)
        Me.GroupBox6.Controls.Add(Me.TextBox6_11)
        Me.GroupBox6.Controls.Add(Me.HScrollBar6_11)
        Me.GroupBox6.Controls.Add(Me.TextBox6_10)
        Me.GroupBox6.Controls.Add(Me.HScrollBar6_10)
        Me.GroupBox6.Controls.Add(Me.TextBox6_9)
        Me.GroupBox6.Controls.Add(Me.HScrollBar6_9)
        Me.GroupBox6.Controls.Add(Me.TextBox6_8)
        Me.GroupBox6.Controls.Add(Me.HScrollBar6_8)
        Me.GroupBox6.Controls.Add(Me.TextBox6_7)
        Me.GroupBox6.Controls.Add(Me.TextBox6_6)
        Me.GroupBox6.Controls.Add(Me.TextBox6_5)
        Me.GroupBox6.Controls.Add(Me.TextBox6_4)
        Me.GroupBox6.Controls.Add(Me.TextBox6_3)
        Me.GroupBox6.Controls.Add(Me.TextBox6_2)
        Me.GroupBox6.Controls.Add(Me.TextBox6_1)
        Me.GroupBox6.Controls.Add(Me.TextBox6_0)
        Me.GroupBox6.Controls.Add(Me.HScrollBar6_7)
        Me.GroupBox6.Controls.Add(Me.HScrollBar6_6)
        Me.GroupBox6.Controls.Add(Me.HScrollBar6_5)
        Me.GroupBox6.Controls.Add(Me.HScrollBar6_4)
        Me.GroupBox6.Controls.Add(Me.HScrollBar6_3)
        Me.GroupBox6.Controls.Add(Me.HScrollBar6_2)
        Me.GroupBox6.Controls.Add(Me.HScrollBar6_1)
        Me.GroupBox6.Controls.Add(Me.HScrollBar6_0)
        Me.GroupBox6.Enabled = False
        Me.GroupBox6.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox6.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Padding = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.GroupBox6.Size = New System.Drawing.Size(354, 160)
        Me.GroupBox6.TabIndex = 227
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Tubo X -Cialda"
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label17.Location = New System.Drawing.Point(194, 136)
        Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(25, 13)
        Me.Label17.TabIndex = 221
        Me.Label17.Text = "12"
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label16.Location = New System.Drawing.Point(194, 114)
        Me.Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(25, 13)
        Me.Label16.TabIndex = 220
        Me.Label16.Text = "11"
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label15.Location = New System.Drawing.Point(194, 92)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(25, 13)
        Me.Label15.TabIndex = 219
        Me.Label15.Text = "10"
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label14.Location = New System.Drawing.Point(195, 69)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(13, 13)
        Me.Label14.TabIndex = 218
        Me.Label14.Text = "9"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label5.Location = New System.Drawing.Point(194, 47)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(13, 13)
        Me.Label5.TabIndex = 217
        Me.Label5.Text = "8"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label6.Location = New System.Drawing.Point(194, 24)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(13, 13)
        Me.Label6.TabIndex = 216
        Me.Label6.Text = "7"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label7.Location = New System.Drawing.Point(8, 136)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(13, 13)
        Me.Label7.TabIndex = 215
        Me.Label7.Text = "6"
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label8.Location = New System.Drawing.Point(8, 114)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(13, 13)
        Me.Label8.TabIndex = 214
        Me.Label8.Text = "5"
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label11.Location = New System.Drawing.Point(8, 92)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(13, 13)
        Me.Label11.TabIndex = 213
        Me.Label11.Text = "4"
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label12.Location = New System.Drawing.Point(8, 69)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(13, 13)
        Me.Label12.TabIndex = 212
        Me.Label12.Text = "3"
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label13.Location = New System.Drawing.Point(8, 47)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(13, 13)
        Me.Label13.TabIndex = 211
        Me.Label13.Text = "2"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label4.Location = New System.Drawing.Point(8, 24)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(13, 13)
        Me.Label4.TabIndex = 210
        Me.Label4.Text = "1"
        '
        'TextBox6_11
        '
        Me.TextBox6_11.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox6_11.Location = New System.Drawing.Point(284, 131)
        Me.TextBox6_11.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox6_11.Name = "TextBox6_11"
        Me.TextBox6_11.ReadOnly = True
        Me.TextBox6_11.Size = New System.Drawing.Size(51, 20)
        Me.TextBox6_11.TabIndex = 209
        Me.TextBox6_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HScrollBar6_11
        '
        Me.HScrollBar6_11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar6_11.LargeChange = 1
        Me.HScrollBar6_11.Location = New System.Drawing.Point(224, 130)
        Me.HScrollBar6_11.Name = "HScrollBar6_11"
        Me.HScrollBar6_11.Size = New System.Drawing.Size(55, 21)
        Me.HScrollBar6_11.TabIndex = 208
        '
        'TextBox6_10
        '
        Me.TextBox6_10.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox6_10.Location = New System.Drawing.Point(284, 109)
        Me.TextBox6_10.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox6_10.Name = "TextBox6_10"
        Me.TextBox6_10.ReadOnly = True
        Me.TextBox6_10.Size = New System.Drawing.Size(51, 20)
        Me.TextBox6_10.TabIndex = 207
        Me.TextBox6_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HScrollBar6_10
        '
        Me.HScrollBar6_10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar6_10.LargeChange = 1
        Me.HScrollBar6_10.Location = New System.Drawing.Point(224, 108)
        Me.HScrollBar6_10.Name = "HScrollBar6_10"
        Me.HScrollBar6_10.Size = New System.Drawing.Size(55, 21)
        Me.HScrollBar6_10.TabIndex = 206
        '
        'TextBox6_9
        '
        Me.TextBox6_9.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox6_9.Location = New System.Drawing.Point(284, 87)
        Me.TextBox6_9.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox6_9.Name = "TextBox6_9"
        Me.TextBox6_9.ReadOnly = True
        Me.TextBox6_9.Size = New System.Drawing.Size(51, 20)
        Me.TextBox6_9.TabIndex = 205
        Me.TextBox6_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HScrollBar6_9
        '
        Me.HScrollBar6_9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar6_9.LargeChange = 1
        Me.HScrollBar6_9.Location = New System.Drawing.Point(224, 86)
        Me.HScrollBar6_9.Name = "HScrollBar6_9"
        Me.HScrollBar6_9.Size = New System.Drawing.Size(55, 21)
        Me.HScrollBar6_9.TabIndex = 204
        '
        'TextBox6_8
        '
        Me.TextBox6_8.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox6_8.Location = New System.Drawing.Point(284, 65)
        Me.TextBox6_8.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox6_8.Name = "TextBox6_8"
        Me.TextBox6_8.ReadOnly = True
        Me.TextBox6_8.Size = New System.Drawing.Size(51, 20)
        Me.TextBox6_8.TabIndex = 203
        Me.TextBox6_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HScrollBar6_8
        '
        Me.HScrollBar6_8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar6_8.LargeChange = 1
        Me.HScrollBar6_8.Location = New System.Drawing.Point(224, 63)
        Me.HScrollBar6_8.Name = "HScrollBar6_8"
        Me.HScrollBar6_8.Size = New System.Drawing.Size(55, 21)
        Me.HScrollBar6_8.TabIndex = 202
        '
        'TextBox6_7
        '
        Me.TextBox6_7.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox6_7.Location = New System.Drawing.Point(284, 43)
        Me.TextBox6_7.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox6_7.Name = "TextBox6_7"
        Me.TextBox6_7.ReadOnly = True
        Me.TextBox6_7.Size = New System.Drawing.Size(51, 20)
        Me.TextBox6_7.TabIndex = 201
        Me.TextBox6_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox6_6
        '
        Me.TextBox6_6.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox6_6.Location = New System.Drawing.Point(284, 21)
        Me.TextBox6_6.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox6_6.Name = "TextBox6_6"
        Me.TextBox6_6.ReadOnly = True
        Me.TextBox6_6.Size = New System.Drawing.Size(51, 20)
        Me.TextBox6_6.TabIndex = 200
        Me.TextBox6_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox6_5
        '
        Me.TextBox6_5.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox6_5.Location = New System.Drawing.Point(99, 131)
        Me.TextBox6_5.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox6_5.Name = "TextBox6_5"
        Me.TextBox6_5.ReadOnly = True
        Me.TextBox6_5.Size = New System.Drawing.Size(51, 20)
        Me.TextBox6_5.TabIndex = 199
        Me.TextBox6_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox6_4
        '
        Me.TextBox6_4.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox6_4.Location = New System.Drawing.Point(99, 109)
        Me.TextBox6_4.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox6_4.Name = "TextBox6_4"
        Me.TextBox6_4.ReadOnly = True
        Me.TextBox6_4.Size = New System.Drawing.Size(51, 20)
        Me.TextBox6_4.TabIndex = 198
        Me.TextBox6_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox6_3
        '
        Me.TextBox6_3.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox6_3.Location = New System.Drawing.Point(99, 87)
        Me.TextBox6_3.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox6_3.Name = "TextBox6_3"
        Me.TextBox6_3.ReadOnly = True
        Me.TextBox6_3.Size = New System.Drawing.Size(51, 20)
        Me.TextBox6_3.TabIndex = 197
        Me.TextBox6_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox6_2
        '
        Me.TextBox6_2.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox6_2.Location = New System.Drawing.Point(99, 65)
        Me.TextBox6_2.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox6_2.Name = "TextBox6_2"
        Me.TextBox6_2.ReadOnly = True
        Me.TextBox6_2.Size = New System.Drawing.Size(51, 20)
        Me.TextBox6_2.TabIndex = 196
        Me.TextBox6_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox6_1
        '
        Me.TextBox6_1.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox6_1.Location = New System.Drawing.Point(99, 43)
        Me.TextBox6_1.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox6_1.Name = "TextBox6_1"
        Me.TextBox6_1.ReadOnly = True
        Me.TextBox6_1.Size = New System.Drawing.Size(51, 20)
        Me.TextBox6_1.TabIndex = 195
        Me.TextBox6_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox6_0
        '
        Me.TextBox6_0.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox6_0.Location = New System.Drawing.Point(99, 21)
        Me.TextBox6_0.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox6_0.Name = "TextBox6_0"
        Me.TextBox6_0.ReadOnly = True
        Me.TextBox6_0.Size = New System.Drawing.Size(51, 20)
        Me.TextBox6_0.TabIndex = 194
        Me.TextBox6_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HScrollBar6_7
        '
        Me.HScrollBar6_7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar6_7.LargeChange = 1
        Me.HScrollBar6_7.Location = New System.Drawing.Point(224, 41)
        Me.HScrollBar6_7.Name = "HScrollBar6_7"
        Me.HScrollBar6_7.Size = New System.Drawing.Size(55, 21)
        Me.HScrollBar6_7.TabIndex = 193
        '
        'HScrollBar6_6
        '
        Me.HScrollBar6_6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar6_6.LargeChange = 1
        Me.HScrollBar6_6.Location = New System.Drawing.Point(224, 18)
        Me.HScrollBar6_6.Name = "HScrollBar6_6"
        Me.HScrollBar6_6.Size = New System.Drawing.Size(55, 21)
        Me.HScrollBar6_6.TabIndex = 192
        '
        'HScrollBar6_5
        '
        Me.HScrollBar6_5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar6_5.LargeChange = 1
        Me.HScrollBar6_5.Location = New System.Drawing.Point(38, 130)
        Me.HScrollBar6_5.Name = "HScrollBar6_5"
        Me.HScrollBar6_5.Size = New System.Drawing.Size(55, 21)
        Me.HScrollBar6_5.TabIndex = 191
        '
        'HScrollBar6_4
        '
        Me.HScrollBar6_4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar6_4.LargeChange = 1
        Me.HScrollBar6_4.Location = New System.Drawing.Point(38, 108)
        Me.HScrollBar6_4.Name = "HScrollBar6_4"
        Me.HScrollBar6_4.Size = New System.Drawing.Size(55, 21)
        Me.HScrollBar6_4.TabIndex = 180
        '
        'HScrollBar6_3
        '
        Me.HScrollBar6_3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar6_3.LargeChange = 1
        Me.HScrollBar6_3.Location = New System.Drawing.Point(38, 86)
        Me.HScrollBar6_3.Name = "HScrollBar6_3"
        Me.HScrollBar6_3.Size = New System.Drawing.Size(55, 21)
        Me.HScrollBar6_3.TabIndex = 190
        '
        'HScrollBar6_2
        '
        Me.HScrollBar6_2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar6_2.LargeChange = 1
        Me.HScrollBar6_2.Location = New System.Drawing.Point(39, 63)
        Me.HScrollBar6_2.Name = "HScrollBar6_2"
        Me.HScrollBar6_2.Size = New System.Drawing.Size(55, 21)
        Me.HScrollBar6_2.TabIndex = 189
        '
        'HScrollBar6_1
        '
        Me.HScrollBar6_1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar6_1.LargeChange = 1
        Me.HScrollBar6_1.Location = New System.Drawing.Point(38, 41)
        Me.HScrollBar6_1.Name = "HScrollBar6_1"
        Me.HScrollBar6_1.Size = New System.Drawing.Size(55, 21)
        Me.HScrollBar6_1.TabIndex = 188
        '
        'HScrollBar6_0
        '
        Me.HScrollBar6_0.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar6_0.LargeChange = 1
        Me.HScrollBar6_0.Location = New System.Drawing.Point(39, 18)
        Me.HScrollBar6_0.Name = "HScrollBar6_0"
        Me.HScrollBar6_0.Size = New System.Drawing.Size(55, 21)
        Me.HScrollBar6_0.TabIndex = 187
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.HScrollBar8)
        Me.GroupBox1.Controls.Add(Me.TextBox8)
        Me.GroupBox1.Controls.Add(Me.Label20)
        Me.GroupBox1.Controls.Add(Me.HScrollBar7)
        Me.GroupBox1.Controls.Add(Me.TextBox7)
        Me.GroupBox1.Controls.Add(Me.Label21)
        Me.GroupBox1.Controls.Add(Me.HScrollBar6)
        Me.GroupBox1.Controls.Add(Me.TextBox6)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.HScrollBar5)
        Me.GroupBox1.Controls.Add(Me.TextBox5)
        Me.GroupBox1.Controls.Add(Me.Label18)
        Me.GroupBox1.Controls.Add(Me.HScrollBar4)
        Me.GroupBox1.Controls.Add(Me.TextBox4)
        Me.GroupBox1.Controls.Add(Me.Label19)
        Me.GroupBox1.Controls.Add(Me.HScrollBar3)
        Me.GroupBox1.Controls.Add(Me.TextBox3)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.HScrollBar2)
        Me.GroupBox1.Controls.Add(Me.TextBox2)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1)
        Me.GroupBox1.Controls.Add(Me.TextBox1)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.HScrollBar0)
        Me.GroupBox1.Controls.Add(Me.TextBox0)
        Me.GroupBox1.Controls.Add(Me.Label0)
        Me.GroupBox1.Enabled = False
        Me.GroupBox1.Location = New System.Drawing.Point(12, 239)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(355, 260)
        Me.GroupBox1.TabIndex = 228
        Me.GroupBox1.TabStop = False
        '
        'HScrollBar8
        '
        Me.HScrollBar8.LargeChange = 1
        Me.HScrollBar8.Location = New System.Drawing.Point(272, 202)
        Me.HScrollBar8.Maximum = 255
        Me.HScrollBar8.Name = "HScrollBar8"
        Me.HScrollBar8.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar8.TabIndex = 278
        '
        'TextBox8
        '
        Me.TextBox8.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox8.Location = New System.Drawing.Point(203, 203)
        Me.TextBox8.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.ReadOnly = True
        Me.TextBox8.Size = New System.Drawing.Size(65, 20)
        Me.TextBox8.TabIndex = 277
        Me.TextBox8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(18, 206)
        Me.Label20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(138, 13)
        Me.Label20.TabIndex = 276
        Me.Label20.Text = "Divisore gestione resistenza"
        '
        'HScrollBar7
        '
        Me.HScrollBar7.LargeChange = 1
        Me.HScrollBar7.Location = New System.Drawing.Point(272, 176)
        Me.HScrollBar7.Maximum = 255
        Me.HScrollBar7.Name = "HScrollBar7"
        Me.HScrollBar7.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar7.TabIndex = 275
        '
        'TextBox7
        '
        Me.TextBox7.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox7.Location = New System.Drawing.Point(203, 177)
        Me.TextBox7.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.ReadOnly = True
        Me.TextBox7.Size = New System.Drawing.Size(65, 20)
        Me.TextBox7.TabIndex = 274
        Me.TextBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(18, 180)
        Me.Label21.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(136, 13)
        Me.Label21.TabIndex = 273
        Me.Label21.Text = "Periodo gestione resistenza"
        '
        'HScrollBar6
        '
        Me.HScrollBar6.LargeChange = 1
        Me.HScrollBar6.Location = New System.Drawing.Point(272, 150)
        Me.HScrollBar6.Maximum = 255
        Me.HScrollBar6.Name = "HScrollBar6"
        Me.HScrollBar6.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar6.TabIndex = 272
        '
        'TextBox6
        '
        Me.TextBox6.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox6.Location = New System.Drawing.Point(203, 151)
        Me.TextBox6.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.ReadOnly = True
        Me.TextBox6.Size = New System.Drawing.Size(65, 20)
        Me.TextBox6.TabIndex = 271
        Me.TextBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(18, 154)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(91, 13)
        Me.Label10.TabIndex = 270
        Me.Label10.Text = "Delta temperatura"
        '
        'HScrollBar5
        '
        Me.HScrollBar5.LargeChange = 1
        Me.HScrollBar5.Location = New System.Drawing.Point(272, 124)
        Me.HScrollBar5.Maximum = 255
        Me.HScrollBar5.Name = "HScrollBar5"
        Me.HScrollBar5.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar5.TabIndex = 269
        '
        'TextBox5
        '
        Me.TextBox5.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox5.Location = New System.Drawing.Point(203, 125)
        Me.TextBox5.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.ReadOnly = True
        Me.TextBox5.Size = New System.Drawing.Size(65, 20)
        Me.TextBox5.TabIndex = 268
        Me.TextBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(18, 128)
        Me.Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(161, 13)
        Me.Label18.TabIndex = 267
        Me.Label18.Text = "Tempo pausa attivazione pompa"
        '
        'HScrollBar4
        '
        Me.HScrollBar4.LargeChange = 1
        Me.HScrollBar4.Location = New System.Drawing.Point(272, 98)
        Me.HScrollBar4.Maximum = 255
        Me.HScrollBar4.Name = "HScrollBar4"
        Me.HScrollBar4.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar4.TabIndex = 266
        '
        'TextBox4
        '
        Me.TextBox4.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox4.Location = New System.Drawing.Point(203, 99)
        Me.TextBox4.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.ReadOnly = True
        Me.TextBox4.Size = New System.Drawing.Size(65, 20)
        Me.TextBox4.TabIndex = 265
        Me.TextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(18, 102)
        Me.Label19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(150, 13)
        Me.Label19.TabIndex = 264
        Me.Label19.Text = "Tempo pausa dopo inversione"
        '
        'HScrollBar3
        '
        Me.HScrollBar3.LargeChange = 1
        Me.HScrollBar3.Location = New System.Drawing.Point(272, 72)
        Me.HScrollBar3.Maximum = 255
        Me.HScrollBar3.Name = "HScrollBar3"
        Me.HScrollBar3.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar3.TabIndex = 263
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox3.Location = New System.Drawing.Point(203, 73)
        Me.TextBox3.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.Size = New System.Drawing.Size(65, 20)
        Me.TextBox3.TabIndex = 262
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(18, 76)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(116, 13)
        Me.Label9.TabIndex = 261
        Me.Label9.Text = "Ev. Down dopo pompa"
        '
        'HScrollBar2
        '
        Me.HScrollBar2.LargeChange = 1
        Me.HScrollBar2.Location = New System.Drawing.Point(272, 46)
        Me.HScrollBar2.Maximum = 255
        Me.HScrollBar2.Name = "HScrollBar2"
        Me.HScrollBar2.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar2.TabIndex = 260
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox2.Location = New System.Drawing.Point(203, 47)
        Me.TextBox2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(65, 20)
        Me.TextBox2.TabIndex = 259
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(18, 50)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(169, 13)
        Me.Label2.TabIndex = 258
        Me.Label2.Text = "Tempo pausa prima dell'inversione"
        '
        'HScrollBar1
        '
        Me.HScrollBar1.LargeChange = 1
        Me.HScrollBar1.Location = New System.Drawing.Point(272, 20)
        Me.HScrollBar1.Maximum = 255
        Me.HScrollBar1.Name = "HScrollBar1"
        Me.HScrollBar1.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar1.TabIndex = 257
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1.Location = New System.Drawing.Point(203, 21)
        Me.TextBox1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(65, 20)
        Me.TextBox1.TabIndex = 256
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(18, 24)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(120, 13)
        Me.Label1.TabIndex = 255
        Me.Label1.Text = "Tempo inversione piatto"
        '
        'HScrollBar0
        '
        Me.HScrollBar0.LargeChange = 1
        Me.HScrollBar0.Location = New System.Drawing.Point(272, 229)
        Me.HScrollBar0.Maximum = 255
        Me.HScrollBar0.Name = "HScrollBar0"
        Me.HScrollBar0.Size = New System.Drawing.Size(65, 21)
        Me.HScrollBar0.TabIndex = 254
        '
        'TextBox0
        '
        Me.TextBox0.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox0.Location = New System.Drawing.Point(203, 229)
        Me.TextBox0.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox0.Name = "TextBox0"
        Me.TextBox0.ReadOnly = True
        Me.TextBox0.Size = New System.Drawing.Size(65, 20)
        Me.TextBox0.TabIndex = 253
        Me.TextBox0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label0
        '
        Me.Label0.AutoSize = True
        Me.Label0.Location = New System.Drawing.Point(18, 232)
        Me.Label0.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label0.Name = "Label0"
        Me.Label0.Size = New System.Drawing.Size(78, 13)
        Me.Label0.TabIndex = 252
        Me.Label0.Text = "Ev. Pistone Up"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.HScrollBarH11)
        Me.GroupBox2.Controls.Add(Me.TextBoxT11)
        Me.GroupBox2.Controls.Add(Me.Label31)
        Me.GroupBox2.Controls.Add(Me.HScrollBarH10)
        Me.GroupBox2.Controls.Add(Me.TextBoxT10)
        Me.GroupBox2.Controls.Add(Me.Label32)
        Me.GroupBox2.Controls.Add(Me.HScrollBarH12)
        Me.GroupBox2.Controls.Add(Me.TextBoxT12)
        Me.GroupBox2.Controls.Add(Me.Label33)
        Me.GroupBox2.Controls.Add(Me.HScrollBarH8)
        Me.GroupBox2.Controls.Add(Me.TextBoxT8)
        Me.GroupBox2.Controls.Add(Me.Label22)
        Me.GroupBox2.Controls.Add(Me.HScrollBarH7)
        Me.GroupBox2.Controls.Add(Me.TextBoxT7)
        Me.GroupBox2.Controls.Add(Me.Label23)
        Me.GroupBox2.Controls.Add(Me.HScrollBarH6)
        Me.GroupBox2.Controls.Add(Me.TextBoxT6)
        Me.GroupBox2.Controls.Add(Me.Label24)
        Me.GroupBox2.Controls.Add(Me.HScrollBarH5)
        Me.GroupBox2.Controls.Add(Me.TextBoxT5)
        Me.GroupBox2.Controls.Add(Me.Label25)
        Me.GroupBox2.Controls.Add(Me.HScrollBarH4)
        Me.GroupBox2.Controls.Add(Me.TextBoxT4)
        Me.GroupBox2.Controls.Add(Me.Label26)
        Me.GroupBox2.Controls.Add(Me.HScrollBarH3)
        Me.GroupBox2.Controls.Add(Me.TextBoxT3)
        Me.GroupBox2.Controls.Add(Me.Label27)
        Me.GroupBox2.Controls.Add(Me.HScrollBarH2)
        Me.GroupBox2.Controls.Add(Me.TextBoxT2)
        Me.GroupBox2.Controls.Add(Me.Label28)
        Me.GroupBox2.Controls.Add(Me.HScrollBarH1)
        Me.GroupBox2.Controls.Add(Me.TextBoxT1)
        Me.GroupBox2.Controls.Add(Me.Label29)
        Me.GroupBox2.Controls.Add(Me.HScrollBarH9)
        Me.GroupBox2.Controls.Add(Me.TextBoxT9)
        Me.GroupBox2.Controls.Add(Me.Label30)
        Me.GroupBox2.Enabled = False
        Me.GroupBox2.Location = New System.Drawing.Point(383, 12)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(255, 487)
        Me.GroupBox2.TabIndex = 229
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Encoder"
        '
        'HScrollBarH11
        '
        Me.HScrollBarH11.LargeChange = 1
        Me.HScrollBarH11.Location = New System.Drawing.Point(152, 405)
        Me.HScrollBarH11.Maximum = 32767
        Me.HScrollBarH11.Minimum = -32768
        Me.HScrollBarH11.Name = "HScrollBarH11"
        Me.HScrollBarH11.Size = New System.Drawing.Size(90, 22)
        Me.HScrollBarH11.TabIndex = 287
        '
        'TextBoxT11
        '
        Me.TextBoxT11.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxT11.Location = New System.Drawing.Point(83, 405)
        Me.TextBoxT11.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBoxT11.Name = "TextBoxT11"
        Me.TextBoxT11.ReadOnly = True
        Me.TextBoxT11.Size = New System.Drawing.Size(65, 20)
        Me.TextBoxT11.TabIndex = 286
        Me.TextBoxT11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(14, 410)
        Me.Label31.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(47, 13)
        Me.Label31.TabIndex = 11
        Me.Label31.Text = "Tubo 11"
        '
        'HScrollBarH10
        '
        Me.HScrollBarH10.LargeChange = 1
        Me.HScrollBarH10.Location = New System.Drawing.Point(152, 368)
        Me.HScrollBarH10.Maximum = 32767
        Me.HScrollBarH10.Minimum = -32768
        Me.HScrollBarH10.Name = "HScrollBarH10"
        Me.HScrollBarH10.Size = New System.Drawing.Size(90, 22)
        Me.HScrollBarH10.TabIndex = 284
        '
        'TextBoxT10
        '
        Me.TextBoxT10.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxT10.Location = New System.Drawing.Point(83, 368)
        Me.TextBoxT10.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBoxT10.Name = "TextBoxT10"
        Me.TextBoxT10.ReadOnly = True
        Me.TextBoxT10.Size = New System.Drawing.Size(65, 20)
        Me.TextBoxT10.TabIndex = 283
        Me.TextBoxT10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(14, 373)
        Me.Label32.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(47, 13)
        Me.Label32.TabIndex = 10
        Me.Label32.Text = "Tubo 10"
        '
        'HScrollBarH12
        '
        Me.HScrollBarH12.LargeChange = 1
        Me.HScrollBarH12.Location = New System.Drawing.Point(152, 440)
        Me.HScrollBarH12.Maximum = 32767
        Me.HScrollBarH12.Minimum = -32768
        Me.HScrollBarH12.Name = "HScrollBarH12"
        Me.HScrollBarH12.Size = New System.Drawing.Size(90, 22)
        Me.HScrollBarH12.TabIndex = 281
        '
        'TextBoxT12
        '
        Me.TextBoxT12.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxT12.Location = New System.Drawing.Point(83, 442)
        Me.TextBoxT12.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBoxT12.Name = "TextBoxT12"
        Me.TextBoxT12.ReadOnly = True
        Me.TextBoxT12.Size = New System.Drawing.Size(65, 20)
        Me.TextBoxT12.TabIndex = 280
        Me.TextBoxT12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(14, 447)
        Me.Label33.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(47, 13)
        Me.Label33.TabIndex = 12
        Me.Label33.Text = "Tubo 12"
        '
        'HScrollBarH8
        '
        Me.HScrollBarH8.LargeChange = 1
        Me.HScrollBarH8.Location = New System.Drawing.Point(152, 294)
        Me.HScrollBarH8.Maximum = 32767
        Me.HScrollBarH8.Minimum = -32768
        Me.HScrollBarH8.Name = "HScrollBarH8"
        Me.HScrollBarH8.Size = New System.Drawing.Size(90, 21)
        Me.HScrollBarH8.TabIndex = 278
        '
        'TextBoxT8
        '
        Me.TextBoxT8.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxT8.Location = New System.Drawing.Point(83, 294)
        Me.TextBoxT8.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBoxT8.Name = "TextBoxT8"
        Me.TextBoxT8.ReadOnly = True
        Me.TextBoxT8.Size = New System.Drawing.Size(65, 20)
        Me.TextBoxT8.TabIndex = 277
        Me.TextBoxT8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(14, 299)
        Me.Label22.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(41, 13)
        Me.Label22.TabIndex = 8
        Me.Label22.Text = "Tubo 8"
        '
        'HScrollBarH7
        '
        Me.HScrollBarH7.LargeChange = 1
        Me.HScrollBarH7.Location = New System.Drawing.Point(152, 257)
        Me.HScrollBarH7.Maximum = 32767
        Me.HScrollBarH7.Minimum = -32768
        Me.HScrollBarH7.Name = "HScrollBarH7"
        Me.HScrollBarH7.Size = New System.Drawing.Size(90, 21)
        Me.HScrollBarH7.TabIndex = 275
        '
        'TextBoxT7
        '
        Me.TextBoxT7.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxT7.Location = New System.Drawing.Point(83, 257)
        Me.TextBoxT7.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBoxT7.Name = "TextBoxT7"
        Me.TextBoxT7.ReadOnly = True
        Me.TextBoxT7.Size = New System.Drawing.Size(65, 20)
        Me.TextBoxT7.TabIndex = 274
        Me.TextBoxT7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(14, 262)
        Me.Label23.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(41, 13)
        Me.Label23.TabIndex = 7
        Me.Label23.Text = "Tubo 7"
        '
        'HScrollBarH6
        '
        Me.HScrollBarH6.LargeChange = 1
        Me.HScrollBarH6.Location = New System.Drawing.Point(152, 220)
        Me.HScrollBarH6.Maximum = 32767
        Me.HScrollBarH6.Minimum = -32768
        Me.HScrollBarH6.Name = "HScrollBarH6"
        Me.HScrollBarH6.Size = New System.Drawing.Size(90, 21)
        Me.HScrollBarH6.TabIndex = 272
        '
        'TextBoxT6
        '
        Me.TextBoxT6.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxT6.Location = New System.Drawing.Point(83, 220)
        Me.TextBoxT6.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBoxT6.Name = "TextBoxT6"
        Me.TextBoxT6.ReadOnly = True
        Me.TextBoxT6.Size = New System.Drawing.Size(65, 20)
        Me.TextBoxT6.TabIndex = 271
        Me.TextBoxT6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(14, 225)
        Me.Label24.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(41, 13)
        Me.Label24.TabIndex = 6
        Me.Label24.Text = "Tubo 6"
        '
        'HScrollBarH5
        '
        Me.HScrollBarH5.LargeChange = 1
        Me.HScrollBarH5.Location = New System.Drawing.Point(152, 183)
        Me.HScrollBarH5.Maximum = 32767
        Me.HScrollBarH5.Minimum = -32768
        Me.HScrollBarH5.Name = "HScrollBarH5"
        Me.HScrollBarH5.Size = New System.Drawing.Size(90, 21)
        Me.HScrollBarH5.TabIndex = 269
        '
        'TextBoxT5
        '
        Me.TextBoxT5.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxT5.Location = New System.Drawing.Point(83, 183)
        Me.TextBoxT5.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBoxT5.Name = "TextBoxT5"
        Me.TextBoxT5.ReadOnly = True
        Me.TextBoxT5.Size = New System.Drawing.Size(65, 20)
        Me.TextBoxT5.TabIndex = 268
        Me.TextBoxT5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(14, 188)
        Me.Label25.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(41, 13)
        Me.Label25.TabIndex = 5
        Me.Label25.Text = "Tubo 5"
        '
        'HScrollBarH4
        '
        Me.HScrollBarH4.LargeChange = 1
        Me.HScrollBarH4.Location = New System.Drawing.Point(152, 146)
        Me.HScrollBarH4.Maximum = 32767
        Me.HScrollBarH4.Minimum = -32768
        Me.HScrollBarH4.Name = "HScrollBarH4"
        Me.HScrollBarH4.Size = New System.Drawing.Size(90, 21)
        Me.HScrollBarH4.TabIndex = 266
        '
        'TextBoxT4
        '
        Me.TextBoxT4.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxT4.Location = New System.Drawing.Point(83, 146)
        Me.TextBoxT4.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBoxT4.Name = "TextBoxT4"
        Me.TextBoxT4.ReadOnly = True
        Me.TextBoxT4.Size = New System.Drawing.Size(65, 20)
        Me.TextBoxT4.TabIndex = 265
        Me.TextBoxT4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(14, 151)
        Me.Label26.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(41, 13)
        Me.Label26.TabIndex = 4
        Me.Label26.Text = "Tubo 4"
        '
        'HScrollBarH3
        '
        Me.HScrollBarH3.LargeChange = 1
        Me.HScrollBarH3.Location = New System.Drawing.Point(152, 109)
        Me.HScrollBarH3.Maximum = 32767
        Me.HScrollBarH3.Minimum = -32768
        Me.HScrollBarH3.Name = "HScrollBarH3"
        Me.HScrollBarH3.Size = New System.Drawing.Size(90, 21)
        Me.HScrollBarH3.TabIndex = 263
        '
        'TextBoxT3
        '
        Me.TextBoxT3.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxT3.Location = New System.Drawing.Point(83, 109)
        Me.TextBoxT3.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBoxT3.Name = "TextBoxT3"
        Me.TextBoxT3.ReadOnly = True
        Me.TextBoxT3.Size = New System.Drawing.Size(65, 20)
        Me.TextBoxT3.TabIndex = 262
        Me.TextBoxT3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(14, 114)
        Me.Label27.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(41, 13)
        Me.Label27.TabIndex = 3
        Me.Label27.Text = "Tubo 3"
        '
        'HScrollBarH2
        '
        Me.HScrollBarH2.LargeChange = 1
        Me.HScrollBarH2.Location = New System.Drawing.Point(152, 72)
        Me.HScrollBarH2.Maximum = 32767
        Me.HScrollBarH2.Minimum = -32768
        Me.HScrollBarH2.Name = "HScrollBarH2"
        Me.HScrollBarH2.Size = New System.Drawing.Size(90, 21)
        Me.HScrollBarH2.TabIndex = 260
        '
        'TextBoxT2
        '
        Me.TextBoxT2.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxT2.Location = New System.Drawing.Point(83, 72)
        Me.TextBoxT2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBoxT2.Name = "TextBoxT2"
        Me.TextBoxT2.ReadOnly = True
        Me.TextBoxT2.Size = New System.Drawing.Size(65, 20)
        Me.TextBoxT2.TabIndex = 259
        Me.TextBoxT2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(14, 77)
        Me.Label28.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(41, 13)
        Me.Label28.TabIndex = 2
        Me.Label28.Text = "Tubo 2"
        '
        'HScrollBarH1
        '
        Me.HScrollBarH1.LargeChange = 1
        Me.HScrollBarH1.Location = New System.Drawing.Point(152, 35)
        Me.HScrollBarH1.Maximum = 32767
        Me.HScrollBarH1.Minimum = -32768
        Me.HScrollBarH1.Name = "HScrollBarH1"
        Me.HScrollBarH1.Size = New System.Drawing.Size(90, 21)
        Me.HScrollBarH1.TabIndex = 257
        '
        'TextBoxT1
        '
        Me.TextBoxT1.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxT1.Location = New System.Drawing.Point(83, 35)
        Me.TextBoxT1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBoxT1.Name = "TextBoxT1"
        Me.TextBoxT1.ReadOnly = True
        Me.TextBoxT1.Size = New System.Drawing.Size(65, 20)
        Me.TextBoxT1.TabIndex = 256
        Me.TextBoxT1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(14, 40)
        Me.Label29.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(41, 13)
        Me.Label29.TabIndex = 1
        Me.Label29.Text = "Tubo 1"
        '
        'HScrollBarH9
        '
        Me.HScrollBarH9.LargeChange = 1
        Me.HScrollBarH9.Location = New System.Drawing.Point(152, 331)
        Me.HScrollBarH9.Maximum = 32767
        Me.HScrollBarH9.Minimum = -32768
        Me.HScrollBarH9.Name = "HScrollBarH9"
        Me.HScrollBarH9.Size = New System.Drawing.Size(90, 21)
        Me.HScrollBarH9.TabIndex = 254
        '
        'TextBoxT9
        '
        Me.TextBoxT9.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxT9.Location = New System.Drawing.Point(83, 331)
        Me.TextBoxT9.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBoxT9.Name = "TextBoxT9"
        Me.TextBoxT9.ReadOnly = True
        Me.TextBoxT9.Size = New System.Drawing.Size(65, 20)
        Me.TextBoxT9.TabIndex = 253
        Me.TextBoxT9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(14, 336)
        Me.Label30.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(41, 13)
        Me.Label30.TabIndex = 9
        Me.Label30.Text = "Tubo 9"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.HScrollBar7Q)
        Me.GroupBox3.Controls.Add(Me.TextBox7Q)
        Me.GroupBox3.Enabled = False
        Me.GroupBox3.Location = New System.Drawing.Point(208, 178)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(159, 55)
        Me.GroupBox3.TabIndex = 237
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Quantità Cialde"
        '
        'HScrollBar7Q
        '
        Me.HScrollBar7Q.Enabled = False
        Me.HScrollBar7Q.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HScrollBar7Q.LargeChange = 1
        Me.HScrollBar7Q.Location = New System.Drawing.Point(28, 22)
        Me.HScrollBar7Q.Maximum = 12
        Me.HScrollBar7Q.Name = "HScrollBar7Q"
        Me.HScrollBar7Q.Size = New System.Drawing.Size(55, 21)
        Me.HScrollBar7Q.TabIndex = 235
        '
        'TextBox7Q
        '
        Me.TextBox7Q.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox7Q.Location = New System.Drawing.Point(88, 23)
        Me.TextBox7Q.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox7Q.Name = "TextBox7Q"
        Me.TextBox7Q.ReadOnly = True
        Me.TextBox7Q.Size = New System.Drawing.Size(51, 20)
        Me.TextBox7Q.TabIndex = 234
        Me.TextBox7Q.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.LabelSi)
        Me.GroupBox4.Controls.Add(Me.LabelNo)
        Me.GroupBox4.Controls.Add(Me.AxiSwitchToggleX1_0)
        Me.GroupBox4.Enabled = False
        Me.GroupBox4.Location = New System.Drawing.Point(12, 178)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(173, 55)
        Me.GroupBox4.TabIndex = 238
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Sequenzialità Cialde"
        '
        'LabelSi
        '
        Me.LabelSi.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.LabelSi.Location = New System.Drawing.Point(113, 23)
        Me.LabelSi.Name = "LabelSi"
        Me.LabelSi.Size = New System.Drawing.Size(25, 20)
        Me.LabelSi.TabIndex = 239
        Me.LabelSi.Text = "Si"
        Me.LabelSi.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelNo
        '
        Me.LabelNo.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.LabelNo.Location = New System.Drawing.Point(18, 25)
        Me.LabelNo.Name = "LabelNo"
        Me.LabelNo.Size = New System.Drawing.Size(25, 17)
        Me.LabelNo.TabIndex = 238
        Me.LabelNo.Text = "No"
        Me.LabelNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AxiSwitchToggleX1_0
        '
        Me.AxiSwitchToggleX1_0.CausesValidation = False
        Me.AxiSwitchToggleX1_0.Location = New System.Drawing.Point(62, 22)
        Me.AxiSwitchToggleX1_0.Name = "AxiSwitchToggleX1_0"
        Me.AxiSwitchToggleX1_0.OcxState = CType(resources.GetObject("AxiSwitchToggleX1_0.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxiSwitchToggleX1_0.Size = New System.Drawing.Size(57, 21)
        Me.AxiSwitchToggleX1_0.TabIndex = 237
        '
        'frmGruppoCialde
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(650, 508)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.Slabel0)
        Me.Controls.Add(Me.Slabel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmGruppoCialde"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Gruppo Cialde"
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        CType(Me.AxiSwitchToggleX1_0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Public WithEvents Slabel0 As System.Windows.Forms.Label
    Public WithEvents Slabel1 As System.Windows.Forms.Label
    Private WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Private WithEvents Label17 As System.Windows.Forms.Label
    Private WithEvents Label16 As System.Windows.Forms.Label
    Private WithEvents Label15 As System.Windows.Forms.Label
    Private WithEvents Label14 As System.Windows.Forms.Label
    Private WithEvents Label5 As System.Windows.Forms.Label
    Private WithEvents Label6 As System.Windows.Forms.Label
    Private WithEvents Label7 As System.Windows.Forms.Label
    Private WithEvents Label8 As System.Windows.Forms.Label
    Private WithEvents Label11 As System.Windows.Forms.Label
    Private WithEvents Label12 As System.Windows.Forms.Label
    Private WithEvents Label13 As System.Windows.Forms.Label
    Private WithEvents Label4 As System.Windows.Forms.Label
    Private WithEvents TextBox6_11 As System.Windows.Forms.TextBox
    Private WithEvents HScrollBar6_11 As System.Windows.Forms.HScrollBar
    Private WithEvents TextBox6_10 As System.Windows.Forms.TextBox
    Private WithEvents HScrollBar6_10 As System.Windows.Forms.HScrollBar
    Private WithEvents TextBox6_9 As System.Windows.Forms.TextBox
    Private WithEvents HScrollBar6_9 As System.Windows.Forms.HScrollBar
    Private WithEvents TextBox6_8 As System.Windows.Forms.TextBox
    Private WithEvents HScrollBar6_8 As System.Windows.Forms.HScrollBar
    Private WithEvents TextBox6_7 As System.Windows.Forms.TextBox
    Private WithEvents TextBox6_6 As System.Windows.Forms.TextBox
    Private WithEvents TextBox6_5 As System.Windows.Forms.TextBox
    Private WithEvents TextBox6_4 As System.Windows.Forms.TextBox
    Private WithEvents TextBox6_3 As System.Windows.Forms.TextBox
    Private WithEvents TextBox6_2 As System.Windows.Forms.TextBox
    Private WithEvents TextBox6_1 As System.Windows.Forms.TextBox
    Private WithEvents TextBox6_0 As System.Windows.Forms.TextBox
    Private WithEvents HScrollBar6_7 As System.Windows.Forms.HScrollBar
    Private WithEvents HScrollBar6_6 As System.Windows.Forms.HScrollBar
    Private WithEvents HScrollBar6_5 As System.Windows.Forms.HScrollBar
    Private WithEvents HScrollBar6_4 As System.Windows.Forms.HScrollBar
    Private WithEvents HScrollBar6_3 As System.Windows.Forms.HScrollBar
    Private WithEvents HScrollBar6_2 As System.Windows.Forms.HScrollBar
    Private WithEvents HScrollBar6_1 As System.Windows.Forms.HScrollBar
    Private WithEvents HScrollBar6_0 As System.Windows.Forms.HScrollBar
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Private WithEvents HScrollBar8 As System.Windows.Forms.HScrollBar
    Private WithEvents TextBox8 As System.Windows.Forms.TextBox
    Private WithEvents Label20 As System.Windows.Forms.Label
    Private WithEvents HScrollBar7 As System.Windows.Forms.HScrollBar
    Private WithEvents TextBox7 As System.Windows.Forms.TextBox
    Private WithEvents Label21 As System.Windows.Forms.Label
    Private WithEvents HScrollBar6 As System.Windows.Forms.HScrollBar
    Private WithEvents TextBox6 As System.Windows.Forms.TextBox
    Private WithEvents Label10 As System.Windows.Forms.Label
    Private WithEvents HScrollBar5 As System.Windows.Forms.HScrollBar
    Private WithEvents TextBox5 As System.Windows.Forms.TextBox
    Private WithEvents Label18 As System.Windows.Forms.Label
    Private WithEvents HScrollBar4 As System.Windows.Forms.HScrollBar
    Private WithEvents TextBox4 As System.Windows.Forms.TextBox
    Private WithEvents Label19 As System.Windows.Forms.Label
    Private WithEvents HScrollBar3 As System.Windows.Forms.HScrollBar
    Private WithEvents TextBox3 As System.Windows.Forms.TextBox
    Private WithEvents Label9 As System.Windows.Forms.Label
    Private WithEvents HScrollBar2 As System.Windows.Forms.HScrollBar
    Private WithEvents TextBox2 As System.Windows.Forms.TextBox
    Private WithEvents Label2 As System.Windows.Forms.Label
    Private WithEvents HScrollBar1 As System.Windows.Forms.HScrollBar
    Private WithEvents TextBox1 As System.Windows.Forms.TextBox
    Private WithEvents Label1 As System.Windows.Forms.Label
    Private WithEvents HScrollBar0 As System.Windows.Forms.HScrollBar
    Private WithEvents TextBox0 As System.Windows.Forms.TextBox
    Private WithEvents Label0 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Private WithEvents HScrollBarH11 As System.Windows.Forms.HScrollBar
    Private WithEvents TextBoxT11 As System.Windows.Forms.TextBox
    Private WithEvents Label31 As System.Windows.Forms.Label
    Private WithEvents HScrollBarH10 As System.Windows.Forms.HScrollBar
    Private WithEvents TextBoxT10 As System.Windows.Forms.TextBox
    Private WithEvents Label32 As System.Windows.Forms.Label
    Private WithEvents HScrollBarH12 As System.Windows.Forms.HScrollBar
    Private WithEvents TextBoxT12 As System.Windows.Forms.TextBox
    Private WithEvents Label33 As System.Windows.Forms.Label
    Private WithEvents HScrollBarH8 As System.Windows.Forms.HScrollBar
    Private WithEvents TextBoxT8 As System.Windows.Forms.TextBox
    Private WithEvents Label22 As System.Windows.Forms.Label
    Private WithEvents HScrollBarH7 As System.Windows.Forms.HScrollBar
    Private WithEvents TextBoxT7 As System.Windows.Forms.TextBox
    Private WithEvents Label23 As System.Windows.Forms.Label
    Private WithEvents HScrollBarH6 As System.Windows.Forms.HScrollBar
    Private WithEvents TextBoxT6 As System.Windows.Forms.TextBox
    Private WithEvents Label24 As System.Windows.Forms.Label
    Private WithEvents HScrollBarH5 As System.Windows.Forms.HScrollBar
    Private WithEvents TextBoxT5 As System.Windows.Forms.TextBox
    Private WithEvents Label25 As System.Windows.Forms.Label
    Private WithEvents HScrollBarH4 As System.Windows.Forms.HScrollBar
    Private WithEvents TextBoxT4 As System.Windows.Forms.TextBox
    Private WithEvents Label26 As System.Windows.Forms.Label
    Private WithEvents HScrollBarH3 As System.Windows.Forms.HScrollBar
    Private WithEvents TextBoxT3 As System.Windows.Forms.TextBox
    Private WithEvents Label27 As System.Windows.Forms.Label
    Private WithEvents HScrollBarH2 As System.Windows.Forms.HScrollBar
    Private WithEvents TextBoxT2 As System.Windows.Forms.TextBox
    Private WithEvents Label28 As System.Windows.Forms.Label
    Private WithEvents HScrollBarH1 As System.Windows.Forms.HScrollBar
    Private WithEvents TextBoxT1 As System.Windows.Forms.TextBox
    Private WithEvents Label29 As System.Windows.Forms.Label
    Private WithEvents HScrollBarH9 As System.Windows.Forms.HScrollBar
    Private WithEvents TextBoxT9 As System.Windows.Forms.TextBox
    Private WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Private WithEvents HScrollBar7Q As System.Windows.Forms.HScrollBar
    Private WithEvents TextBox7Q As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Private WithEvents LabelSi As System.Windows.Forms.Label
    Private WithEvents LabelNo As System.Windows.Forms.Label
    Private WithEvents AxiSwitchToggleX1_0 As AxisDigitalLibrary.AxiSwitchToggleX
End Class
