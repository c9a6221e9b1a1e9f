<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmItemNumber1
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmItemNumber1))
        Me.Slabel0 = New System.Windows.Forms.Label
        Me.Slabel1 = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.HScrollBar1_24 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar1_23 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar1_22 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar1_21 = New System.Windows.Forms.HScrollBar
        Me.Label2_24 = New System.Windows.Forms.Label
        Me.Label2_23 = New System.Windows.Forms.Label
        Me.Label2_22 = New System.Windows.Forms.Label
        Me.Label2_21 = New System.Windows.Forms.Label
        Me.Label1_24 = New System.Windows.Forms.Label
        Me.Label1_23 = New System.Windows.Forms.Label
        Me.Label1_22 = New System.Windows.Forms.Label
        Me.Label1_21 = New System.Windows.Forms.Label
        Me.HScrollBar1_20 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar1_19 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar1_18 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar1_17 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar1_16 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar1_15 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar1_14 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar1_13 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar1_12 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar1_11 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar1_10 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar1_9 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar1_8 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar1_7 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar1_6 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar1_5 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar1_4 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar1_3 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar1_2 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar1_1 = New System.Windows.Forms.HScrollBar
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
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Slabel0
        '
        Me.Slabel0.BackColor = System.Drawing.Color.Red
        Me.Slabel0.Location = New System.Drawing.Point(60, 295)
        Me.Slabel0.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Slabel0.Name = "Slabel0"
        Me.Slabel0.Size = New System.Drawing.Size(23, 10)
        Me.Slabel0.TabIndex = 200
        Me.Slabel0.Visible = False
        '
        'Slabel1
        '
        Me.Slabel1.BackColor = System.Drawing.Color.Red
        Me.Slabel1.Location = New System.Drawing.Point(25, 295)
        Me.Slabel1.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Slabel1.Name = "Slabel1"
        Me.Slabel1.Size = New System.Drawing.Size(23, 10)
        Me.Slabel1.TabIndex = 201
        Me.Slabel1.Visible = False
        '
        'Timer1
        '
        Me.Timer1.Interval = 50
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_24)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_23)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_22)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_21)
        Me.GroupBox1.Controls.Add(Me.Label2_24)
        Me.GroupBox1.Controls.Add(Me.Label2_23)
        Me.GroupBox1.Controls.Add(Me.Label2_22)
        Me.GroupBox1.Controls.Add(Me.Label2_21)
        Me.GroupBox1.Controls.Add(Me.Label1_24)
        Me.GroupBox1.Controls.Add(Me.Label1_23)
        Me.GroupBox1.Controls.Add(Me.Label1_22)
        Me.GroupBox1.Controls.Add(Me.Label1_21)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_20)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_19)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_18)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_17)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_16)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_15)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_14)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_13)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_12)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_11)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_10)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_9)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_8)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_7)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_6)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_5)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_4)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_3)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_2)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_1)
        Me.GroupBox1.Controls.Add(Me.Label2_20)
        Me.GroupBox1.Controls.Add(Me.Label2_19)
        Me.GroupBox1.Controls.Add(Me.Label2_18)
        Me.GroupBox1.Controls.Add(Me.Label2_17)
        Me.GroupBox1.Controls.Add(Me.Label2_16)
        Me.GroupBox1.Controls.Add(Me.Label2_15)
        Me.GroupBox1.Controls.Add(Me.Label2_14)
        Me.GroupBox1.Controls.Add(Me.Label2_13)
        Me.GroupBox1.Controls.Add(Me.Label2_12)
        Me.GroupBox1.Controls.Add(Me.Label2_11)
        Me.GroupBox1.Controls.Add(Me.Label2_10)
        Me.GroupBox1.Controls.Add(Me.Label2_9)
        Me.GroupBox1.Controls.Add(Me.Label2_8)
        Me.GroupBox1.Controls.Add(Me.Label2_7)
        Me.GroupBox1.Controls.Add(Me.Label2_6)
        Me.GroupBox1.Controls.Add(Me.Label2_5)
        Me.GroupBox1.Controls.Add(Me.Label2_4)
        Me.GroupBox1.Controls.Add(Me.Label2_3)
        Me.GroupBox1.Controls.Add(Me.Label2_2)
        Me.GroupBox1.Controls.Add(Me.Label2_1)
        Me.GroupBox1.Controls.Add(Me.Label1_20)
        Me.GroupBox1.Controls.Add(Me.Label1_19)
        Me.GroupBox1.Controls.Add(Me.Label1_18)
        Me.GroupBox1.Controls.Add(Me.Label1_17)
        Me.GroupBox1.Controls.Add(Me.Label1_16)
        Me.GroupBox1.Controls.Add(Me.Label1_15)
        Me.GroupBox1.Controls.Add(Me.Label1_14)
        Me.GroupBox1.Controls.Add(Me.Label1_13)
        Me.GroupBox1.Controls.Add(Me.Label1_12)
        Me.GroupBox1.Controls.Add(Me.Label1_11)
        Me.GroupBox1.Controls.Add(Me.Label1_10)
        Me.GroupBox1.Controls.Add(Me.Label1_9)
        Me.GroupBox1.Controls.Add(Me.Label1_8)
        Me.GroupBox1.Controls.Add(Me.Label1_7)
        Me.GroupBox1.Controls.Add(Me.Label1_6)
        Me.GroupBox1.Controls.Add(Me.Label1_5)
        Me.GroupBox1.Controls.Add(Me.Label1_4)
        Me.GroupBox1.Controls.Add(Me.Label1_3)
        Me.GroupBox1.Controls.Add(Me.Label1_2)
        Me.GroupBox1.Controls.Add(Me.Label1_1)
        Me.GroupBox1.Location = New System.Drawing.Point(9, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(443, 284)
        Me.GroupBox1.TabIndex = 776
        Me.GroupBox1.TabStop = False
        '
        'HScrollBar1_24
        '
        Me.HScrollBar1_24.Location = New System.Drawing.Point(357, 245)
        Me.HScrollBar1_24.Maximum = 254
        Me.HScrollBar1_24.Name = "HScrollBar1_24"
        Me.HScrollBar1_24.Size = New System.Drawing.Size(71, 21)
        Me.HScrollBar1_24.TabIndex = 875
        '
        'HScrollBar1_23
        '
        Me.HScrollBar1_23.Location = New System.Drawing.Point(357, 223)
        Me.HScrollBar1_23.Maximum = 254
        Me.HScrollBar1_23.Name = "HScrollBar1_23"
        Me.HScrollBar1_23.Size = New System.Drawing.Size(71, 21)
        Me.HScrollBar1_23.TabIndex = 874
        '
        'HScrollBar1_22
        '
        Me.HScrollBar1_22.Location = New System.Drawing.Point(357, 203)
        Me.HScrollBar1_22.Maximum = 254
        Me.HScrollBar1_22.Name = "HScrollBar1_22"
        Me.HScrollBar1_22.Size = New System.Drawing.Size(71, 21)
        Me.HScrollBar1_22.TabIndex = 873
        '
        'HScrollBar1_21
        '
        Me.HScrollBar1_21.Location = New System.Drawing.Point(357, 182)
        Me.HScrollBar1_21.Maximum = 254
        Me.HScrollBar1_21.Name = "HScrollBar1_21"
        Me.HScrollBar1_21.Size = New System.Drawing.Size(71, 21)
        Me.HScrollBar1_21.TabIndex = 872
        '
        'Label2_24
        '
        Me.Label2_24.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_24.Location = New System.Drawing.Point(303, 245)
        Me.Label2_24.Name = "Label2_24"
        Me.Label2_24.Size = New System.Drawing.Size(51, 21)
        Me.Label2_24.TabIndex = 855
        Me.Label2_24.Text = " "
        Me.Label2_24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2_23
        '
        Me.Label2_23.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_23.Location = New System.Drawing.Point(303, 224)
        Me.Label2_23.Name = "Label2_23"
        Me.Label2_23.Size = New System.Drawing.Size(51, 21)
        Me.Label2_23.TabIndex = 854
        Me.Label2_23.Text = " "
        Me.Label2_23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2_22
        '
        Me.Label2_22.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_22.Location = New System.Drawing.Point(303, 203)
        Me.Label2_22.Name = "Label2_22"
        Me.Label2_22.Size = New System.Drawing.Size(51, 21)
        Me.Label2_22.TabIndex = 853
        Me.Label2_22.Text = " "
        Me.Label2_22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2_21
        '
        Me.Label2_21.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_21.Location = New System.Drawing.Point(303, 182)
        Me.Label2_21.Name = "Label2_21"
        Me.Label2_21.Size = New System.Drawing.Size(51, 21)
        Me.Label2_21.TabIndex = 852
        Me.Label2_21.Text = " "
        Me.Label2_21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1_24
        '
        Me.Label1_24.AutoSize = True
        Me.Label1_24.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_24.Location = New System.Drawing.Point(224, 247)
        Me.Label1_24.Name = "Label1_24"
        Me.Label1_24.Size = New System.Drawing.Size(73, 13)
        Me.Label1_24.TabIndex = 835
        Me.Label1_24.Tag = "2"
        Me.Label1_24.Text = "Selezione 1"
        '
        'Label1_23
        '
        Me.Label1_23.AutoSize = True
        Me.Label1_23.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_23.Location = New System.Drawing.Point(224, 226)
        Me.Label1_23.Name = "Label1_23"
        Me.Label1_23.Size = New System.Drawing.Size(73, 13)
        Me.Label1_23.TabIndex = 834
        Me.Label1_23.Tag = "2"
        Me.Label1_23.Text = "Selezione 1"
        '
        'Label1_22
        '
        Me.Label1_22.AutoSize = True
        Me.Label1_22.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_22.Location = New System.Drawing.Point(224, 205)
        Me.Label1_22.Name = "Label1_22"
        Me.Label1_22.Size = New System.Drawing.Size(73, 13)
        Me.Label1_22.TabIndex = 833
        Me.Label1_22.Tag = "2"
        Me.Label1_22.Text = "Selezione 1"
        '
        'Label1_21
        '
        Me.Label1_21.AutoSize = True
        Me.Label1_21.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_21.Location = New System.Drawing.Point(224, 184)
        Me.Label1_21.Name = "Label1_21"
        Me.Label1_21.Size = New System.Drawing.Size(73, 13)
        Me.Label1_21.TabIndex = 832
        Me.Label1_21.Tag = "2"
        Me.Label1_21.Text = "Selezione 1"
        '
        'HScrollBar1_20
        '
        Me.HScrollBar1_20.Location = New System.Drawing.Point(357, 161)
        Me.HScrollBar1_20.Maximum = 254
        Me.HScrollBar1_20.Name = "HScrollBar1_20"
        Me.HScrollBar1_20.Size = New System.Drawing.Size(71, 21)
        Me.HScrollBar1_20.TabIndex = 831
        '
        'HScrollBar1_19
        '
        Me.HScrollBar1_19.Location = New System.Drawing.Point(357, 140)
        Me.HScrollBar1_19.Maximum = 254
        Me.HScrollBar1_19.Name = "HScrollBar1_19"
        Me.HScrollBar1_19.Size = New System.Drawing.Size(71, 21)
        Me.HScrollBar1_19.TabIndex = 830
        '
        'HScrollBar1_18
        '
        Me.HScrollBar1_18.Location = New System.Drawing.Point(357, 119)
        Me.HScrollBar1_18.Maximum = 254
        Me.HScrollBar1_18.Name = "HScrollBar1_18"
        Me.HScrollBar1_18.Size = New System.Drawing.Size(71, 21)
        Me.HScrollBar1_18.TabIndex = 829
        '
        'HScrollBar1_17
        '
        Me.HScrollBar1_17.Location = New System.Drawing.Point(357, 97)
        Me.HScrollBar1_17.Maximum = 254
        Me.HScrollBar1_17.Name = "HScrollBar1_17"
        Me.HScrollBar1_17.Size = New System.Drawing.Size(71, 21)
        Me.HScrollBar1_17.TabIndex = 828
        '
        'HScrollBar1_16
        '
        Me.HScrollBar1_16.Location = New System.Drawing.Point(357, 76)
        Me.HScrollBar1_16.Maximum = 254
        Me.HScrollBar1_16.Name = "HScrollBar1_16"
        Me.HScrollBar1_16.Size = New System.Drawing.Size(71, 21)
        Me.HScrollBar1_16.TabIndex = 827
        '
        'HScrollBar1_15
        '
        Me.HScrollBar1_15.Location = New System.Drawing.Point(357, 55)
        Me.HScrollBar1_15.Maximum = 254
        Me.HScrollBar1_15.Name = "HScrollBar1_15"
        Me.HScrollBar1_15.Size = New System.Drawing.Size(71, 21)
        Me.HScrollBar1_15.TabIndex = 826
        '
        'HScrollBar1_14
        '
        Me.HScrollBar1_14.Location = New System.Drawing.Point(357, 34)
        Me.HScrollBar1_14.Maximum = 254
        Me.HScrollBar1_14.Name = "HScrollBar1_14"
        Me.HScrollBar1_14.Size = New System.Drawing.Size(71, 21)
        Me.HScrollBar1_14.TabIndex = 825
        '
        'HScrollBar1_13
        '
        Me.HScrollBar1_13.Location = New System.Drawing.Point(357, 13)
        Me.HScrollBar1_13.Maximum = 254
        Me.HScrollBar1_13.Name = "HScrollBar1_13"
        Me.HScrollBar1_13.Size = New System.Drawing.Size(71, 21)
        Me.HScrollBar1_13.TabIndex = 824
        '
        'HScrollBar1_12
        '
        Me.HScrollBar1_12.Location = New System.Drawing.Point(136, 244)
        Me.HScrollBar1_12.Maximum = 254
        Me.HScrollBar1_12.Name = "HScrollBar1_12"
        Me.HScrollBar1_12.Size = New System.Drawing.Size(71, 21)
        Me.HScrollBar1_12.TabIndex = 823
        '
        'HScrollBar1_11
        '
        Me.HScrollBar1_11.Location = New System.Drawing.Point(136, 223)
        Me.HScrollBar1_11.Maximum = 254
        Me.HScrollBar1_11.Name = "HScrollBar1_11"
        Me.HScrollBar1_11.Size = New System.Drawing.Size(71, 21)
        Me.HScrollBar1_11.TabIndex = 822
        '
        'HScrollBar1_10
        '
        Me.HScrollBar1_10.Location = New System.Drawing.Point(136, 202)
        Me.HScrollBar1_10.Maximum = 254
        Me.HScrollBar1_10.Name = "HScrollBar1_10"
        Me.HScrollBar1_10.Size = New System.Drawing.Size(71, 21)
        Me.HScrollBar1_10.TabIndex = 821
        '
        'HScrollBar1_9
        '
        Me.HScrollBar1_9.Location = New System.Drawing.Point(136, 183)
        Me.HScrollBar1_9.Maximum = 254
        Me.HScrollBar1_9.Name = "HScrollBar1_9"
        Me.HScrollBar1_9.Size = New System.Drawing.Size(71, 21)
        Me.HScrollBar1_9.TabIndex = 820
        '
        'HScrollBar1_8
        '
        Me.HScrollBar1_8.Location = New System.Drawing.Point(136, 162)
        Me.HScrollBar1_8.Maximum = 254
        Me.HScrollBar1_8.Name = "HScrollBar1_8"
        Me.HScrollBar1_8.Size = New System.Drawing.Size(71, 21)
        Me.HScrollBar1_8.TabIndex = 819
        '
        'HScrollBar1_7
        '
        Me.HScrollBar1_7.Location = New System.Drawing.Point(136, 140)
        Me.HScrollBar1_7.Maximum = 254
        Me.HScrollBar1_7.Name = "HScrollBar1_7"
        Me.HScrollBar1_7.Size = New System.Drawing.Size(71, 21)
        Me.HScrollBar1_7.TabIndex = 818
        '
        'HScrollBar1_6
        '
        Me.HScrollBar1_6.Location = New System.Drawing.Point(136, 118)
        Me.HScrollBar1_6.Maximum = 254
        Me.HScrollBar1_6.Name = "HScrollBar1_6"
        Me.HScrollBar1_6.Size = New System.Drawing.Size(71, 21)
        Me.HScrollBar1_6.TabIndex = 817
        '
        'HScrollBar1_5
        '
        Me.HScrollBar1_5.Location = New System.Drawing.Point(136, 97)
        Me.HScrollBar1_5.Maximum = 254
        Me.HScrollBar1_5.Name = "HScrollBar1_5"
        Me.HScrollBar1_5.Size = New System.Drawing.Size(71, 21)
        Me.HScrollBar1_5.TabIndex = 816
        '
        'HScrollBar1_4
        '
        Me.HScrollBar1_4.Location = New System.Drawing.Point(136, 76)
        Me.HScrollBar1_4.Maximum = 254
        Me.HScrollBar1_4.Name = "HScrollBar1_4"
        Me.HScrollBar1_4.Size = New System.Drawing.Size(71, 21)
        Me.HScrollBar1_4.TabIndex = 815
        '
        'HScrollBar1_3
        '
        Me.HScrollBar1_3.Location = New System.Drawing.Point(136, 54)
        Me.HScrollBar1_3.Maximum = 254
        Me.HScrollBar1_3.Name = "HScrollBar1_3"
        Me.HScrollBar1_3.Size = New System.Drawing.Size(71, 21)
        Me.HScrollBar1_3.TabIndex = 814
        '
        'HScrollBar1_2
        '
        Me.HScrollBar1_2.Location = New System.Drawing.Point(136, 34)
        Me.HScrollBar1_2.Maximum = 254
        Me.HScrollBar1_2.Name = "HScrollBar1_2"
        Me.HScrollBar1_2.Size = New System.Drawing.Size(71, 21)
        Me.HScrollBar1_2.TabIndex = 813
        '
        'HScrollBar1_1
        '
        Me.HScrollBar1_1.Location = New System.Drawing.Point(136, 13)
        Me.HScrollBar1_1.Maximum = 254
        Me.HScrollBar1_1.Name = "HScrollBar1_1"
        Me.HScrollBar1_1.Size = New System.Drawing.Size(71, 21)
        Me.HScrollBar1_1.TabIndex = 812
        '
        'Label2_20
        '
        Me.Label2_20.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_20.Location = New System.Drawing.Point(303, 161)
        Me.Label2_20.Name = "Label2_20"
        Me.Label2_20.Size = New System.Drawing.Size(51, 21)
        Me.Label2_20.TabIndex = 811
        Me.Label2_20.Text = " "
        Me.Label2_20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2_19
        '
        Me.Label2_19.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_19.Location = New System.Drawing.Point(303, 140)
        Me.Label2_19.Name = "Label2_19"
        Me.Label2_19.Size = New System.Drawing.Size(51, 21)
        Me.Label2_19.TabIndex = 810
        Me.Label2_19.Text = " "
        Me.Label2_19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2_18
        '
        Me.Label2_18.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_18.Location = New System.Drawing.Point(303, 119)
        Me.Label2_18.Name = "Label2_18"
        Me.Label2_18.Size = New System.Drawing.Size(51, 21)
        Me.Label2_18.TabIndex = 809
        Me.Label2_18.Text = " "
        Me.Label2_18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2_17
        '
        Me.Label2_17.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_17.Location = New System.Drawing.Point(303, 97)
        Me.Label2_17.Name = "Label2_17"
        Me.Label2_17.Size = New System.Drawing.Size(51, 21)
        Me.Label2_17.TabIndex = 808
        Me.Label2_17.Text = " "
        Me.Label2_17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2_16
        '
        Me.Label2_16.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_16.Location = New System.Drawing.Point(303, 76)
        Me.Label2_16.Name = "Label2_16"
        Me.Label2_16.Size = New System.Drawing.Size(51, 21)
        Me.Label2_16.TabIndex = 807
        Me.Label2_16.Text = " "
        Me.Label2_16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2_15
        '
        Me.Label2_15.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_15.Location = New System.Drawing.Point(303, 55)
        Me.Label2_15.Name = "Label2_15"
        Me.Label2_15.Size = New System.Drawing.Size(51, 21)
        Me.Label2_15.TabIndex = 806
        Me.Label2_15.Text = " "
        Me.Label2_15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2_14
        '
        Me.Label2_14.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_14.Location = New System.Drawing.Point(303, 34)
        Me.Label2_14.Name = "Label2_14"
        Me.Label2_14.Size = New System.Drawing.Size(51, 21)
        Me.Label2_14.TabIndex = 805
        Me.Label2_14.Text = " "
        Me.Label2_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2_13
        '
        Me.Label2_13.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_13.Location = New System.Drawing.Point(303, 13)
        Me.Label2_13.Name = "Label2_13"
        Me.Label2_13.Size = New System.Drawing.Size(51, 21)
        Me.Label2_13.TabIndex = 804
        Me.Label2_13.Text = " "
        Me.Label2_13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2_12
        '
        Me.Label2_12.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_12.Location = New System.Drawing.Point(82, 244)
        Me.Label2_12.Name = "Label2_12"
        Me.Label2_12.Size = New System.Drawing.Size(51, 21)
        Me.Label2_12.TabIndex = 803
        Me.Label2_12.Text = " "
        Me.Label2_12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2_11
        '
        Me.Label2_11.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_11.Location = New System.Drawing.Point(82, 223)
        Me.Label2_11.Name = "Label2_11"
        Me.Label2_11.Size = New System.Drawing.Size(51, 21)
        Me.Label2_11.TabIndex = 802
        Me.Label2_11.Text = " "
        Me.Label2_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2_10
        '
        Me.Label2_10.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_10.Location = New System.Drawing.Point(82, 204)
        Me.Label2_10.Name = "Label2_10"
        Me.Label2_10.Size = New System.Drawing.Size(51, 21)
        Me.Label2_10.TabIndex = 801
        Me.Label2_10.Text = " "
        Me.Label2_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2_9
        '
        Me.Label2_9.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_9.Location = New System.Drawing.Point(82, 182)
        Me.Label2_9.Name = "Label2_9"
        Me.Label2_9.Size = New System.Drawing.Size(51, 21)
        Me.Label2_9.TabIndex = 800
        Me.Label2_9.Text = " "
        Me.Label2_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2_8
        '
        Me.Label2_8.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_8.Location = New System.Drawing.Point(82, 161)
        Me.Label2_8.Name = "Label2_8"
        Me.Label2_8.Size = New System.Drawing.Size(51, 21)
        Me.Label2_8.TabIndex = 799
        Me.Label2_8.Text = " "
        Me.Label2_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2_7
        '
        Me.Label2_7.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_7.Location = New System.Drawing.Point(82, 140)
        Me.Label2_7.Name = "Label2_7"
        Me.Label2_7.Size = New System.Drawing.Size(51, 21)
        Me.Label2_7.TabIndex = 798
        Me.Label2_7.Text = " "
        Me.Label2_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2_6
        '
        Me.Label2_6.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_6.Location = New System.Drawing.Point(82, 118)
        Me.Label2_6.Name = "Label2_6"
        Me.Label2_6.Size = New System.Drawing.Size(51, 21)
        Me.Label2_6.TabIndex = 797
        Me.Label2_6.Text = " "
        Me.Label2_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2_5
        '
        Me.Label2_5.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_5.Location = New System.Drawing.Point(82, 97)
        Me.Label2_5.Name = "Label2_5"
        Me.Label2_5.Size = New System.Drawing.Size(51, 21)
        Me.Label2_5.TabIndex = 796
        Me.Label2_5.Text = " "
        Me.Label2_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2_4
        '
        Me.Label2_4.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_4.Location = New System.Drawing.Point(82, 76)
        Me.Label2_4.Name = "Label2_4"
        Me.Label2_4.Size = New System.Drawing.Size(51, 21)
        Me.Label2_4.TabIndex = 795
        Me.Label2_4.Text = " "
        Me.Label2_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2_3
        '
        Me.Label2_3.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_3.Location = New System.Drawing.Point(82, 55)
        Me.Label2_3.Name = "Label2_3"
        Me.Label2_3.Size = New System.Drawing.Size(51, 21)
        Me.Label2_3.TabIndex = 794
        Me.Label2_3.Text = " "
        Me.Label2_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2_2
        '
        Me.Label2_2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_2.Location = New System.Drawing.Point(82, 34)
        Me.Label2_2.Name = "Label2_2"
        Me.Label2_2.Size = New System.Drawing.Size(51, 21)
        Me.Label2_2.TabIndex = 793
        Me.Label2_2.Text = " "
        Me.Label2_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2_1
        '
        Me.Label2_1.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_1.Location = New System.Drawing.Point(82, 13)
        Me.Label2_1.Name = "Label2_1"
        Me.Label2_1.Size = New System.Drawing.Size(51, 21)
        Me.Label2_1.TabIndex = 792
        Me.Label2_1.Text = " "
        Me.Label2_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1_20
        '
        Me.Label1_20.AutoSize = True
        Me.Label1_20.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_20.Location = New System.Drawing.Point(223, 164)
        Me.Label1_20.Name = "Label1_20"
        Me.Label1_20.Size = New System.Drawing.Size(73, 13)
        Me.Label1_20.TabIndex = 791
        Me.Label1_20.Tag = "2"
        Me.Label1_20.Text = "Selezione 1"
        '
        'Label1_19
        '
        Me.Label1_19.AutoSize = True
        Me.Label1_19.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_19.Location = New System.Drawing.Point(223, 143)
        Me.Label1_19.Name = "Label1_19"
        Me.Label1_19.Size = New System.Drawing.Size(73, 13)
        Me.Label1_19.TabIndex = 790
        Me.Label1_19.Tag = "2"
        Me.Label1_19.Text = "Selezione 1"
        '
        'Label1_18
        '
        Me.Label1_18.AutoSize = True
        Me.Label1_18.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_18.Location = New System.Drawing.Point(223, 122)
        Me.Label1_18.Name = "Label1_18"
        Me.Label1_18.Size = New System.Drawing.Size(73, 13)
        Me.Label1_18.TabIndex = 789
        Me.Label1_18.Tag = "2"
        Me.Label1_18.Text = "Selezione 1"
        '
        'Label1_17
        '
        Me.Label1_17.AutoSize = True
        Me.Label1_17.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_17.Location = New System.Drawing.Point(223, 101)
        Me.Label1_17.Name = "Label1_17"
        Me.Label1_17.Size = New System.Drawing.Size(73, 13)
        Me.Label1_17.TabIndex = 788
        Me.Label1_17.Tag = "2"
        Me.Label1_17.Text = "Selezione 1"
        '
        'Label1_16
        '
        Me.Label1_16.AutoSize = True
        Me.Label1_16.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_16.Location = New System.Drawing.Point(223, 80)
        Me.Label1_16.Name = "Label1_16"
        Me.Label1_16.Size = New System.Drawing.Size(73, 13)
        Me.Label1_16.TabIndex = 787
        Me.Label1_16.Tag = "2"
        Me.Label1_16.Text = "Selezione 1"
        '
        'Label1_15
        '
        Me.Label1_15.AutoSize = True
        Me.Label1_15.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_15.Location = New System.Drawing.Point(223, 59)
        Me.Label1_15.Name = "Label1_15"
        Me.Label1_15.Size = New System.Drawing.Size(73, 13)
        Me.Label1_15.TabIndex = 786
        Me.Label1_15.Tag = "2"
        Me.Label1_15.Text = "Selezione 1"
        '
        'Label1_14
        '
        Me.Label1_14.AutoSize = True
        Me.Label1_14.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_14.Location = New System.Drawing.Point(223, 38)
        Me.Label1_14.Name = "Label1_14"
        Me.Label1_14.Size = New System.Drawing.Size(73, 13)
        Me.Label1_14.TabIndex = 785
        Me.Label1_14.Tag = "2"
        Me.Label1_14.Text = "Selezione 1"
        '
        'Label1_13
        '
        Me.Label1_13.AutoSize = True
        Me.Label1_13.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_13.Location = New System.Drawing.Point(223, 17)
        Me.Label1_13.Name = "Label1_13"
        Me.Label1_13.Size = New System.Drawing.Size(73, 13)
        Me.Label1_13.TabIndex = 784
        Me.Label1_13.Tag = "2"
        Me.Label1_13.Text = "Selezione 1"
        '
        'Label1_12
        '
        Me.Label1_12.AutoSize = True
        Me.Label1_12.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_12.Location = New System.Drawing.Point(2, 248)
        Me.Label1_12.Name = "Label1_12"
        Me.Label1_12.Size = New System.Drawing.Size(73, 13)
        Me.Label1_12.TabIndex = 783
        Me.Label1_12.Tag = "2"
        Me.Label1_12.Text = "Selezione 1"
        '
        'Label1_11
        '
        Me.Label1_11.AutoSize = True
        Me.Label1_11.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_11.Location = New System.Drawing.Point(2, 227)
        Me.Label1_11.Name = "Label1_11"
        Me.Label1_11.Size = New System.Drawing.Size(73, 13)
        Me.Label1_11.TabIndex = 782
        Me.Label1_11.Tag = "2"
        Me.Label1_11.Text = "Selezione 1"
        '
        'Label1_10
        '
        Me.Label1_10.AutoSize = True
        Me.Label1_10.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_10.Location = New System.Drawing.Point(3, 204)
        Me.Label1_10.Name = "Label1_10"
        Me.Label1_10.Size = New System.Drawing.Size(73, 13)
        Me.Label1_10.TabIndex = 781
        Me.Label1_10.Tag = "2"
        Me.Label1_10.Text = "Selezione 1"
        '
        'Label1_9
        '
        Me.Label1_9.AutoSize = True
        Me.Label1_9.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_9.Location = New System.Drawing.Point(3, 183)
        Me.Label1_9.Name = "Label1_9"
        Me.Label1_9.Size = New System.Drawing.Size(73, 13)
        Me.Label1_9.TabIndex = 780
        Me.Label1_9.Tag = "2"
        Me.Label1_9.Text = "Selezione 1"
        '
        'Label1_8
        '
        Me.Label1_8.AutoSize = True
        Me.Label1_8.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_8.Location = New System.Drawing.Point(3, 162)
        Me.Label1_8.Name = "Label1_8"
        Me.Label1_8.Size = New System.Drawing.Size(73, 13)
        Me.Label1_8.TabIndex = 779
        Me.Label1_8.Tag = "2"
        Me.Label1_8.Text = "Selezione 1"
        '
        'Label1_7
        '
        Me.Label1_7.AutoSize = True
        Me.Label1_7.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_7.Location = New System.Drawing.Point(3, 141)
        Me.Label1_7.Name = "Label1_7"
        Me.Label1_7.Size = New System.Drawing.Size(73, 13)
        Me.Label1_7.TabIndex = 778
        Me.Label1_7.Tag = "2"
        Me.Label1_7.Text = "Selezione 1"
        '
        'Label1_6
        '
        Me.Label1_6.AutoSize = True
        Me.Label1_6.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_6.Location = New System.Drawing.Point(2, 120)
        Me.Label1_6.Name = "Label1_6"
        Me.Label1_6.Size = New System.Drawing.Size(73, 13)
        Me.Label1_6.TabIndex = 777
        Me.Label1_6.Tag = "2"
        Me.Label1_6.Text = "Selezione 1"
        '
        'Label1_5
        '
        Me.Label1_5.AutoSize = True
        Me.Label1_5.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_5.Location = New System.Drawing.Point(3, 99)
        Me.Label1_5.Name = "Label1_5"
        Me.Label1_5.Size = New System.Drawing.Size(73, 13)
        Me.Label1_5.TabIndex = 776
        Me.Label1_5.Tag = "2"
        Me.Label1_5.Text = "Selezione 1"
        '
        'Label1_4
        '
        Me.Label1_4.AutoSize = True
        Me.Label1_4.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_4.Location = New System.Drawing.Point(2, 78)
        Me.Label1_4.Name = "Label1_4"
        Me.Label1_4.Size = New System.Drawing.Size(73, 13)
        Me.Label1_4.TabIndex = 775
        Me.Label1_4.Tag = "2"
        Me.Label1_4.Text = "Selezione 1"
        '
        'Label1_3
        '
        Me.Label1_3.AutoSize = True
        Me.Label1_3.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_3.Location = New System.Drawing.Point(3, 57)
        Me.Label1_3.Name = "Label1_3"
        Me.Label1_3.Size = New System.Drawing.Size(73, 13)
        Me.Label1_3.TabIndex = 774
        Me.Label1_3.Tag = "2"
        Me.Label1_3.Text = "Selezione 1"
        '
        'Label1_2
        '
        Me.Label1_2.AutoSize = True
        Me.Label1_2.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_2.Location = New System.Drawing.Point(3, 36)
        Me.Label1_2.Name = "Label1_2"
        Me.Label1_2.Size = New System.Drawing.Size(73, 13)
        Me.Label1_2.TabIndex = 773
        Me.Label1_2.Tag = "2"
        Me.Label1_2.Text = "Selezione 1"
        '
        'Label1_1
        '
        Me.Label1_1.AutoSize = True
        Me.Label1_1.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_1.Location = New System.Drawing.Point(3, 15)
        Me.Label1_1.Name = "Label1_1"
        Me.Label1_1.Size = New System.Drawing.Size(73, 13)
        Me.Label1_1.TabIndex = 772
        Me.Label1_1.Tag = "2"
        Me.Label1_1.Text = "Selezione 1"
        '
        'frmItemNumber1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(464, 304)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Slabel0)
        Me.Controls.Add(Me.Slabel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmItemNumber1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = "1"
        Me.Text = "Item Number - Caldo"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents Slabel0 As System.Windows.Forms.Label
    Public WithEvents Slabel1 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents HScrollBar1_24 As System.Windows.Forms.HScrollBar
    Friend WithEvents HScrollBar1_23 As System.Windows.Forms.HScrollBar
    Friend WithEvents HScrollBar1_22 As System.Windows.Forms.HScrollBar
    Friend WithEvents HScrollBar1_21 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label2_24 As System.Windows.Forms.Label
    Friend WithEvents Label2_23 As System.Windows.Forms.Label
    Friend WithEvents Label2_22 As System.Windows.Forms.Label
    Friend WithEvents Label2_21 As System.Windows.Forms.Label
    Friend WithEvents Label1_24 As System.Windows.Forms.Label
    Friend WithEvents Label1_23 As System.Windows.Forms.Label
    Friend WithEvents Label1_22 As System.Windows.Forms.Label
    Friend WithEvents Label1_21 As System.Windows.Forms.Label
    Friend WithEvents HScrollBar1_20 As System.Windows.Forms.HScrollBar
    Friend WithEvents HScrollBar1_19 As System.Windows.Forms.HScrollBar
    Friend WithEvents HScrollBar1_18 As System.Windows.Forms.HScrollBar
    Friend WithEvents HScrollBar1_17 As System.Windows.Forms.HScrollBar
    Friend WithEvents HScrollBar1_16 As System.Windows.Forms.HScrollBar
    Friend WithEvents HScrollBar1_15 As System.Windows.Forms.HScrollBar
    Friend WithEvents HScrollBar1_14 As System.Windows.Forms.HScrollBar
    Friend WithEvents HScrollBar1_13 As System.Windows.Forms.HScrollBar
    Friend WithEvents HScrollBar1_12 As System.Windows.Forms.HScrollBar
    Friend WithEvents HScrollBar1_11 As System.Windows.Forms.HScrollBar
    Friend WithEvents HScrollBar1_10 As System.Windows.Forms.HScrollBar
    Friend WithEvents HScrollBar1_9 As System.Windows.Forms.HScrollBar
    Friend WithEvents HScrollBar1_8 As System.Windows.Forms.HScrollBar
    Friend WithEvents HScrollBar1_7 As System.Windows.Forms.HScrollBar
    Friend WithEvents HScrollBar1_6 As System.Windows.Forms.HScrollBar
    Friend WithEvents HScrollBar1_5 As System.Windows.Forms.HScrollBar
    Friend WithEvents HScrollBar1_4 As System.Windows.Forms.HScrollBar
    Friend WithEvents HScrollBar1_3 As System.Windows.Forms.HScrollBar
    Friend WithEvents HScrollBar1_2 As System.Windows.Forms.HScrollBar
    Friend WithEvents HScrollBar1_1 As System.Windows.Forms.HScrollBar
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
End Class
