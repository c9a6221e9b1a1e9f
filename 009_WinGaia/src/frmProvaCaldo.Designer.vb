<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmProvaCaldo
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmProvaCaldo))
        Me.Slabel0 = New System.Windows.Forms.Label
        Me.Slabel1 = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label2_24 = New System.Windows.Forms.Label
        Me.Label2_23 = New System.Windows.Forms.Label
        Me.Label2_22 = New System.Windows.Forms.Label
        Me.Label2_21 = New System.Windows.Forms.Label
        Me.Label1_24 = New System.Windows.Forms.Label
        Me.Label1_23 = New System.Windows.Forms.Label
        Me.Label1_22 = New System.Windows.Forms.Label
        Me.Label1_21 = New System.Windows.Forms.Label
        Me.Label2_20 = New System.Windows.Forms.Label
        Me.Label2_19 = New System.Windows.Forms.Label
        Me.Label2_18 = New System.Windows.Forms.Label
        Me.Label2_17 = New System.Windows.Forms.Label
        Me.Label2_16 = New System.Windows.Forms.Label
        Me.Label2_15 = New System.Windows.Forms.Label
        Me.Label2_14 = New System.Windows.Forms.Label
        Me.Label2_13 = New System.Windows.Forms.Label
        Me.Label2_12 = New System.Windows.Forms.Label
        Me.Label2_11 = New System.Windows.Forms.Label
        Me.Label2_10 = New System.Windows.Forms.Label
        Me.Label2_9 = New System.Windows.Forms.Label
        Me.Label2_8 = New System.Windows.Forms.Label
        Me.Label2_7 = New System.Windows.Forms.Label
        Me.Label2_6 = New System.Windows.Forms.Label
        Me.Label2_5 = New System.Windows.Forms.Label
        Me.Label2_4 = New System.Windows.Forms.Label
        Me.Label2_3 = New System.Windows.Forms.Label
        Me.Label2_2 = New System.Windows.Forms.Label
        Me.Label2_1 = New System.Windows.Forms.Label
        Me.Label1_20 = New System.Windows.Forms.Label
        Me.Label1_19 = New System.Windows.Forms.Label
        Me.Label1_18 = New System.Windows.Forms.Label
        Me.Label1_17 = New System.Windows.Forms.Label
        Me.Label1_16 = New System.Windows.Forms.Label
        Me.Label1_15 = New System.Windows.Forms.Label
        Me.Label1_14 = New System.Windows.Forms.Label
        Me.Label1_13 = New System.Windows.Forms.Label
        Me.Label1_12 = New System.Windows.Forms.Label
        Me.Label1_11 = New System.Windows.Forms.Label
        Me.Label1_10 = New System.Windows.Forms.Label
        Me.Label1_9 = New System.Windows.Forms.Label
        Me.Label1_8 = New System.Windows.Forms.Label
        Me.Label1_7 = New System.Windows.Forms.Label
        Me.Label1_6 = New System.Windows.Forms.Label
        Me.Label1_5 = New System.Windows.Forms.Label
        Me.Label1_4 = New System.Windows.Forms.Label
        Me.Label1_3 = New System.Windows.Forms.Label
        Me.Label1_2 = New System.Windows.Forms.Label
        Me.Label1_1 = New System.Windows.Forms.Label
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label6_24 = New System.Windows.Forms.Label
        Me.Label6_23 = New System.Windows.Forms.Label
        Me.Label6_22 = New System.Windows.Forms.Label
        Me.Label6_21 = New System.Windows.Forms.Label
        Me.Label5_24 = New System.Windows.Forms.Label
        Me.Label5_23 = New System.Windows.Forms.Label
        Me.Label5_22 = New System.Windows.Forms.Label
        Me.Label5_21 = New System.Windows.Forms.Label
        Me.Label6_20 = New System.Windows.Forms.Label
        Me.Label6_19 = New System.Windows.Forms.Label
        Me.Label6_18 = New System.Windows.Forms.Label
        Me.Label6_17 = New System.Windows.Forms.Label
        Me.Label6_16 = New System.Windows.Forms.Label
        Me.Label6_15 = New System.Windows.Forms.Label
        Me.Label6_14 = New System.Windows.Forms.Label
        Me.Label6_13 = New System.Windows.Forms.Label
        Me.Label6_12 = New System.Windows.Forms.Label
        Me.Label6_11 = New System.Windows.Forms.Label
        Me.Label6_10 = New System.Windows.Forms.Label
        Me.Label6_9 = New System.Windows.Forms.Label
        Me.Label6_8 = New System.Windows.Forms.Label
        Me.Label6_7 = New System.Windows.Forms.Label
        Me.Label6_6 = New System.Windows.Forms.Label
        Me.Label6_5 = New System.Windows.Forms.Label
        Me.Label6_4 = New System.Windows.Forms.Label
        Me.Label6_3 = New System.Windows.Forms.Label
        Me.Label6_2 = New System.Windows.Forms.Label
        Me.Label6_1 = New System.Windows.Forms.Label
        Me.Label5_20 = New System.Windows.Forms.Label
        Me.Label5_19 = New System.Windows.Forms.Label
        Me.Label5_18 = New System.Windows.Forms.Label
        Me.Label5_17 = New System.Windows.Forms.Label
        Me.Label5_16 = New System.Windows.Forms.Label
        Me.Label5_15 = New System.Windows.Forms.Label
        Me.Label5_14 = New System.Windows.Forms.Label
        Me.Label5_13 = New System.Windows.Forms.Label
        Me.Label5_12 = New System.Windows.Forms.Label
        Me.Label5_11 = New System.Windows.Forms.Label
        Me.Label5_10 = New System.Windows.Forms.Label
        Me.Label5_9 = New System.Windows.Forms.Label
        Me.Label5_8 = New System.Windows.Forms.Label
        Me.Label5_7 = New System.Windows.Forms.Label
        Me.Label5_6 = New System.Windows.Forms.Label
        Me.Label5_5 = New System.Windows.Forms.Label
        Me.Label5_4 = New System.Windows.Forms.Label
        Me.Label5_3 = New System.Windows.Forms.Label
        Me.Label5_2 = New System.Windows.Forms.Label
        Me.Label5_1 = New System.Windows.Forms.Label
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Slabel0
        '
        Me.Slabel0.BackColor = System.Drawing.Color.Red
        Me.Slabel0.Location = New System.Drawing.Point(263, 2)
        Me.Slabel0.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Slabel0.Name = "Slabel0"
        Me.Slabel0.Size = New System.Drawing.Size(21, 17)
        Me.Slabel0.TabIndex = 837
        Me.Slabel0.Visible = False
        '
        'Slabel1
        '
        Me.Slabel1.BackColor = System.Drawing.Color.Red
        Me.Slabel1.Location = New System.Drawing.Point(232, 2)
        Me.Slabel1.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Slabel1.Name = "Slabel1"
        Me.Slabel1.Size = New System.Drawing.Size(21, 17)
        Me.Slabel1.TabIndex = 838
        Me.Slabel1.Visible = False
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(12, 12)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(469, 565)
        Me.TabControl1.TabIndex = 836
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(461, 539)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Non Azzerabili"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Location = New System.Drawing.Point(274, 483)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(181, 45)
        Me.GroupBox1.TabIndex = 831
        Me.GroupBox1.TabStop = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label7.Location = New System.Drawing.Point(22, 20)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(85, 13)
        Me.Label7.TabIndex = 833
        Me.Label7.Text = "Battute Prova"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label3.Location = New System.Drawing.Point(115, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(60, 21)
        Me.Label3.TabIndex = 793
        Me.Label3.Text = " "
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label2_24)
        Me.GroupBox2.Controls.Add(Me.Label2_23)
        Me.GroupBox2.Controls.Add(Me.Label2_22)
        Me.GroupBox2.Controls.Add(Me.Label2_21)
        Me.GroupBox2.Controls.Add(Me.Label1_24)
        Me.GroupBox2.Controls.Add(Me.Label1_23)
        Me.GroupBox2.Controls.Add(Me.Label1_22)
        Me.GroupBox2.Controls.Add(Me.Label1_21)
        Me.GroupBox2.Controls.Add(Me.Label2_20)
        Me.GroupBox2.Controls.Add(Me.Label2_19)
        Me.GroupBox2.Controls.Add(Me.Label2_18)
        Me.GroupBox2.Controls.Add(Me.Label2_17)
        Me.GroupBox2.Controls.Add(Me.Label2_16)
        Me.GroupBox2.Controls.Add(Me.Label2_15)
        Me.GroupBox2.Controls.Add(Me.Label2_14)
        Me.GroupBox2.Controls.Add(Me.Label2_13)
        Me.GroupBox2.Controls.Add(Me.Label2_12)
        Me.GroupBox2.Controls.Add(Me.Label2_11)
        Me.GroupBox2.Controls.Add(Me.Label2_10)
        Me.GroupBox2.Controls.Add(Me.Label2_9)
        Me.GroupBox2.Controls.Add(Me.Label2_8)
        Me.GroupBox2.Controls.Add(Me.Label2_7)
        Me.GroupBox2.Controls.Add(Me.Label2_6)
        Me.GroupBox2.Controls.Add(Me.Label2_5)
        Me.GroupBox2.Controls.Add(Me.Label2_4)
        Me.GroupBox2.Controls.Add(Me.Label2_3)
        Me.GroupBox2.Controls.Add(Me.Label2_2)
        Me.GroupBox2.Controls.Add(Me.Label2_1)
        Me.GroupBox2.Controls.Add(Me.Label1_20)
        Me.GroupBox2.Controls.Add(Me.Label1_19)
        Me.GroupBox2.Controls.Add(Me.Label1_18)
        Me.GroupBox2.Controls.Add(Me.Label1_17)
        Me.GroupBox2.Controls.Add(Me.Label1_16)
        Me.GroupBox2.Controls.Add(Me.Label1_15)
        Me.GroupBox2.Controls.Add(Me.Label1_14)
        Me.GroupBox2.Controls.Add(Me.Label1_13)
        Me.GroupBox2.Controls.Add(Me.Label1_12)
        Me.GroupBox2.Controls.Add(Me.Label1_11)
        Me.GroupBox2.Controls.Add(Me.Label1_10)
        Me.GroupBox2.Controls.Add(Me.Label1_9)
        Me.GroupBox2.Controls.Add(Me.Label1_8)
        Me.GroupBox2.Controls.Add(Me.Label1_7)
        Me.GroupBox2.Controls.Add(Me.Label1_6)
        Me.GroupBox2.Controls.Add(Me.Label1_5)
        Me.GroupBox2.Controls.Add(Me.Label1_4)
        Me.GroupBox2.Controls.Add(Me.Label1_3)
        Me.GroupBox2.Controls.Add(Me.Label1_2)
        Me.GroupBox2.Controls.Add(Me.Label1_1)
        Me.GroupBox2.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(449, 474)
        Me.GroupBox2.TabIndex = 824
        Me.GroupBox2.TabStop = False
        '
        'Label2_24
        '
        Me.Label2_24.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_24.Location = New System.Drawing.Point(233, 79)
        Me.Label2_24.Name = "Label2_24"
        Me.Label2_24.Size = New System.Drawing.Size(60, 21)
        Me.Label2_24.TabIndex = 855
        Me.Label2_24.Text = " "
        Me.Label2_24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2_23
        '
        Me.Label2_23.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_23.Location = New System.Drawing.Point(233, 58)
        Me.Label2_23.Name = "Label2_23"
        Me.Label2_23.Size = New System.Drawing.Size(60, 21)
        Me.Label2_23.TabIndex = 854
        Me.Label2_23.Text = " "
        Me.Label2_23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2_22
        '
        Me.Label2_22.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_22.Location = New System.Drawing.Point(233, 37)
        Me.Label2_22.Name = "Label2_22"
        Me.Label2_22.Size = New System.Drawing.Size(60, 21)
        Me.Label2_22.TabIndex = 853
        Me.Label2_22.Text = " "
        Me.Label2_22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2_21
        '
        Me.Label2_21.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_21.Location = New System.Drawing.Point(233, 16)
        Me.Label2_21.Name = "Label2_21"
        Me.Label2_21.Size = New System.Drawing.Size(60, 21)
        Me.Label2_21.TabIndex = 852
        Me.Label2_21.Text = " "
        Me.Label2_21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1_24
        '
        Me.Label1_24.AutoSize = True
        Me.Label1_24.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_24.Location = New System.Drawing.Point(154, 81)
        Me.Label1_24.Name = "Label1_24"
        Me.Label1_24.Size = New System.Drawing.Size(73, 13)
        Me.Label1_24.TabIndex = 835
        Me.Label1_24.Text = "Selezione"
        '
        'Label1_23
        '
        Me.Label1_23.AutoSize = True
        Me.Label1_23.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_23.Location = New System.Drawing.Point(154, 60)
        Me.Label1_23.Name = "Label1_23"
        Me.Label1_23.Size = New System.Drawing.Size(73, 13)
        Me.Label1_23.TabIndex = 834
        Me.Label1_23.Text = "Selezione"
        '
        'Label1_22
        '
        Me.Label1_22.AutoSize = True
        Me.Label1_22.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_22.Location = New System.Drawing.Point(154, 39)
        Me.Label1_22.Name = "Label1_22"
        Me.Label1_22.Size = New System.Drawing.Size(73, 13)
        Me.Label1_22.TabIndex = 833
        Me.Label1_22.Text = "Selezione"
        '
        'Label1_21
        '
        Me.Label1_21.AutoSize = True
        Me.Label1_21.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_21.Location = New System.Drawing.Point(154, 18)
        Me.Label1_21.Name = "Label1_21"
        Me.Label1_21.Size = New System.Drawing.Size(73, 13)
        Me.Label1_21.TabIndex = 832
        Me.Label1_21.Text = "Selezione"
        '
        'Label2_20
        '
        Me.Label2_20.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_20.Location = New System.Drawing.Point(88, 441)
        Me.Label2_20.Name = "Label2_20"
        Me.Label2_20.Size = New System.Drawing.Size(60, 21)
        Me.Label2_20.TabIndex = 811
        Me.Label2_20.Text = " "
        Me.Label2_20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2_19
        '
        Me.Label2_19.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_19.Location = New System.Drawing.Point(88, 420)
        Me.Label2_19.Name = "Label2_19"
        Me.Label2_19.Size = New System.Drawing.Size(60, 21)
        Me.Label2_19.TabIndex = 810
        Me.Label2_19.Text = " "
        Me.Label2_19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2_18
        '
        Me.Label2_18.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_18.Location = New System.Drawing.Point(88, 399)
        Me.Label2_18.Name = "Label2_18"
        Me.Label2_18.Size = New System.Drawing.Size(60, 21)
        Me.Label2_18.TabIndex = 809
        Me.Label2_18.Text = " "
        Me.Label2_18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2_17
        '
        Me.Label2_17.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_17.Location = New System.Drawing.Point(88, 378)
        Me.Label2_17.Name = "Label2_17"
        Me.Label2_17.Size = New System.Drawing.Size(60, 21)
        Me.Label2_17.TabIndex = 808
        Me.Label2_17.Text = " "
        Me.Label2_17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2_16
        '
        Me.Label2_16.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_16.Location = New System.Drawing.Point(88, 357)
        Me.Label2_16.Name = "Label2_16"
        Me.Label2_16.Size = New System.Drawing.Size(60, 21)
        Me.Label2_16.TabIndex = 807
        Me.Label2_16.Text = " "
        Me.Label2_16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2_15
        '
        Me.Label2_15.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_15.Location = New System.Drawing.Point(88, 336)
        Me.Label2_15.Name = "Label2_15"
        Me.Label2_15.Size = New System.Drawing.Size(60, 21)
        Me.Label2_15.TabIndex = 806
        Me.Label2_15.Text = " "
        Me.Label2_15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2_14
        '
        Me.Label2_14.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_14.Location = New System.Drawing.Point(88, 315)
        Me.Label2_14.Name = "Label2_14"
        Me.Label2_14.Size = New System.Drawing.Size(60, 21)
        Me.Label2_14.TabIndex = 805
        Me.Label2_14.Text = " "
        Me.Label2_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2_13
        '
        Me.Label2_13.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_13.Location = New System.Drawing.Point(88, 294)
        Me.Label2_13.Name = "Label2_13"
        Me.Label2_13.Size = New System.Drawing.Size(60, 21)
        Me.Label2_13.TabIndex = 804
        Me.Label2_13.Text = " "
        Me.Label2_13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2_12
        '
        Me.Label2_12.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_12.Location = New System.Drawing.Point(88, 273)
        Me.Label2_12.Name = "Label2_12"
        Me.Label2_12.Size = New System.Drawing.Size(60, 21)
        Me.Label2_12.TabIndex = 803
        Me.Label2_12.Text = " "
        Me.Label2_12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2_11
        '
        Me.Label2_11.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_11.Location = New System.Drawing.Point(88, 252)
        Me.Label2_11.Name = "Label2_11"
        Me.Label2_11.Size = New System.Drawing.Size(60, 21)
        Me.Label2_11.TabIndex = 802
        Me.Label2_11.Text = " "
        Me.Label2_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2_10
        '
        Me.Label2_10.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_10.Location = New System.Drawing.Point(88, 205)
        Me.Label2_10.Name = "Label2_10"
        Me.Label2_10.Size = New System.Drawing.Size(60, 21)
        Me.Label2_10.TabIndex = 801
        Me.Label2_10.Text = " "
        Me.Label2_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2_9
        '
        Me.Label2_9.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_9.Location = New System.Drawing.Point(88, 184)
        Me.Label2_9.Name = "Label2_9"
        Me.Label2_9.Size = New System.Drawing.Size(60, 21)
        Me.Label2_9.TabIndex = 800
        Me.Label2_9.Text = " "
        Me.Label2_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2_8
        '
        Me.Label2_8.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_8.Location = New System.Drawing.Point(88, 163)
        Me.Label2_8.Name = "Label2_8"
        Me.Label2_8.Size = New System.Drawing.Size(60, 21)
        Me.Label2_8.TabIndex = 799
        Me.Label2_8.Text = " "
        Me.Label2_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2_7
        '
        Me.Label2_7.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_7.Location = New System.Drawing.Point(88, 142)
        Me.Label2_7.Name = "Label2_7"
        Me.Label2_7.Size = New System.Drawing.Size(60, 21)
        Me.Label2_7.TabIndex = 798
        Me.Label2_7.Text = " "
        Me.Label2_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2_6
        '
        Me.Label2_6.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_6.Location = New System.Drawing.Point(88, 121)
        Me.Label2_6.Name = "Label2_6"
        Me.Label2_6.Size = New System.Drawing.Size(60, 21)
        Me.Label2_6.TabIndex = 797
        Me.Label2_6.Text = " "
        Me.Label2_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2_5
        '
        Me.Label2_5.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_5.Location = New System.Drawing.Point(88, 100)
        Me.Label2_5.Name = "Label2_5"
        Me.Label2_5.Size = New System.Drawing.Size(60, 21)
        Me.Label2_5.TabIndex = 796
        Me.Label2_5.Text = " "
        Me.Label2_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2_4
        '
        Me.Label2_4.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_4.Location = New System.Drawing.Point(88, 79)
        Me.Label2_4.Name = "Label2_4"
        Me.Label2_4.Size = New System.Drawing.Size(60, 21)
        Me.Label2_4.TabIndex = 795
        Me.Label2_4.Text = " "
        Me.Label2_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2_3
        '
        Me.Label2_3.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_3.Location = New System.Drawing.Point(88, 58)
        Me.Label2_3.Name = "Label2_3"
        Me.Label2_3.Size = New System.Drawing.Size(60, 21)
        Me.Label2_3.TabIndex = 794
        Me.Label2_3.Text = " "
        Me.Label2_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2_2
        '
        Me.Label2_2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_2.Location = New System.Drawing.Point(88, 37)
        Me.Label2_2.Name = "Label2_2"
        Me.Label2_2.Size = New System.Drawing.Size(60, 21)
        Me.Label2_2.TabIndex = 793
        Me.Label2_2.Text = " "
        Me.Label2_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2_1
        '
        Me.Label2_1.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_1.Location = New System.Drawing.Point(88, 16)
        Me.Label2_1.Name = "Label2_1"
        Me.Label2_1.Size = New System.Drawing.Size(60, 21)
        Me.Label2_1.TabIndex = 792
        Me.Label2_1.Text = " "
        Me.Label2_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1_20
        '
        Me.Label1_20.AutoSize = True
        Me.Label1_20.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_20.Location = New System.Drawing.Point(9, 445)
        Me.Label1_20.Name = "Label1_20"
        Me.Label1_20.Size = New System.Drawing.Size(73, 13)
        Me.Label1_20.TabIndex = 791
        Me.Label1_20.Text = "Selezione"
        '
        'Label1_19
        '
        Me.Label1_19.AutoSize = True
        Me.Label1_19.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_19.Location = New System.Drawing.Point(9, 424)
        Me.Label1_19.Name = "Label1_19"
        Me.Label1_19.Size = New System.Drawing.Size(73, 13)
        Me.Label1_19.TabIndex = 790
        Me.Label1_19.Text = "Selezione"
        '
        'Label1_18
        '
        Me.Label1_18.AutoSize = True
        Me.Label1_18.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_18.Location = New System.Drawing.Point(9, 403)
        Me.Label1_18.Name = "Label1_18"
        Me.Label1_18.Size = New System.Drawing.Size(73, 13)
        Me.Label1_18.TabIndex = 789
        Me.Label1_18.Text = "Selezione"
        '
        'Label1_17
        '
        Me.Label1_17.AutoSize = True
        Me.Label1_17.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_17.Location = New System.Drawing.Point(9, 382)
        Me.Label1_17.Name = "Label1_17"
        Me.Label1_17.Size = New System.Drawing.Size(73, 13)
        Me.Label1_17.TabIndex = 788
        Me.Label1_17.Text = "Selezione"
        '
        'Label1_16
        '
        Me.Label1_16.AutoSize = True
        Me.Label1_16.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_16.Location = New System.Drawing.Point(9, 361)
        Me.Label1_16.Name = "Label1_16"
        Me.Label1_16.Size = New System.Drawing.Size(73, 13)
        Me.Label1_16.TabIndex = 787
        Me.Label1_16.Text = "Selezione"
        '
        'Label1_15
        '
        Me.Label1_15.AutoSize = True
        Me.Label1_15.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_15.Location = New System.Drawing.Point(9, 340)
        Me.Label1_15.Name = "Label1_15"
        Me.Label1_15.Size = New System.Drawing.Size(73, 13)
        Me.Label1_15.TabIndex = 786
        Me.Label1_15.Text = "Selezione"
        '
        'Label1_14
        '
        Me.Label1_14.AutoSize = True
        Me.Label1_14.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_14.Location = New System.Drawing.Point(9, 319)
        Me.Label1_14.Name = "Label1_14"
        Me.Label1_14.Size = New System.Drawing.Size(73, 13)
        Me.Label1_14.TabIndex = 785
        Me.Label1_14.Text = "Selezione"
        '
        'Label1_13
        '
        Me.Label1_13.AutoSize = True
        Me.Label1_13.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_13.Location = New System.Drawing.Point(9, 298)
        Me.Label1_13.Name = "Label1_13"
        Me.Label1_13.Size = New System.Drawing.Size(73, 13)
        Me.Label1_13.TabIndex = 784
        Me.Label1_13.Text = "Selezione"
        '
        'Label1_12
        '
        Me.Label1_12.AutoSize = True
        Me.Label1_12.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_12.Location = New System.Drawing.Point(9, 277)
        Me.Label1_12.Name = "Label1_12"
        Me.Label1_12.Size = New System.Drawing.Size(73, 13)
        Me.Label1_12.TabIndex = 783
        Me.Label1_12.Text = "Selezione"
        '
        'Label1_11
        '
        Me.Label1_11.AutoSize = True
        Me.Label1_11.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_11.Location = New System.Drawing.Point(9, 256)
        Me.Label1_11.Name = "Label1_11"
        Me.Label1_11.Size = New System.Drawing.Size(73, 13)
        Me.Label1_11.TabIndex = 782
        Me.Label1_11.Text = "Selezione"
        '
        'Label1_10
        '
        Me.Label1_10.AutoSize = True
        Me.Label1_10.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_10.Location = New System.Drawing.Point(9, 207)
        Me.Label1_10.Name = "Label1_10"
        Me.Label1_10.Size = New System.Drawing.Size(73, 13)
        Me.Label1_10.TabIndex = 781
        Me.Label1_10.Text = "Selezione"
        '
        'Label1_9
        '
        Me.Label1_9.AutoSize = True
        Me.Label1_9.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_9.Location = New System.Drawing.Point(9, 186)
        Me.Label1_9.Name = "Label1_9"
        Me.Label1_9.Size = New System.Drawing.Size(73, 13)
        Me.Label1_9.TabIndex = 780
        Me.Label1_9.Text = "Selezione"
        '
        'Label1_8
        '
        Me.Label1_8.AutoSize = True
        Me.Label1_8.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_8.Location = New System.Drawing.Point(9, 165)
        Me.Label1_8.Name = "Label1_8"
        Me.Label1_8.Size = New System.Drawing.Size(73, 13)
        Me.Label1_8.TabIndex = 779
        Me.Label1_8.Text = "Selezione"
        '
        'Label1_7
        '
        Me.Label1_7.AutoSize = True
        Me.Label1_7.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_7.Location = New System.Drawing.Point(9, 144)
        Me.Label1_7.Name = "Label1_7"
        Me.Label1_7.Size = New System.Drawing.Size(73, 13)
        Me.Label1_7.TabIndex = 778
        Me.Label1_7.Text = "Selezione"
        '
        'Label1_6
        '
        Me.Label1_6.AutoSize = True
        Me.Label1_6.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_6.Location = New System.Drawing.Point(9, 123)
        Me.Label1_6.Name = "Label1_6"
        Me.Label1_6.Size = New System.Drawing.Size(73, 13)
        Me.Label1_6.TabIndex = 777
        Me.Label1_6.Text = "Selezione"
        '
        'Label1_5
        '
        Me.Label1_5.AutoSize = True
        Me.Label1_5.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_5.Location = New System.Drawing.Point(9, 102)
        Me.Label1_5.Name = "Label1_5"
        Me.Label1_5.Size = New System.Drawing.Size(73, 13)
        Me.Label1_5.TabIndex = 776
        Me.Label1_5.Text = "Selezione"
        '
        'Label1_4
        '
        Me.Label1_4.AutoSize = True
        Me.Label1_4.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_4.Location = New System.Drawing.Point(9, 81)
        Me.Label1_4.Name = "Label1_4"
        Me.Label1_4.Size = New System.Drawing.Size(73, 13)
        Me.Label1_4.TabIndex = 775
        Me.Label1_4.Text = "Selezione"
        '
        'Label1_3
        '
        Me.Label1_3.AutoSize = True
        Me.Label1_3.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_3.Location = New System.Drawing.Point(9, 60)
        Me.Label1_3.Name = "Label1_3"
        Me.Label1_3.Size = New System.Drawing.Size(73, 13)
        Me.Label1_3.TabIndex = 774
        Me.Label1_3.Text = "Selezione"
        '
        'Label1_2
        '
        Me.Label1_2.AutoSize = True
        Me.Label1_2.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_2.Location = New System.Drawing.Point(9, 39)
        Me.Label1_2.Name = "Label1_2"
        Me.Label1_2.Size = New System.Drawing.Size(73, 13)
        Me.Label1_2.TabIndex = 773
        Me.Label1_2.Text = "Selezione"
        '
        'Label1_1
        '
        Me.Label1_1.AutoSize = True
        Me.Label1_1.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_1.Location = New System.Drawing.Point(9, 18)
        Me.Label1_1.Name = "Label1_1"
        Me.Label1_1.Size = New System.Drawing.Size(73, 13)
        Me.Label1_1.TabIndex = 772
        Me.Label1_1.Text = "Selezione"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.GroupBox4)
        Me.TabPage2.Controls.Add(Me.GroupBox3)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(461, 539)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Azzerabili"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label8)
        Me.GroupBox4.Controls.Add(Me.Label4)
        Me.GroupBox4.Location = New System.Drawing.Point(274, 483)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(181, 45)
        Me.GroupBox4.TabIndex = 832
        Me.GroupBox4.TabStop = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label8.Location = New System.Drawing.Point(22, 20)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(85, 13)
        Me.Label8.TabIndex = 833
        Me.Label8.Text = "Battute Prova"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4.Location = New System.Drawing.Point(115, 16)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(60, 21)
        Me.Label4.TabIndex = 793
        Me.Label4.Text = " "
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label6_24)
        Me.GroupBox3.Controls.Add(Me.Label6_23)
        Me.GroupBox3.Controls.Add(Me.Label6_22)
        Me.GroupBox3.Controls.Add(Me.Label6_21)
        Me.GroupBox3.Controls.Add(Me.Label5_24)
        Me.GroupBox3.Controls.Add(Me.Label5_23)
        Me.GroupBox3.Controls.Add(Me.Label5_22)
        Me.GroupBox3.Controls.Add(Me.Label5_21)
        Me.GroupBox3.Controls.Add(Me.Label6_20)
        Me.GroupBox3.Controls.Add(Me.Label6_19)
        Me.GroupBox3.Controls.Add(Me.Label6_18)
        Me.GroupBox3.Controls.Add(Me.Label6_17)
        Me.GroupBox3.Controls.Add(Me.Label6_16)
        Me.GroupBox3.Controls.Add(Me.Label6_15)
        Me.GroupBox3.Controls.Add(Me.Label6_14)
        Me.GroupBox3.Controls.Add(Me.Label6_13)
        Me.GroupBox3.Controls.Add(Me.Label6_12)
        Me.GroupBox3.Controls.Add(Me.Label6_11)
        Me.GroupBox3.Controls.Add(Me.Label6_10)
        Me.GroupBox3.Controls.Add(Me.Label6_9)
        Me.GroupBox3.Controls.Add(Me.Label6_8)
        Me.GroupBox3.Controls.Add(Me.Label6_7)
        Me.GroupBox3.Controls.Add(Me.Label6_6)
        Me.GroupBox3.Controls.Add(Me.Label6_5)
        Me.GroupBox3.Controls.Add(Me.Label6_4)
        Me.GroupBox3.Controls.Add(Me.Label6_3)
        Me.GroupBox3.Controls.Add(Me.Label6_2)
        Me.GroupBox3.Controls.Add(Me.Label6_1)
        Me.GroupBox3.Controls.Add(Me.Label5_20)
        Me.GroupBox3.Controls.Add(Me.Label5_19)
        Me.GroupBox3.Controls.Add(Me.Label5_18)
        Me.GroupBox3.Controls.Add(Me.Label5_17)
        Me.GroupBox3.Controls.Add(Me.Label5_16)
        Me.GroupBox3.Controls.Add(Me.Label5_15)
        Me.GroupBox3.Controls.Add(Me.Label5_14)
        Me.GroupBox3.Controls.Add(Me.Label5_13)
        Me.GroupBox3.Controls.Add(Me.Label5_12)
        Me.GroupBox3.Controls.Add(Me.Label5_11)
        Me.GroupBox3.Controls.Add(Me.Label5_10)
        Me.GroupBox3.Controls.Add(Me.Label5_9)
        Me.GroupBox3.Controls.Add(Me.Label5_8)
        Me.GroupBox3.Controls.Add(Me.Label5_7)
        Me.GroupBox3.Controls.Add(Me.Label5_6)
        Me.GroupBox3.Controls.Add(Me.Label5_5)
        Me.GroupBox3.Controls.Add(Me.Label5_4)
        Me.GroupBox3.Controls.Add(Me.Label5_3)
        Me.GroupBox3.Controls.Add(Me.Label5_2)
        Me.GroupBox3.Controls.Add(Me.Label5_1)
        Me.GroupBox3.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(449, 474)
        Me.GroupBox3.TabIndex = 824
        Me.GroupBox3.TabStop = False
        '
        'Label6_24
        '
        Me.Label6_24.BackColor = System.Drawing.SystemColors.Control
        Me.Label6_24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6_24.Location = New System.Drawing.Point(233, 79)
        Me.Label6_24.Name = "Label6_24"
        Me.Label6_24.Size = New System.Drawing.Size(60, 21)
        Me.Label6_24.TabIndex = 855
        Me.Label6_24.Text = " "
        Me.Label6_24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6_23
        '
        Me.Label6_23.BackColor = System.Drawing.SystemColors.Control
        Me.Label6_23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6_23.Location = New System.Drawing.Point(233, 58)
        Me.Label6_23.Name = "Label6_23"
        Me.Label6_23.Size = New System.Drawing.Size(60, 21)
        Me.Label6_23.TabIndex = 854
        Me.Label6_23.Text = " "
        Me.Label6_23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6_22
        '
        Me.Label6_22.BackColor = System.Drawing.SystemColors.Control
        Me.Label6_22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6_22.Location = New System.Drawing.Point(233, 37)
        Me.Label6_22.Name = "Label6_22"
        Me.Label6_22.Size = New System.Drawing.Size(60, 21)
        Me.Label6_22.TabIndex = 853
        Me.Label6_22.Text = " "
        Me.Label6_22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6_21
        '
        Me.Label6_21.BackColor = System.Drawing.SystemColors.Control
        Me.Label6_21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6_21.Location = New System.Drawing.Point(233, 16)
        Me.Label6_21.Name = "Label6_21"
        Me.Label6_21.Size = New System.Drawing.Size(60, 21)
        Me.Label6_21.TabIndex = 852
        Me.Label6_21.Text = " "
        Me.Label6_21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5_24
        '
        Me.Label5_24.AutoSize = True
        Me.Label5_24.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label5_24.Location = New System.Drawing.Point(154, 81)
        Me.Label5_24.Name = "Label5_24"
        Me.Label5_24.Size = New System.Drawing.Size(73, 13)
        Me.Label5_24.TabIndex = 835
        Me.Label5_24.Text = "Selezione"
        '
        'Label5_23
        '
        Me.Label5_23.AutoSize = True
        Me.Label5_23.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label5_23.Location = New System.Drawing.Point(154, 60)
        Me.Label5_23.Name = "Label5_23"
        Me.Label5_23.Size = New System.Drawing.Size(73, 13)
        Me.Label5_23.TabIndex = 834
        Me.Label5_23.Text = "Selezione"
        '
        'Label5_22
        '
        Me.Label5_22.AutoSize = True
        Me.Label5_22.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label5_22.Location = New System.Drawing.Point(154, 39)
        Me.Label5_22.Name = "Label5_22"
        Me.Label5_22.Size = New System.Drawing.Size(73, 13)
        Me.Label5_22.TabIndex = 833
        Me.Label5_22.Text = "Selezione"
        '
        'Label5_21
        '
        Me.Label5_21.AutoSize = True
        Me.Label5_21.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label5_21.Location = New System.Drawing.Point(154, 18)
        Me.Label5_21.Name = "Label5_21"
        Me.Label5_21.Size = New System.Drawing.Size(73, 13)
        Me.Label5_21.TabIndex = 832
        Me.Label5_21.Text = "Selezione"
        '
        'Label6_20
        '
        Me.Label6_20.BackColor = System.Drawing.SystemColors.Control
        Me.Label6_20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6_20.Location = New System.Drawing.Point(88, 441)
        Me.Label6_20.Name = "Label6_20"
        Me.Label6_20.Size = New System.Drawing.Size(60, 21)
        Me.Label6_20.TabIndex = 811
        Me.Label6_20.Text = " "
        Me.Label6_20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6_19
        '
        Me.Label6_19.BackColor = System.Drawing.SystemColors.Control
        Me.Label6_19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6_19.Location = New System.Drawing.Point(88, 420)
        Me.Label6_19.Name = "Label6_19"
        Me.Label6_19.Size = New System.Drawing.Size(60, 21)
        Me.Label6_19.TabIndex = 810
        Me.Label6_19.Text = " "
        Me.Label6_19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6_18
        '
        Me.Label6_18.BackColor = System.Drawing.SystemColors.Control
        Me.Label6_18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6_18.Location = New System.Drawing.Point(88, 399)
        Me.Label6_18.Name = "Label6_18"
        Me.Label6_18.Size = New System.Drawing.Size(60, 21)
        Me.Label6_18.TabIndex = 809
        Me.Label6_18.Text = " "
        Me.Label6_18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6_17
        '
        Me.Label6_17.BackColor = System.Drawing.SystemColors.Control
        Me.Label6_17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6_17.Location = New System.Drawing.Point(88, 378)
        Me.Label6_17.Name = "Label6_17"
        Me.Label6_17.Size = New System.Drawing.Size(60, 21)
        Me.Label6_17.TabIndex = 808
        Me.Label6_17.Text = " "
        Me.Label6_17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6_16
        '
        Me.Label6_16.BackColor = System.Drawing.SystemColors.Control
        Me.Label6_16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6_16.Location = New System.Drawing.Point(88, 357)
        Me.Label6_16.Name = "Label6_16"
        Me.Label6_16.Size = New System.Drawing.Size(60, 21)
        Me.Label6_16.TabIndex = 807
        Me.Label6_16.Text = " "
        Me.Label6_16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6_15
        '
        Me.Label6_15.BackColor = System.Drawing.SystemColors.Control
        Me.Label6_15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6_15.Location = New System.Drawing.Point(88, 336)
        Me.Label6_15.Name = "Label6_15"
        Me.Label6_15.Size = New System.Drawing.Size(60, 21)
        Me.Label6_15.TabIndex = 806
        Me.Label6_15.Text = " "
        Me.Label6_15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6_14
        '
        Me.Label6_14.BackColor = System.Drawing.SystemColors.Control
        Me.Label6_14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6_14.Location = New System.Drawing.Point(88, 315)
        Me.Label6_14.Name = "Label6_14"
        Me.Label6_14.Size = New System.Drawing.Size(60, 21)
        Me.Label6_14.TabIndex = 805
        Me.Label6_14.Text = " "
        Me.Label6_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6_13
        '
        Me.Label6_13.BackColor = System.Drawing.SystemColors.Control
        Me.Label6_13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6_13.Location = New System.Drawing.Point(88, 294)
        Me.Label6_13.Name = "Label6_13"
        Me.Label6_13.Size = New System.Drawing.Size(60, 21)
        Me.Label6_13.TabIndex = 804
        Me.Label6_13.Text = " "
        Me.Label6_13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6_12
        '
        Me.Label6_12.BackColor = System.Drawing.SystemColors.Control
        Me.Label6_12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6_12.Location = New System.Drawing.Point(88, 273)
        Me.Label6_12.Name = "Label6_12"
        Me.Label6_12.Size = New System.Drawing.Size(60, 21)
        Me.Label6_12.TabIndex = 803
        Me.Label6_12.Text = " "
        Me.Label6_12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6_11
        '
        Me.Label6_11.BackColor = System.Drawing.SystemColors.Control
        Me.Label6_11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6_11.Location = New System.Drawing.Point(88, 252)
        Me.Label6_11.Name = "Label6_11"
        Me.Label6_11.Size = New System.Drawing.Size(60, 21)
        Me.Label6_11.TabIndex = 802
        Me.Label6_11.Text = " "
        Me.Label6_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6_10
        '
        Me.Label6_10.BackColor = System.Drawing.SystemColors.Control
        Me.Label6_10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6_10.Location = New System.Drawing.Point(88, 205)
        Me.Label6_10.Name = "Label6_10"
        Me.Label6_10.Size = New System.Drawing.Size(60, 21)
        Me.Label6_10.TabIndex = 801
        Me.Label6_10.Text = " "
        Me.Label6_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6_9
        '
        Me.Label6_9.BackColor = System.Drawing.SystemColors.Control
        Me.Label6_9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6_9.Location = New System.Drawing.Point(88, 184)
        Me.Label6_9.Name = "Label6_9"
        Me.Label6_9.Size = New System.Drawing.Size(60, 21)
        Me.Label6_9.TabIndex = 800
        Me.Label6_9.Text = " "
        Me.Label6_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6_8
        '
        Me.Label6_8.BackColor = System.Drawing.SystemColors.Control
        Me.Label6_8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6_8.Location = New System.Drawing.Point(88, 163)
        Me.Label6_8.Name = "Label6_8"
        Me.Label6_8.Size = New System.Drawing.Size(60, 21)
        Me.Label6_8.TabIndex = 799
        Me.Label6_8.Text = " "
        Me.Label6_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6_7
        '
        Me.Label6_7.BackColor = System.Drawing.SystemColors.Control
        Me.Label6_7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6_7.Location = New System.Drawing.Point(88, 142)
        Me.Label6_7.Name = "Label6_7"
        Me.Label6_7.Size = New System.Drawing.Size(60, 21)
        Me.Label6_7.TabIndex = 798
        Me.Label6_7.Text = " "
        Me.Label6_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6_6
        '
        Me.Label6_6.BackColor = System.Drawing.SystemColors.Control
        Me.Label6_6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6_6.Location = New System.Drawing.Point(88, 121)
        Me.Label6_6.Name = "Label6_6"
        Me.Label6_6.Size = New System.Drawing.Size(60, 21)
        Me.Label6_6.TabIndex = 797
        Me.Label6_6.Text = " "
        Me.Label6_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6_5
        '
        Me.Label6_5.BackColor = System.Drawing.SystemColors.Control
        Me.Label6_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6_5.Location = New System.Drawing.Point(88, 100)
        Me.Label6_5.Name = "Label6_5"
        Me.Label6_5.Size = New System.Drawing.Size(60, 21)
        Me.Label6_5.TabIndex = 796
        Me.Label6_5.Text = " "
        Me.Label6_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6_4
        '
        Me.Label6_4.BackColor = System.Drawing.SystemColors.Control
        Me.Label6_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6_4.Location = New System.Drawing.Point(88, 79)
        Me.Label6_4.Name = "Label6_4"
        Me.Label6_4.Size = New System.Drawing.Size(60, 21)
        Me.Label6_4.TabIndex = 795
        Me.Label6_4.Text = " "
        Me.Label6_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6_3
        '
        Me.Label6_3.BackColor = System.Drawing.SystemColors.Control
        Me.Label6_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6_3.Location = New System.Drawing.Point(88, 58)
        Me.Label6_3.Name = "Label6_3"
        Me.Label6_3.Size = New System.Drawing.Size(60, 21)
        Me.Label6_3.TabIndex = 794
        Me.Label6_3.Text = " "
        Me.Label6_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6_2
        '
        Me.Label6_2.BackColor = System.Drawing.SystemColors.Control
        Me.Label6_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6_2.Location = New System.Drawing.Point(88, 37)
        Me.Label6_2.Name = "Label6_2"
        Me.Label6_2.Size = New System.Drawing.Size(60, 21)
        Me.Label6_2.TabIndex = 793
        Me.Label6_2.Text = " "
        Me.Label6_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6_1
        '
        Me.Label6_1.BackColor = System.Drawing.SystemColors.Control
        Me.Label6_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6_1.Location = New System.Drawing.Point(88, 16)
        Me.Label6_1.Name = "Label6_1"
        Me.Label6_1.Size = New System.Drawing.Size(60, 21)
        Me.Label6_1.TabIndex = 792
        Me.Label6_1.Text = " "
        Me.Label6_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5_20
        '
        Me.Label5_20.AutoSize = True
        Me.Label5_20.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label5_20.Location = New System.Drawing.Point(9, 445)
        Me.Label5_20.Name = "Label5_20"
        Me.Label5_20.Size = New System.Drawing.Size(73, 13)
        Me.Label5_20.TabIndex = 791
        Me.Label5_20.Text = "Selezione"
        '
        'Label5_19
        '
        Me.Label5_19.AutoSize = True
        Me.Label5_19.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label5_19.Location = New System.Drawing.Point(9, 424)
        Me.Label5_19.Name = "Label5_19"
        Me.Label5_19.Size = New System.Drawing.Size(73, 13)
        Me.Label5_19.TabIndex = 790
        Me.Label5_19.Text = "Selezione"
        '
        'Label5_18
        '
        Me.Label5_18.AutoSize = True
        Me.Label5_18.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label5_18.Location = New System.Drawing.Point(9, 403)
        Me.Label5_18.Name = "Label5_18"
        Me.Label5_18.Size = New System.Drawing.Size(73, 13)
        Me.Label5_18.TabIndex = 789
        Me.Label5_18.Text = "Selezione"
        '
        'Label5_17
        '
        Me.Label5_17.AutoSize = True
        Me.Label5_17.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label5_17.Location = New System.Drawing.Point(9, 382)
        Me.Label5_17.Name = "Label5_17"
        Me.Label5_17.Size = New System.Drawing.Size(73, 13)
        Me.Label5_17.TabIndex = 788
        Me.Label5_17.Text = "Selezione"
        '
        'Label5_16
        '
        Me.Label5_16.AutoSize = True
        Me.Label5_16.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label5_16.Location = New System.Drawing.Point(9, 361)
        Me.Label5_16.Name = "Label5_16"
        Me.Label5_16.Size = New System.Drawing.Size(73, 13)
        Me.Label5_16.TabIndex = 787
        Me.Label5_16.Text = "Selezione"
        '
        'Label5_15
        '
        Me.Label5_15.AutoSize = True
        Me.Label5_15.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label5_15.Location = New System.Drawing.Point(9, 340)
        Me.Label5_15.Name = "Label5_15"
        Me.Label5_15.Size = New System.Drawing.Size(73, 13)
        Me.Label5_15.TabIndex = 786
        Me.Label5_15.Text = "Selezione"
        '
        'Label5_14
        '
        Me.Label5_14.AutoSize = True
        Me.Label5_14.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label5_14.Location = New System.Drawing.Point(9, 319)
        Me.Label5_14.Name = "Label5_14"
        Me.Label5_14.Size = New System.Drawing.Size(73, 13)
        Me.Label5_14.TabIndex = 785
        Me.Label5_14.Text = "Selezione"
        '
        'Label5_13
        '
        Me.Label5_13.AutoSize = True
        Me.Label5_13.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label5_13.Location = New System.Drawing.Point(9, 298)
        Me.Label5_13.Name = "Label5_13"
        Me.Label5_13.Size = New System.Drawing.Size(73, 13)
        Me.Label5_13.TabIndex = 784
        Me.Label5_13.Text = "Selezione"
        '
        'Label5_12
        '
        Me.Label5_12.AutoSize = True
        Me.Label5_12.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label5_12.Location = New System.Drawing.Point(9, 277)
        Me.Label5_12.Name = "Label5_12"
        Me.Label5_12.Size = New System.Drawing.Size(73, 13)
        Me.Label5_12.TabIndex = 783
        Me.Label5_12.Text = "Selezione"
        '
        'Label5_11
        '
        Me.Label5_11.AutoSize = True
        Me.Label5_11.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label5_11.Location = New System.Drawing.Point(9, 256)
        Me.Label5_11.Name = "Label5_11"
        Me.Label5_11.Size = New System.Drawing.Size(73, 13)
        Me.Label5_11.TabIndex = 782
        Me.Label5_11.Text = "Selezione"
        '
        'Label5_10
        '
        Me.Label5_10.AutoSize = True
        Me.Label5_10.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label5_10.Location = New System.Drawing.Point(9, 207)
        Me.Label5_10.Name = "Label5_10"
        Me.Label5_10.Size = New System.Drawing.Size(73, 13)
        Me.Label5_10.TabIndex = 781
        Me.Label5_10.Text = "Selezione"
        '
        'Label5_9
        '
        Me.Label5_9.AutoSize = True
        Me.Label5_9.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label5_9.Location = New System.Drawing.Point(9, 186)
        Me.Label5_9.Name = "Label5_9"
        Me.Label5_9.Size = New System.Drawing.Size(73, 13)
        Me.Label5_9.TabIndex = 780
        Me.Label5_9.Text = "Selezione"
        '
        'Label5_8
        '
        Me.Label5_8.AutoSize = True
        Me.Label5_8.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label5_8.Location = New System.Drawing.Point(9, 165)
        Me.Label5_8.Name = "Label5_8"
        Me.Label5_8.Size = New System.Drawing.Size(73, 13)
        Me.Label5_8.TabIndex = 779
        Me.Label5_8.Text = "Selezione"
        '
        'Label5_7
        '
        Me.Label5_7.AutoSize = True
        Me.Label5_7.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label5_7.Location = New System.Drawing.Point(9, 144)
        Me.Label5_7.Name = "Label5_7"
        Me.Label5_7.Size = New System.Drawing.Size(73, 13)
        Me.Label5_7.TabIndex = 778
        Me.Label5_7.Text = "Selezione"
        '
        'Label5_6
        '
        Me.Label5_6.AutoSize = True
        Me.Label5_6.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label5_6.Location = New System.Drawing.Point(9, 123)
        Me.Label5_6.Name = "Label5_6"
        Me.Label5_6.Size = New System.Drawing.Size(73, 13)
        Me.Label5_6.TabIndex = 777
        Me.Label5_6.Text = "Selezione"
        '
        'Label5_5
        '
        Me.Label5_5.AutoSize = True
        Me.Label5_5.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label5_5.Location = New System.Drawing.Point(9, 102)
        Me.Label5_5.Name = "Label5_5"
        Me.Label5_5.Size = New System.Drawing.Size(73, 13)
        Me.Label5_5.TabIndex = 776
        Me.Label5_5.Text = "Selezione"
        '
        'Label5_4
        '
        Me.Label5_4.AutoSize = True
        Me.Label5_4.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label5_4.Location = New System.Drawing.Point(9, 81)
        Me.Label5_4.Name = "Label5_4"
        Me.Label5_4.Size = New System.Drawing.Size(73, 13)
        Me.Label5_4.TabIndex = 775
        Me.Label5_4.Text = "Selezione"
        '
        'Label5_3
        '
        Me.Label5_3.AutoSize = True
        Me.Label5_3.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label5_3.Location = New System.Drawing.Point(9, 60)
        Me.Label5_3.Name = "Label5_3"
        Me.Label5_3.Size = New System.Drawing.Size(73, 13)
        Me.Label5_3.TabIndex = 774
        Me.Label5_3.Text = "Selezione"
        '
        'Label5_2
        '
        Me.Label5_2.AutoSize = True
        Me.Label5_2.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label5_2.Location = New System.Drawing.Point(9, 39)
        Me.Label5_2.Name = "Label5_2"
        Me.Label5_2.Size = New System.Drawing.Size(73, 13)
        Me.Label5_2.TabIndex = 773
        Me.Label5_2.Text = "Selezione"
        '
        'Label5_1
        '
        Me.Label5_1.AutoSize = True
        Me.Label5_1.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label5_1.Location = New System.Drawing.Point(9, 18)
        Me.Label5_1.Name = "Label5_1"
        Me.Label5_1.Size = New System.Drawing.Size(73, 13)
        Me.Label5_1.TabIndex = 772
        Me.Label5_1.Text = "Selezione"
        '
        'frmProvaCaldo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(492, 589)
        Me.Controls.Add(Me.Slabel0)
        Me.Controls.Add(Me.Slabel1)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmProvaCaldo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Prova Caldo"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents Slabel0 As System.Windows.Forms.Label
    Public WithEvents Slabel1 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2_24 As System.Windows.Forms.Label
    Friend WithEvents Label2_23 As System.Windows.Forms.Label
    Friend WithEvents Label2_22 As System.Windows.Forms.Label
    Friend WithEvents Label2_21 As System.Windows.Forms.Label
    Friend WithEvents Label1_24 As System.Windows.Forms.Label
    Friend WithEvents Label1_23 As System.Windows.Forms.Label
    Friend WithEvents Label1_22 As System.Windows.Forms.Label
    Friend WithEvents Label1_21 As System.Windows.Forms.Label
    Friend WithEvents Label2_20 As System.Windows.Forms.Label
    Friend WithEvents Label2_19 As System.Windows.Forms.Label
    Friend WithEvents Label2_18 As System.Windows.Forms.Label
    Friend WithEvents Label2_17 As System.Windows.Forms.Label
    Friend WithEvents Label2_16 As System.Windows.Forms.Label
    Friend WithEvents Label2_15 As System.Windows.Forms.Label
    Friend WithEvents Label2_14 As System.Windows.Forms.Label
    Friend WithEvents Label2_13 As System.Windows.Forms.Label
    Friend WithEvents Label2_12 As System.Windows.Forms.Label
    Friend WithEvents Label2_11 As System.Windows.Forms.Label
    Friend WithEvents Label2_10 As System.Windows.Forms.Label
    Friend WithEvents Label2_9 As System.Windows.Forms.Label
    Friend WithEvents Label2_8 As System.Windows.Forms.Label
    Friend WithEvents Label2_7 As System.Windows.Forms.Label
    Friend WithEvents Label2_6 As System.Windows.Forms.Label
    Friend WithEvents Label2_5 As System.Windows.Forms.Label
    Friend WithEvents Label2_4 As System.Windows.Forms.Label
    Friend WithEvents Label2_3 As System.Windows.Forms.Label
    Friend WithEvents Label2_2 As System.Windows.Forms.Label
    Friend WithEvents Label2_1 As System.Windows.Forms.Label
    Friend WithEvents Label1_20 As System.Windows.Forms.Label
    Friend WithEvents Label1_19 As System.Windows.Forms.Label
    Friend WithEvents Label1_18 As System.Windows.Forms.Label
    Friend WithEvents Label1_17 As System.Windows.Forms.Label
    Friend WithEvents Label1_16 As System.Windows.Forms.Label
    Friend WithEvents Label1_15 As System.Windows.Forms.Label
    Friend WithEvents Label1_14 As System.Windows.Forms.Label
    Friend WithEvents Label1_13 As System.Windows.Forms.Label
    Friend WithEvents Label1_12 As System.Windows.Forms.Label
    Friend WithEvents Label1_11 As System.Windows.Forms.Label
    Friend WithEvents Label1_10 As System.Windows.Forms.Label
    Friend WithEvents Label1_9 As System.Windows.Forms.Label
    Friend WithEvents Label1_8 As System.Windows.Forms.Label
    Friend WithEvents Label1_7 As System.Windows.Forms.Label
    Friend WithEvents Label1_6 As System.Windows.Forms.Label
    Friend WithEvents Label1_5 As System.Windows.Forms.Label
    Friend WithEvents Label1_4 As System.Windows.Forms.Label
    Friend WithEvents Label1_3 As System.Windows.Forms.Label
    Friend WithEvents Label1_2 As System.Windows.Forms.Label
    Friend WithEvents Label1_1 As System.Windows.Forms.Label
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label6_24 As System.Windows.Forms.Label
    Friend WithEvents Label6_23 As System.Windows.Forms.Label
    Friend WithEvents Label6_22 As System.Windows.Forms.Label
    Friend WithEvents Label6_21 As System.Windows.Forms.Label
    Friend WithEvents Label5_24 As System.Windows.Forms.Label
    Friend WithEvents Label5_23 As System.Windows.Forms.Label
    Friend WithEvents Label5_22 As System.Windows.Forms.Label
    Friend WithEvents Label5_21 As System.Windows.Forms.Label
    Friend WithEvents Label6_20 As System.Windows.Forms.Label
    Friend WithEvents Label6_19 As System.Windows.Forms.Label
    Friend WithEvents Label6_18 As System.Windows.Forms.Label
    Friend WithEvents Label6_17 As System.Windows.Forms.Label
    Friend WithEvents Label6_16 As System.Windows.Forms.Label
    Friend WithEvents Label6_15 As System.Windows.Forms.Label
    Friend WithEvents Label6_14 As System.Windows.Forms.Label
    Friend WithEvents Label6_13 As System.Windows.Forms.Label
    Friend WithEvents Label6_12 As System.Windows.Forms.Label
    Friend WithEvents Label6_11 As System.Windows.Forms.Label
    Friend WithEvents Label6_10 As System.Windows.Forms.Label
    Friend WithEvents Label6_9 As System.Windows.Forms.Label
    Friend WithEvents Label6_8 As System.Windows.Forms.Label
    Friend WithEvents Label6_7 As System.Windows.Forms.Label
    Friend WithEvents Label6_6 As System.Windows.Forms.Label
    Friend WithEvents Label6_5 As System.Windows.Forms.Label
    Friend WithEvents Label6_4 As System.Windows.Forms.Label
    Friend WithEvents Label6_3 As System.Windows.Forms.Label
    Friend WithEvents Label6_2 As System.Windows.Forms.Label
    Friend WithEvents Label6_1 As System.Windows.Forms.Label
    Friend WithEvents Label5_20 As System.Windows.Forms.Label
    Friend WithEvents Label5_19 As System.Windows.Forms.Label
    Friend WithEvents Label5_18 As System.Windows.Forms.Label
    Friend WithEvents Label5_17 As System.Windows.Forms.Label
    Friend WithEvents Label5_16 As System.Windows.Forms.Label
    Friend WithEvents Label5_15 As System.Windows.Forms.Label
    Friend WithEvents Label5_14 As System.Windows.Forms.Label
    Friend WithEvents Label5_13 As System.Windows.Forms.Label
    Friend WithEvents Label5_12 As System.Windows.Forms.Label
    Friend WithEvents Label5_11 As System.Windows.Forms.Label
    Friend WithEvents Label5_10 As System.Windows.Forms.Label
    Friend WithEvents Label5_9 As System.Windows.Forms.Label
    Friend WithEvents Label5_8 As System.Windows.Forms.Label
    Friend WithEvents Label5_7 As System.Windows.Forms.Label
    Friend WithEvents Label5_6 As System.Windows.Forms.Label
    Friend WithEvents Label5_5 As System.Windows.Forms.Label
    Friend WithEvents Label5_4 As System.Windows.Forms.Label
    Friend WithEvents Label5_3 As System.Windows.Forms.Label
    Friend WithEvents Label5_2 As System.Windows.Forms.Label
    Friend WithEvents Label5_1 As System.Windows.Forms.Label
End Class
