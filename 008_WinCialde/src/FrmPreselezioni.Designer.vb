<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmPreselezioni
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
    'Non modificarla all'interno dell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmPreselezioni))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label1_8 = New System.Windows.Forms.Label
        Me.AxiSwitchToggleX1_2 = New AxisDigitalLibrary.AxiSwitchToggleX
        Me.Label1_7 = New System.Windows.Forms.Label
        Me.AxiSwitchToggleX1_1 = New AxisDigitalLibrary.AxiSwitchToggleX
        Me.Label2_12 = New System.Windows.Forms.Label
        Me.Label2_11 = New System.Windows.Forms.Label
        Me.Label1_6 = New System.Windows.Forms.Label
        Me.AxiSwitchToggleX1_0 = New AxisDigitalLibrary.AxiSwitchToggleX
        Me.HScrollBar1_9 = New System.Windows.Forms.HScrollBar
        Me.TextBox1_9 = New System.Windows.Forms.TextBox
        Me.Label1_9 = New System.Windows.Forms.Label
        Me.HScrollBar1_5 = New System.Windows.Forms.HScrollBar
        Me.TextBox1_5 = New System.Windows.Forms.TextBox
        Me.Label1_5 = New System.Windows.Forms.Label
        Me.HScrollBar1_4 = New System.Windows.Forms.HScrollBar
        Me.TextBox1_4 = New System.Windows.Forms.TextBox
        Me.Label1_4 = New System.Windows.Forms.Label
        Me.HScrollBar1_3 = New System.Windows.Forms.HScrollBar
        Me.TextBox1_3 = New System.Windows.Forms.TextBox
        Me.Label1_3 = New System.Windows.Forms.Label
        Me.HScrollBar1_2 = New System.Windows.Forms.HScrollBar
        Me.TextBox1_2 = New System.Windows.Forms.TextBox
        Me.Label1_2 = New System.Windows.Forms.Label
        Me.HScrollBar1_1 = New System.Windows.Forms.HScrollBar
        Me.TextBox1_1 = New System.Windows.Forms.TextBox
        Me.Label1_1 = New System.Windows.Forms.Label
        Me.HScrollBar1_0 = New System.Windows.Forms.HScrollBar
        Me.TextBox1_0 = New System.Windows.Forms.TextBox
        Me.Label1_0 = New System.Windows.Forms.Label
        Me.Slabel0 = New System.Windows.Forms.Label
        Me.Slabel1 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.TextBox3_29 = New System.Windows.Forms.TextBox
        Me.TextBox3_28 = New System.Windows.Forms.TextBox
        Me.TextBox3_27 = New System.Windows.Forms.TextBox
        Me.TextBox3_26 = New System.Windows.Forms.TextBox
        Me.TextBox3_25 = New System.Windows.Forms.TextBox
        Me.TextBox3_24 = New System.Windows.Forms.TextBox
        Me.TextBox3_23 = New System.Windows.Forms.TextBox
        Me.TextBox3_22 = New System.Windows.Forms.TextBox
        Me.TextBox3_21 = New System.Windows.Forms.TextBox
        Me.TextBox3_20 = New System.Windows.Forms.TextBox
        Me.TextBox3_19 = New System.Windows.Forms.TextBox
        Me.TextBox3_18 = New System.Windows.Forms.TextBox
        Me.TextBox3_17 = New System.Windows.Forms.TextBox
        Me.TextBox3_16 = New System.Windows.Forms.TextBox
        Me.TextBox3_15 = New System.Windows.Forms.TextBox
        Me.TextBox3_14 = New System.Windows.Forms.TextBox
        Me.TextBox3_13 = New System.Windows.Forms.TextBox
        Me.TextBox3_12 = New System.Windows.Forms.TextBox
        Me.TextBox3_11 = New System.Windows.Forms.TextBox
        Me.TextBox3_10 = New System.Windows.Forms.TextBox
        Me.TextBox3_9 = New System.Windows.Forms.TextBox
        Me.TextBox3_8 = New System.Windows.Forms.TextBox
        Me.TextBox3_7 = New System.Windows.Forms.TextBox
        Me.TextBox3_6 = New System.Windows.Forms.TextBox
        Me.TextBox3_5 = New System.Windows.Forms.TextBox
        Me.TextBox3_4 = New System.Windows.Forms.TextBox
        Me.TextBox3_3 = New System.Windows.Forms.TextBox
        Me.TextBox3_2 = New System.Windows.Forms.TextBox
        Me.TextBox3_1 = New System.Windows.Forms.TextBox
        Me.TextBox3_0 = New System.Windows.Forms.TextBox
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.AxiSwitchToggleX1_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxiSwitchToggleX1_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxiSwitchToggleX1_0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.GroupBox3)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_9)
        Me.GroupBox1.Controls.Add(Me.TextBox1_9)
        Me.GroupBox1.Controls.Add(Me.Label1_9)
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
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_0)
        Me.GroupBox1.Controls.Add(Me.TextBox1_0)
        Me.GroupBox1.Controls.Add(Me.Label1_0)
        Me.GroupBox1.Enabled = False
        Me.GroupBox1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(149, 12)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.GroupBox1.Size = New System.Drawing.Size(337, 346)
        Me.GroupBox1.TabIndex = 21
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Preselezione"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label1_8)
        Me.GroupBox3.Controls.Add(Me.AxiSwitchToggleX1_2)
        Me.GroupBox3.Controls.Add(Me.Label1_7)
        Me.GroupBox3.Controls.Add(Me.AxiSwitchToggleX1_1)
        Me.GroupBox3.Controls.Add(Me.Label2_12)
        Me.GroupBox3.Controls.Add(Me.Label2_11)
        Me.GroupBox3.Controls.Add(Me.Label1_6)
        Me.GroupBox3.Controls.Add(Me.AxiSwitchToggleX1_0)
        Me.GroupBox3.Location = New System.Drawing.Point(17, 223)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(303, 116)
        Me.GroupBox3.TabIndex = 202
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = " Abilitazioni"
        '
        'Label1_8
        '
        Me.Label1_8.AutoSize = True
        Me.Label1_8.Location = New System.Drawing.Point(30, 77)
        Me.Label1_8.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label1_8.Name = "Label1_8"
        Me.Label1_8.Size = New System.Drawing.Size(97, 14)
        Me.Label1_8.TabIndex = 68
        Me.Label1_8.Text = "Fisso in Riga 2"
        '
        'AxiSwitchToggleX1_2
        '
        Me.AxiSwitchToggleX1_2.Location = New System.Drawing.Point(216, 77)
        Me.AxiSwitchToggleX1_2.Name = "AxiSwitchToggleX1_2"
        Me.AxiSwitchToggleX1_2.OcxState = CType(resources.GetObject("AxiSwitchToggleX1_2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxiSwitchToggleX1_2.Size = New System.Drawing.Size(63, 24)
        Me.AxiSwitchToggleX1_2.TabIndex = 63
        '
        'Label1_7
        '
        Me.Label1_7.AutoSize = True
        Me.Label1_7.Location = New System.Drawing.Point(30, 53)
        Me.Label1_7.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label1_7.Name = "Label1_7"
        Me.Label1_7.Size = New System.Drawing.Size(40, 14)
        Me.Label1_7.TabIndex = 67
        Me.Label1_7.Text = "Extra"
        '
        'AxiSwitchToggleX1_1
        '
        Me.AxiSwitchToggleX1_1.Location = New System.Drawing.Point(216, 53)
        Me.AxiSwitchToggleX1_1.Name = "AxiSwitchToggleX1_1"
        Me.AxiSwitchToggleX1_1.OcxState = CType(resources.GetObject("AxiSwitchToggleX1_1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxiSwitchToggleX1_1.Size = New System.Drawing.Size(41, 24)
        Me.AxiSwitchToggleX1_1.TabIndex = 62
        '
        'Label2_12
        '
        Me.Label2_12.AutoSize = True
        Me.Label2_12.Location = New System.Drawing.Point(213, 11)
        Me.Label2_12.Name = "Label2_12"
        Me.Label2_12.Size = New System.Drawing.Size(24, 14)
        Me.Label2_12.TabIndex = 66
        Me.Label2_12.Text = "No"
        '
        'Label2_11
        '
        Me.Label2_11.AutoSize = True
        Me.Label2_11.Location = New System.Drawing.Point(252, 12)
        Me.Label2_11.Name = "Label2_11"
        Me.Label2_11.Size = New System.Drawing.Size(18, 14)
        Me.Label2_11.TabIndex = 65
        Me.Label2_11.Text = "Si"
        '
        'Label1_6
        '
        Me.Label1_6.AutoSize = True
        Me.Label1_6.Location = New System.Drawing.Point(30, 29)
        Me.Label1_6.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label1_6.Name = "Label1_6"
        Me.Label1_6.Size = New System.Drawing.Size(36, 14)
        Me.Label1_6.TabIndex = 64
        Me.Label1_6.Text = "Stop"
        '
        'AxiSwitchToggleX1_0
        '
        Me.AxiSwitchToggleX1_0.Location = New System.Drawing.Point(216, 29)
        Me.AxiSwitchToggleX1_0.Name = "AxiSwitchToggleX1_0"
        Me.AxiSwitchToggleX1_0.OcxState = CType(resources.GetObject("AxiSwitchToggleX1_0.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxiSwitchToggleX1_0.Size = New System.Drawing.Size(63, 24)
        Me.AxiSwitchToggleX1_0.TabIndex = 61
        '
        'HScrollBar1_9
        '
        Me.HScrollBar1_9.LargeChange = 1
        Me.HScrollBar1_9.Location = New System.Drawing.Point(261, 75)
        Me.HScrollBar1_9.Maximum = 30
        Me.HScrollBar1_9.Minimum = 1
        Me.HScrollBar1_9.Name = "HScrollBar1_9"
        Me.HScrollBar1_9.Size = New System.Drawing.Size(60, 21)
        Me.HScrollBar1_9.TabIndex = 63
        Me.HScrollBar1_9.Value = 1
        '
        'TextBox1_9
        '
        Me.TextBox1_9.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1_9.Location = New System.Drawing.Point(216, 74)
        Me.TextBox1_9.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox1_9.Name = "TextBox1_9"
        Me.TextBox1_9.ReadOnly = True
        Me.TextBox1_9.Size = New System.Drawing.Size(40, 22)
        Me.TextBox1_9.TabIndex = 62
        Me.TextBox1_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1_9
        '
        Me.Label1_9.AutoSize = True
        Me.Label1_9.Location = New System.Drawing.Point(28, 82)
        Me.Label1_9.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label1_9.Name = "Label1_9"
        Me.Label1_9.Size = New System.Drawing.Size(142, 14)
        Me.Label1_9.TabIndex = 64
        Me.Label1_9.Text = "Incrementa Prodotto "
        '
        'HScrollBar1_5
        '
        Me.HScrollBar1_5.LargeChange = 1
        Me.HScrollBar1_5.Location = New System.Drawing.Point(261, 175)
        Me.HScrollBar1_5.Maximum = 999
        Me.HScrollBar1_5.Name = "HScrollBar1_5"
        Me.HScrollBar1_5.Size = New System.Drawing.Size(60, 21)
        Me.HScrollBar1_5.TabIndex = 5
        '
        'TextBox1_5
        '
        Me.TextBox1_5.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1_5.Location = New System.Drawing.Point(216, 174)
        Me.TextBox1_5.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox1_5.Name = "TextBox1_5"
        Me.TextBox1_5.ReadOnly = True
        Me.TextBox1_5.Size = New System.Drawing.Size(40, 22)
        Me.TextBox1_5.TabIndex = 5
        Me.TextBox1_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1_5
        '
        Me.Label1_5.AutoSize = True
        Me.Label1_5.Location = New System.Drawing.Point(28, 182)
        Me.Label1_5.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label1_5.Name = "Label1_5"
        Me.Label1_5.Size = New System.Drawing.Size(156, 14)
        Me.Label1_5.TabIndex = 32
        Me.Label1_5.Text = "Acqua + Prodotto (sec.)"
        '
        'HScrollBar1_4
        '
        Me.HScrollBar1_4.LargeChange = 1
        Me.HScrollBar1_4.Location = New System.Drawing.Point(261, 150)
        Me.HScrollBar1_4.Maximum = 255
        Me.HScrollBar1_4.Name = "HScrollBar1_4"
        Me.HScrollBar1_4.Size = New System.Drawing.Size(60, 21)
        Me.HScrollBar1_4.TabIndex = 4
        '
        'TextBox1_4
        '
        Me.TextBox1_4.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1_4.Location = New System.Drawing.Point(216, 149)
        Me.TextBox1_4.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox1_4.Name = "TextBox1_4"
        Me.TextBox1_4.ReadOnly = True
        Me.TextBox1_4.Size = New System.Drawing.Size(40, 22)
        Me.TextBox1_4.TabIndex = 4
        Me.TextBox1_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1_4
        '
        Me.Label1_4.AutoSize = True
        Me.Label1_4.Location = New System.Drawing.Point(28, 157)
        Me.Label1_4.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label1_4.Name = "Label1_4"
        Me.Label1_4.Size = New System.Drawing.Size(160, 14)
        Me.Label1_4.TabIndex = 29
        Me.Label1_4.Text = "Tempo + Prodotto (sec.)"
        '
        'HScrollBar1_3
        '
        Me.HScrollBar1_3.LargeChange = 1
        Me.HScrollBar1_3.Location = New System.Drawing.Point(261, 125)
        Me.HScrollBar1_3.Maximum = 999
        Me.HScrollBar1_3.Name = "HScrollBar1_3"
        Me.HScrollBar1_3.Size = New System.Drawing.Size(60, 21)
        Me.HScrollBar1_3.TabIndex = 3
        '
        'TextBox1_3
        '
        Me.TextBox1_3.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1_3.Location = New System.Drawing.Point(216, 124)
        Me.TextBox1_3.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox1_3.Name = "TextBox1_3"
        Me.TextBox1_3.ReadOnly = True
        Me.TextBox1_3.Size = New System.Drawing.Size(40, 22)
        Me.TextBox1_3.TabIndex = 3
        Me.TextBox1_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1_3
        '
        Me.Label1_3.AutoSize = True
        Me.Label1_3.Location = New System.Drawing.Point(28, 132)
        Me.Label1_3.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label1_3.Name = "Label1_3"
        Me.Label1_3.Size = New System.Drawing.Size(143, 14)
        Me.Label1_3.TabIndex = 26
        Me.Label1_3.Text = "Acqua Prodotto (sec.)"
        '
        'HScrollBar1_2
        '
        Me.HScrollBar1_2.LargeChange = 1
        Me.HScrollBar1_2.Location = New System.Drawing.Point(261, 100)
        Me.HScrollBar1_2.Maximum = 255
        Me.HScrollBar1_2.Name = "HScrollBar1_2"
        Me.HScrollBar1_2.Size = New System.Drawing.Size(60, 21)
        Me.HScrollBar1_2.TabIndex = 2
        '
        'TextBox1_2
        '
        Me.TextBox1_2.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1_2.Location = New System.Drawing.Point(216, 99)
        Me.TextBox1_2.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox1_2.Name = "TextBox1_2"
        Me.TextBox1_2.ReadOnly = True
        Me.TextBox1_2.Size = New System.Drawing.Size(40, 22)
        Me.TextBox1_2.TabIndex = 2
        Me.TextBox1_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1_2
        '
        Me.Label1_2.AutoSize = True
        Me.Label1_2.Location = New System.Drawing.Point(28, 107)
        Me.Label1_2.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label1_2.Name = "Label1_2"
        Me.Label1_2.Size = New System.Drawing.Size(147, 14)
        Me.Label1_2.TabIndex = 23
        Me.Label1_2.Text = "Tempo Prodotto (sec.)"
        '
        'HScrollBar1_1
        '
        Me.HScrollBar1_1.LargeChange = 1
        Me.HScrollBar1_1.Location = New System.Drawing.Point(261, 50)
        Me.HScrollBar1_1.Maximum = 8
        Me.HScrollBar1_1.Minimum = 1
        Me.HScrollBar1_1.Name = "HScrollBar1_1"
        Me.HScrollBar1_1.Size = New System.Drawing.Size(60, 21)
        Me.HScrollBar1_1.TabIndex = 1
        Me.HScrollBar1_1.Value = 1
        '
        'TextBox1_1
        '
        Me.TextBox1_1.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1_1.Location = New System.Drawing.Point(216, 49)
        Me.TextBox1_1.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox1_1.Name = "TextBox1_1"
        Me.TextBox1_1.ReadOnly = True
        Me.TextBox1_1.Size = New System.Drawing.Size(40, 22)
        Me.TextBox1_1.TabIndex = 1
        Me.TextBox1_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1_1
        '
        Me.Label1_1.AutoSize = True
        Me.Label1_1.Location = New System.Drawing.Point(28, 57)
        Me.Label1_1.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label1_1.Name = "Label1_1"
        Me.Label1_1.Size = New System.Drawing.Size(112, 14)
        Me.Label1_1.TabIndex = 20
        Me.Label1_1.Text = "Prodotto Scatola"
        '
        'HScrollBar1_0
        '
        Me.HScrollBar1_0.LargeChange = 1
        Me.HScrollBar1_0.Location = New System.Drawing.Point(261, 25)
        Me.HScrollBar1_0.Maximum = 9
        Me.HScrollBar1_0.Name = "HScrollBar1_0"
        Me.HScrollBar1_0.Size = New System.Drawing.Size(60, 21)
        Me.HScrollBar1_0.TabIndex = 0
        '
        'TextBox1_0
        '
        Me.TextBox1_0.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1_0.Location = New System.Drawing.Point(216, 24)
        Me.TextBox1_0.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox1_0.Name = "TextBox1_0"
        Me.TextBox1_0.ReadOnly = True
        Me.TextBox1_0.Size = New System.Drawing.Size(40, 22)
        Me.TextBox1_0.TabIndex = 0
        Me.TextBox1_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1_0
        '
        Me.Label1_0.AutoSize = True
        Me.Label1_0.Location = New System.Drawing.Point(28, 32)
        Me.Label1_0.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label1_0.Name = "Label1_0"
        Me.Label1_0.Size = New System.Drawing.Size(118, 14)
        Me.Label1_0.TabIndex = 17
        Me.Label1_0.Text = "Tipo Preselezione"
        '
        'Slabel0
        '
        Me.Slabel0.BackColor = System.Drawing.Color.Red
        Me.Slabel0.Location = New System.Drawing.Point(33, 365)
        Me.Slabel0.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Slabel0.Name = "Slabel0"
        Me.Slabel0.Size = New System.Drawing.Size(23, 17)
        Me.Slabel0.TabIndex = 198
        Me.Slabel0.Visible = False
        '
        'Slabel1
        '
        Me.Slabel1.BackColor = System.Drawing.Color.Red
        Me.Slabel1.Location = New System.Drawing.Point(-2, 365)
        Me.Slabel1.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Slabel1.Name = "Slabel1"
        Me.Slabel1.Size = New System.Drawing.Size(23, 17)
        Me.Slabel1.TabIndex = 199
        Me.Slabel1.Visible = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.TextBox3_29)
        Me.GroupBox2.Controls.Add(Me.TextBox3_28)
        Me.GroupBox2.Controls.Add(Me.TextBox3_27)
        Me.GroupBox2.Controls.Add(Me.TextBox3_26)
        Me.GroupBox2.Controls.Add(Me.TextBox3_25)
        Me.GroupBox2.Controls.Add(Me.TextBox3_24)
        Me.GroupBox2.Controls.Add(Me.TextBox3_23)
        Me.GroupBox2.Controls.Add(Me.TextBox3_22)
        Me.GroupBox2.Controls.Add(Me.TextBox3_21)
        Me.GroupBox2.Controls.Add(Me.TextBox3_20)
        Me.GroupBox2.Controls.Add(Me.TextBox3_19)
        Me.GroupBox2.Controls.Add(Me.TextBox3_18)
        Me.GroupBox2.Controls.Add(Me.TextBox3_17)
        Me.GroupBox2.Controls.Add(Me.TextBox3_16)
        Me.GroupBox2.Controls.Add(Me.TextBox3_15)
        Me.GroupBox2.Controls.Add(Me.TextBox3_14)
        Me.GroupBox2.Controls.Add(Me.TextBox3_13)
        Me.GroupBox2.Controls.Add(Me.TextBox3_12)
        Me.GroupBox2.Controls.Add(Me.TextBox3_11)
        Me.GroupBox2.Controls.Add(Me.TextBox3_10)
        Me.GroupBox2.Controls.Add(Me.TextBox3_9)
        Me.GroupBox2.Controls.Add(Me.TextBox3_8)
        Me.GroupBox2.Controls.Add(Me.TextBox3_7)
        Me.GroupBox2.Controls.Add(Me.TextBox3_6)
        Me.GroupBox2.Controls.Add(Me.TextBox3_5)
        Me.GroupBox2.Controls.Add(Me.TextBox3_4)
        Me.GroupBox2.Controls.Add(Me.TextBox3_3)
        Me.GroupBox2.Controls.Add(Me.TextBox3_2)
        Me.GroupBox2.Controls.Add(Me.TextBox3_1)
        Me.GroupBox2.Controls.Add(Me.TextBox3_0)
        Me.GroupBox2.Enabled = False
        Me.GroupBox2.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(129, 346)
        Me.GroupBox2.TabIndex = 200
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Tasti"
        '
        'TextBox3_29
        '
        Me.TextBox3_29.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox3_29.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox3_29.Location = New System.Drawing.Point(99, 308)
        Me.TextBox3_29.Margin = New System.Windows.Forms.Padding(6, 3, 6, 3)
        Me.TextBox3_29.Name = "TextBox3_29"
        Me.TextBox3_29.ReadOnly = True
        Me.TextBox3_29.Size = New System.Drawing.Size(21, 21)
        Me.TextBox3_29.TabIndex = 279
        Me.TextBox3_29.Text = "30"
        Me.TextBox3_29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3_28
        '
        Me.TextBox3_28.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox3_28.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox3_28.Location = New System.Drawing.Point(99, 276)
        Me.TextBox3_28.Margin = New System.Windows.Forms.Padding(6, 3, 6, 3)
        Me.TextBox3_28.Name = "TextBox3_28"
        Me.TextBox3_28.ReadOnly = True
        Me.TextBox3_28.Size = New System.Drawing.Size(21, 21)
        Me.TextBox3_28.TabIndex = 278
        Me.TextBox3_28.Text = "29"
        Me.TextBox3_28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3_27
        '
        Me.TextBox3_27.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox3_27.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox3_27.Location = New System.Drawing.Point(99, 244)
        Me.TextBox3_27.Margin = New System.Windows.Forms.Padding(6, 3, 6, 3)
        Me.TextBox3_27.Name = "TextBox3_27"
        Me.TextBox3_27.ReadOnly = True
        Me.TextBox3_27.Size = New System.Drawing.Size(21, 21)
        Me.TextBox3_27.TabIndex = 277
        Me.TextBox3_27.Text = "28"
        Me.TextBox3_27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3_26
        '
        Me.TextBox3_26.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox3_26.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox3_26.Location = New System.Drawing.Point(100, 212)
        Me.TextBox3_26.Margin = New System.Windows.Forms.Padding(6, 3, 6, 3)
        Me.TextBox3_26.Name = "TextBox3_26"
        Me.TextBox3_26.ReadOnly = True
        Me.TextBox3_26.Size = New System.Drawing.Size(21, 21)
        Me.TextBox3_26.TabIndex = 276
        Me.TextBox3_26.Text = "27"
        Me.TextBox3_26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3_25
        '
        Me.TextBox3_25.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox3_25.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox3_25.Location = New System.Drawing.Point(99, 180)
        Me.TextBox3_25.Margin = New System.Windows.Forms.Padding(6, 3, 6, 3)
        Me.TextBox3_25.Name = "TextBox3_25"
        Me.TextBox3_25.ReadOnly = True
        Me.TextBox3_25.Size = New System.Drawing.Size(21, 21)
        Me.TextBox3_25.TabIndex = 275
        Me.TextBox3_25.Text = "26"
        Me.TextBox3_25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3_24
        '
        Me.TextBox3_24.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox3_24.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox3_24.Location = New System.Drawing.Point(100, 148)
        Me.TextBox3_24.Margin = New System.Windows.Forms.Padding(6, 3, 6, 3)
        Me.TextBox3_24.Name = "TextBox3_24"
        Me.TextBox3_24.ReadOnly = True
        Me.TextBox3_24.Size = New System.Drawing.Size(21, 21)
        Me.TextBox3_24.TabIndex = 274
        Me.TextBox3_24.Text = "25"
        Me.TextBox3_24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3_23
        '
        Me.TextBox3_23.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox3_23.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox3_23.Location = New System.Drawing.Point(99, 116)
        Me.TextBox3_23.Margin = New System.Windows.Forms.Padding(6, 3, 6, 3)
        Me.TextBox3_23.Name = "TextBox3_23"
        Me.TextBox3_23.ReadOnly = True
        Me.TextBox3_23.Size = New System.Drawing.Size(21, 21)
        Me.TextBox3_23.TabIndex = 273
        Me.TextBox3_23.Text = "24"
        Me.TextBox3_23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3_22
        '
        Me.TextBox3_22.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox3_22.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox3_22.Location = New System.Drawing.Point(100, 84)
        Me.TextBox3_22.Margin = New System.Windows.Forms.Padding(6, 3, 6, 3)
        Me.TextBox3_22.Name = "TextBox3_22"
        Me.TextBox3_22.ReadOnly = True
        Me.TextBox3_22.Size = New System.Drawing.Size(21, 21)
        Me.TextBox3_22.TabIndex = 272
        Me.TextBox3_22.Text = "23"
        Me.TextBox3_22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3_21
        '
        Me.TextBox3_21.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox3_21.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox3_21.Location = New System.Drawing.Point(99, 52)
        Me.TextBox3_21.Margin = New System.Windows.Forms.Padding(6, 3, 6, 3)
        Me.TextBox3_21.Name = "TextBox3_21"
        Me.TextBox3_21.ReadOnly = True
        Me.TextBox3_21.Size = New System.Drawing.Size(21, 21)
        Me.TextBox3_21.TabIndex = 271
        Me.TextBox3_21.Text = "22"
        Me.TextBox3_21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3_20
        '
        Me.TextBox3_20.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox3_20.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox3_20.Location = New System.Drawing.Point(99, 20)
        Me.TextBox3_20.Margin = New System.Windows.Forms.Padding(6, 3, 6, 3)
        Me.TextBox3_20.Name = "TextBox3_20"
        Me.TextBox3_20.ReadOnly = True
        Me.TextBox3_20.Size = New System.Drawing.Size(21, 21)
        Me.TextBox3_20.TabIndex = 270
        Me.TextBox3_20.Text = "21"
        Me.TextBox3_20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3_19
        '
        Me.TextBox3_19.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox3_19.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox3_19.Location = New System.Drawing.Point(55, 309)
        Me.TextBox3_19.Margin = New System.Windows.Forms.Padding(6, 3, 6, 3)
        Me.TextBox3_19.Name = "TextBox3_19"
        Me.TextBox3_19.ReadOnly = True
        Me.TextBox3_19.Size = New System.Drawing.Size(21, 21)
        Me.TextBox3_19.TabIndex = 269
        Me.TextBox3_19.Text = "20"
        Me.TextBox3_19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3_18
        '
        Me.TextBox3_18.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox3_18.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox3_18.Location = New System.Drawing.Point(55, 277)
        Me.TextBox3_18.Margin = New System.Windows.Forms.Padding(6, 3, 6, 3)
        Me.TextBox3_18.Name = "TextBox3_18"
        Me.TextBox3_18.ReadOnly = True
        Me.TextBox3_18.Size = New System.Drawing.Size(21, 21)
        Me.TextBox3_18.TabIndex = 268
        Me.TextBox3_18.Text = "19"
        Me.TextBox3_18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3_17
        '
        Me.TextBox3_17.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox3_17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox3_17.Location = New System.Drawing.Point(55, 245)
        Me.TextBox3_17.Margin = New System.Windows.Forms.Padding(6, 3, 6, 3)
        Me.TextBox3_17.Name = "TextBox3_17"
        Me.TextBox3_17.ReadOnly = True
        Me.TextBox3_17.Size = New System.Drawing.Size(21, 21)
        Me.TextBox3_17.TabIndex = 267
        Me.TextBox3_17.Text = "18"
        Me.TextBox3_17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3_16
        '
        Me.TextBox3_16.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox3_16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox3_16.Location = New System.Drawing.Point(55, 213)
        Me.TextBox3_16.Margin = New System.Windows.Forms.Padding(6, 3, 6, 3)
        Me.TextBox3_16.Name = "TextBox3_16"
        Me.TextBox3_16.ReadOnly = True
        Me.TextBox3_16.Size = New System.Drawing.Size(21, 21)
        Me.TextBox3_16.TabIndex = 266
        Me.TextBox3_16.Text = "17"
        Me.TextBox3_16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3_15
        '
        Me.TextBox3_15.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox3_15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox3_15.Location = New System.Drawing.Point(54, 181)
        Me.TextBox3_15.Margin = New System.Windows.Forms.Padding(6, 3, 6, 3)
        Me.TextBox3_15.Name = "TextBox3_15"
        Me.TextBox3_15.ReadOnly = True
        Me.TextBox3_15.Size = New System.Drawing.Size(21, 21)
        Me.TextBox3_15.TabIndex = 265
        Me.TextBox3_15.Text = "16"
        Me.TextBox3_15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3_14
        '
        Me.TextBox3_14.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox3_14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox3_14.Location = New System.Drawing.Point(54, 149)
        Me.TextBox3_14.Margin = New System.Windows.Forms.Padding(6, 3, 6, 3)
        Me.TextBox3_14.Name = "TextBox3_14"
        Me.TextBox3_14.ReadOnly = True
        Me.TextBox3_14.Size = New System.Drawing.Size(21, 21)
        Me.TextBox3_14.TabIndex = 264
        Me.TextBox3_14.Text = "15"
        Me.TextBox3_14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3_13
        '
        Me.TextBox3_13.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox3_13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox3_13.Location = New System.Drawing.Point(54, 117)
        Me.TextBox3_13.Margin = New System.Windows.Forms.Padding(6, 3, 6, 3)
        Me.TextBox3_13.Name = "TextBox3_13"
        Me.TextBox3_13.ReadOnly = True
        Me.TextBox3_13.Size = New System.Drawing.Size(21, 21)
        Me.TextBox3_13.TabIndex = 263
        Me.TextBox3_13.Text = "14"
        Me.TextBox3_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3_12
        '
        Me.TextBox3_12.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox3_12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox3_12.Location = New System.Drawing.Point(54, 85)
        Me.TextBox3_12.Margin = New System.Windows.Forms.Padding(6, 3, 6, 3)
        Me.TextBox3_12.Name = "TextBox3_12"
        Me.TextBox3_12.ReadOnly = True
        Me.TextBox3_12.Size = New System.Drawing.Size(21, 21)
        Me.TextBox3_12.TabIndex = 262
        Me.TextBox3_12.Text = "13"
        Me.TextBox3_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3_11
        '
        Me.TextBox3_11.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox3_11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox3_11.Location = New System.Drawing.Point(54, 53)
        Me.TextBox3_11.Margin = New System.Windows.Forms.Padding(6, 3, 6, 3)
        Me.TextBox3_11.Name = "TextBox3_11"
        Me.TextBox3_11.ReadOnly = True
        Me.TextBox3_11.Size = New System.Drawing.Size(21, 21)
        Me.TextBox3_11.TabIndex = 261
        Me.TextBox3_11.Text = "12"
        Me.TextBox3_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3_10
        '
        Me.TextBox3_10.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox3_10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox3_10.Location = New System.Drawing.Point(55, 21)
        Me.TextBox3_10.Margin = New System.Windows.Forms.Padding(6, 3, 6, 3)
        Me.TextBox3_10.Name = "TextBox3_10"
        Me.TextBox3_10.ReadOnly = True
        Me.TextBox3_10.Size = New System.Drawing.Size(21, 21)
        Me.TextBox3_10.TabIndex = 260
        Me.TextBox3_10.Text = "11"
        Me.TextBox3_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3_9
        '
        Me.TextBox3_9.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox3_9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox3_9.Location = New System.Drawing.Point(8, 309)
        Me.TextBox3_9.Margin = New System.Windows.Forms.Padding(6, 3, 6, 3)
        Me.TextBox3_9.Name = "TextBox3_9"
        Me.TextBox3_9.ReadOnly = True
        Me.TextBox3_9.Size = New System.Drawing.Size(21, 21)
        Me.TextBox3_9.TabIndex = 259
        Me.TextBox3_9.Text = "10"
        Me.TextBox3_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3_8
        '
        Me.TextBox3_8.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox3_8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox3_8.Location = New System.Drawing.Point(9, 277)
        Me.TextBox3_8.Margin = New System.Windows.Forms.Padding(6, 3, 6, 3)
        Me.TextBox3_8.Name = "TextBox3_8"
        Me.TextBox3_8.ReadOnly = True
        Me.TextBox3_8.Size = New System.Drawing.Size(21, 21)
        Me.TextBox3_8.TabIndex = 258
        Me.TextBox3_8.Text = "9"
        Me.TextBox3_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3_7
        '
        Me.TextBox3_7.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox3_7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox3_7.Location = New System.Drawing.Point(8, 245)
        Me.TextBox3_7.Margin = New System.Windows.Forms.Padding(6, 3, 6, 3)
        Me.TextBox3_7.Name = "TextBox3_7"
        Me.TextBox3_7.ReadOnly = True
        Me.TextBox3_7.Size = New System.Drawing.Size(21, 21)
        Me.TextBox3_7.TabIndex = 257
        Me.TextBox3_7.Text = "8"
        Me.TextBox3_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3_6
        '
        Me.TextBox3_6.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox3_6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox3_6.Location = New System.Drawing.Point(9, 213)
        Me.TextBox3_6.Margin = New System.Windows.Forms.Padding(6, 3, 6, 3)
        Me.TextBox3_6.Name = "TextBox3_6"
        Me.TextBox3_6.ReadOnly = True
        Me.TextBox3_6.Size = New System.Drawing.Size(21, 21)
        Me.TextBox3_6.TabIndex = 256
        Me.TextBox3_6.Text = "7"
        Me.TextBox3_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3_5
        '
        Me.TextBox3_5.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox3_5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox3_5.Location = New System.Drawing.Point(9, 181)
        Me.TextBox3_5.Margin = New System.Windows.Forms.Padding(6, 3, 6, 3)
        Me.TextBox3_5.Name = "TextBox3_5"
        Me.TextBox3_5.ReadOnly = True
        Me.TextBox3_5.Size = New System.Drawing.Size(21, 21)
        Me.TextBox3_5.TabIndex = 255
        Me.TextBox3_5.Text = "6"
        Me.TextBox3_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3_4
        '
        Me.TextBox3_4.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox3_4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox3_4.Location = New System.Drawing.Point(9, 149)
        Me.TextBox3_4.Margin = New System.Windows.Forms.Padding(6, 3, 6, 3)
        Me.TextBox3_4.Name = "TextBox3_4"
        Me.TextBox3_4.ReadOnly = True
        Me.TextBox3_4.Size = New System.Drawing.Size(21, 21)
        Me.TextBox3_4.TabIndex = 254
        Me.TextBox3_4.Text = "5"
        Me.TextBox3_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3_3
        '
        Me.TextBox3_3.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox3_3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox3_3.Location = New System.Drawing.Point(9, 117)
        Me.TextBox3_3.Margin = New System.Windows.Forms.Padding(6, 3, 6, 3)
        Me.TextBox3_3.Name = "TextBox3_3"
        Me.TextBox3_3.ReadOnly = True
        Me.TextBox3_3.Size = New System.Drawing.Size(21, 21)
        Me.TextBox3_3.TabIndex = 253
        Me.TextBox3_3.Text = "4"
        Me.TextBox3_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3_2
        '
        Me.TextBox3_2.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox3_2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox3_2.Location = New System.Drawing.Point(9, 85)
        Me.TextBox3_2.Margin = New System.Windows.Forms.Padding(6, 3, 6, 3)
        Me.TextBox3_2.Name = "TextBox3_2"
        Me.TextBox3_2.ReadOnly = True
        Me.TextBox3_2.Size = New System.Drawing.Size(21, 21)
        Me.TextBox3_2.TabIndex = 252
        Me.TextBox3_2.Text = "3"
        Me.TextBox3_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3_1
        '
        Me.TextBox3_1.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox3_1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox3_1.Location = New System.Drawing.Point(9, 53)
        Me.TextBox3_1.Margin = New System.Windows.Forms.Padding(6, 3, 6, 3)
        Me.TextBox3_1.Name = "TextBox3_1"
        Me.TextBox3_1.ReadOnly = True
        Me.TextBox3_1.Size = New System.Drawing.Size(21, 21)
        Me.TextBox3_1.TabIndex = 251
        Me.TextBox3_1.Text = "2"
        Me.TextBox3_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3_0
        '
        Me.TextBox3_0.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox3_0.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox3_0.Location = New System.Drawing.Point(9, 21)
        Me.TextBox3_0.Margin = New System.Windows.Forms.Padding(6, 3, 6, 3)
        Me.TextBox3_0.Name = "TextBox3_0"
        Me.TextBox3_0.ReadOnly = True
        Me.TextBox3_0.Size = New System.Drawing.Size(21, 21)
        Me.TextBox3_0.TabIndex = 250
        Me.TextBox3_0.Text = "1"
        Me.TextBox3_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FrmPreselezioni
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(497, 365)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Slabel0)
        Me.Controls.Add(Me.Slabel1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "FrmPreselezioni"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Preselezioni"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.AxiSwitchToggleX1_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxiSwitchToggleX1_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxiSwitchToggleX1_0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Private WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Private WithEvents HScrollBar1_5 As System.Windows.Forms.HScrollBar
    Private WithEvents TextBox1_5 As System.Windows.Forms.TextBox
    Friend WithEvents Label1_5 As System.Windows.Forms.Label
    Private WithEvents HScrollBar1_4 As System.Windows.Forms.HScrollBar
    Private WithEvents TextBox1_4 As System.Windows.Forms.TextBox
    Friend WithEvents Label1_4 As System.Windows.Forms.Label
    Private WithEvents HScrollBar1_3 As System.Windows.Forms.HScrollBar
    Private WithEvents TextBox1_3 As System.Windows.Forms.TextBox
    Friend WithEvents Label1_3 As System.Windows.Forms.Label
    Private WithEvents HScrollBar1_2 As System.Windows.Forms.HScrollBar
    Private WithEvents TextBox1_2 As System.Windows.Forms.TextBox
    Friend WithEvents Label1_2 As System.Windows.Forms.Label
    Private WithEvents HScrollBar1_1 As System.Windows.Forms.HScrollBar
    Private WithEvents TextBox1_1 As System.Windows.Forms.TextBox
    Friend WithEvents Label1_1 As System.Windows.Forms.Label
    Private WithEvents HScrollBar1_0 As System.Windows.Forms.HScrollBar
    Private WithEvents TextBox1_0 As System.Windows.Forms.TextBox
    Private WithEvents Label1_0 As System.Windows.Forms.Label
    Public WithEvents Slabel0 As System.Windows.Forms.Label
    Public WithEvents Slabel1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Private WithEvents TextBox3_15 As System.Windows.Forms.TextBox
    Private WithEvents TextBox3_14 As System.Windows.Forms.TextBox
    Private WithEvents TextBox3_13 As System.Windows.Forms.TextBox
    Private WithEvents TextBox3_12 As System.Windows.Forms.TextBox
    Private WithEvents TextBox3_11 As System.Windows.Forms.TextBox
    Private WithEvents TextBox3_10 As System.Windows.Forms.TextBox
    Private WithEvents TextBox3_9 As System.Windows.Forms.TextBox
    Private WithEvents TextBox3_8 As System.Windows.Forms.TextBox
    Private WithEvents TextBox3_7 As System.Windows.Forms.TextBox
    Private WithEvents TextBox3_6 As System.Windows.Forms.TextBox
    Private WithEvents TextBox3_5 As System.Windows.Forms.TextBox
    Private WithEvents TextBox3_4 As System.Windows.Forms.TextBox
    Private WithEvents TextBox3_3 As System.Windows.Forms.TextBox
    Private WithEvents TextBox3_2 As System.Windows.Forms.TextBox
    Private WithEvents TextBox3_1 As System.Windows.Forms.TextBox
    Private WithEvents TextBox3_0 As System.Windows.Forms.TextBox
    Private WithEvents TextBox3_29 As System.Windows.Forms.TextBox
    Private WithEvents TextBox3_28 As System.Windows.Forms.TextBox
    Private WithEvents TextBox3_27 As System.Windows.Forms.TextBox
    Private WithEvents TextBox3_26 As System.Windows.Forms.TextBox
    Private WithEvents TextBox3_25 As System.Windows.Forms.TextBox
    Private WithEvents TextBox3_24 As System.Windows.Forms.TextBox
    Private WithEvents TextBox3_23 As System.Windows.Forms.TextBox
    Private WithEvents TextBox3_22 As System.Windows.Forms.TextBox
    Private WithEvents TextBox3_21 As System.Windows.Forms.TextBox
    Private WithEvents TextBox3_20 As System.Windows.Forms.TextBox
    Private WithEvents TextBox3_19 As System.Windows.Forms.TextBox
    Private WithEvents TextBox3_18 As System.Windows.Forms.TextBox
    Private WithEvents TextBox3_17 As System.Windows.Forms.TextBox
    Private WithEvents TextBox3_16 As System.Windows.Forms.TextBox
    Private WithEvents HScrollBar1_9 As System.Windows.Forms.HScrollBar
    Private WithEvents TextBox1_9 As System.Windows.Forms.TextBox
    Friend WithEvents Label1_9 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1_8 As System.Windows.Forms.Label
    Friend WithEvents AxiSwitchToggleX1_2 As AxisDigitalLibrary.AxiSwitchToggleX
    Friend WithEvents Label1_7 As System.Windows.Forms.Label
    Friend WithEvents AxiSwitchToggleX1_1 As AxisDigitalLibrary.AxiSwitchToggleX
    Friend WithEvents Label2_12 As System.Windows.Forms.Label
    Friend WithEvents Label2_11 As System.Windows.Forms.Label
    Friend WithEvents Label1_6 As System.Windows.Forms.Label
    Friend WithEvents AxiSwitchToggleX1_0 As AxisDigitalLibrary.AxiSwitchToggleX
End Class
