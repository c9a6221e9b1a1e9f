<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBattutePre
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBattutePre))
        Me.Slabel0 = New System.Windows.Forms.Label
        Me.Slabel1 = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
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
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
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
        Me.GroupBox2.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Slabel0
        '
        Me.Slabel0.BackColor = System.Drawing.Color.Red
        Me.Slabel0.Location = New System.Drawing.Point(228, -8)
        Me.Slabel0.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Slabel0.Name = "Slabel0"
        Me.Slabel0.Size = New System.Drawing.Size(21, 17)
        Me.Slabel0.TabIndex = 837
        Me.Slabel0.Visible = False
        '
        'Slabel1
        '
        Me.Slabel1.BackColor = System.Drawing.Color.Red
        Me.Slabel1.Location = New System.Drawing.Point(197, -8)
        Me.Slabel1.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Slabel1.Name = "Slabel1"
        Me.Slabel1.Size = New System.Drawing.Size(21, 17)
        Me.Slabel1.TabIndex = 838
        Me.Slabel1.Visible = False
        '
        'Timer1
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(12, 12)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(469, 515)
        Me.TabControl1.TabIndex = 836
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(461, 489)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Non Azzerabili"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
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
        'Label2_12
        '
        Me.Label2_12.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_12.Location = New System.Drawing.Point(88, 273)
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
        Me.Label2_11.Location = New System.Drawing.Point(88, 252)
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
        Me.Label2_10.Location = New System.Drawing.Point(88, 207)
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
        Me.Label2_9.Location = New System.Drawing.Point(88, 185)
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
        Me.Label2_8.Location = New System.Drawing.Point(88, 164)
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
        Me.Label2_7.Location = New System.Drawing.Point(88, 143)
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
        Me.Label2_6.Location = New System.Drawing.Point(88, 121)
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
        Me.Label2_5.Location = New System.Drawing.Point(88, 100)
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
        Me.Label2_4.Location = New System.Drawing.Point(88, 79)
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
        Me.Label2_3.Location = New System.Drawing.Point(88, 58)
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
        Me.Label2_2.Location = New System.Drawing.Point(88, 37)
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
        Me.Label2_1.Location = New System.Drawing.Point(88, 16)
        Me.Label2_1.Name = "Label2_1"
        Me.Label2_1.Size = New System.Drawing.Size(51, 21)
        Me.Label2_1.TabIndex = 792
        Me.Label2_1.Text = " "
        Me.Label2_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1_12
        '
        Me.Label1_12.AutoSize = True
        Me.Label1_12.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_12.Location = New System.Drawing.Point(9, 277)
        Me.Label1_12.Name = "Label1_12"
        Me.Label1_12.Size = New System.Drawing.Size(73, 13)
        Me.Label1_12.TabIndex = 783
        Me.Label1_12.Text = "Preselezione"
        '
        'Label1_11
        '
        Me.Label1_11.AutoSize = True
        Me.Label1_11.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_11.Location = New System.Drawing.Point(9, 256)
        Me.Label1_11.Name = "Label1_11"
        Me.Label1_11.Size = New System.Drawing.Size(73, 13)
        Me.Label1_11.TabIndex = 782
        Me.Label1_11.Text = "Preselezione"
        '
        'Label1_10
        '
        Me.Label1_10.AutoSize = True
        Me.Label1_10.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_10.Location = New System.Drawing.Point(9, 207)
        Me.Label1_10.Name = "Label1_10"
        Me.Label1_10.Size = New System.Drawing.Size(73, 13)
        Me.Label1_10.TabIndex = 781
        Me.Label1_10.Text = "Preselezione"
        '
        'Label1_9
        '
        Me.Label1_9.AutoSize = True
        Me.Label1_9.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_9.Location = New System.Drawing.Point(9, 186)
        Me.Label1_9.Name = "Label1_9"
        Me.Label1_9.Size = New System.Drawing.Size(73, 13)
        Me.Label1_9.TabIndex = 780
        Me.Label1_9.Text = "Preselezione"
        '
        'Label1_8
        '
        Me.Label1_8.AutoSize = True
        Me.Label1_8.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_8.Location = New System.Drawing.Point(9, 165)
        Me.Label1_8.Name = "Label1_8"
        Me.Label1_8.Size = New System.Drawing.Size(73, 13)
        Me.Label1_8.TabIndex = 779
        Me.Label1_8.Text = "Preselezione"
        '
        'Label1_7
        '
        Me.Label1_7.AutoSize = True
        Me.Label1_7.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_7.Location = New System.Drawing.Point(9, 144)
        Me.Label1_7.Name = "Label1_7"
        Me.Label1_7.Size = New System.Drawing.Size(73, 13)
        Me.Label1_7.TabIndex = 778
        Me.Label1_7.Text = "Preselezione"
        '
        'Label1_6
        '
        Me.Label1_6.AutoSize = True
        Me.Label1_6.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_6.Location = New System.Drawing.Point(9, 123)
        Me.Label1_6.Name = "Label1_6"
        Me.Label1_6.Size = New System.Drawing.Size(73, 13)
        Me.Label1_6.TabIndex = 777
        Me.Label1_6.Text = "Preselezione"
        '
        'Label1_5
        '
        Me.Label1_5.AutoSize = True
        Me.Label1_5.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_5.Location = New System.Drawing.Point(9, 102)
        Me.Label1_5.Name = "Label1_5"
        Me.Label1_5.Size = New System.Drawing.Size(73, 13)
        Me.Label1_5.TabIndex = 776
        Me.Label1_5.Text = "Preselezione"
        '
        'Label1_4
        '
        Me.Label1_4.AutoSize = True
        Me.Label1_4.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_4.Location = New System.Drawing.Point(9, 81)
        Me.Label1_4.Name = "Label1_4"
        Me.Label1_4.Size = New System.Drawing.Size(73, 13)
        Me.Label1_4.TabIndex = 775
        Me.Label1_4.Text = "Preselezione"
        '
        'Label1_3
        '
        Me.Label1_3.AutoSize = True
        Me.Label1_3.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_3.Location = New System.Drawing.Point(9, 60)
        Me.Label1_3.Name = "Label1_3"
        Me.Label1_3.Size = New System.Drawing.Size(73, 13)
        Me.Label1_3.TabIndex = 774
        Me.Label1_3.Text = "Preselezione"
        '
        'Label1_2
        '
        Me.Label1_2.AutoSize = True
        Me.Label1_2.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_2.Location = New System.Drawing.Point(9, 39)
        Me.Label1_2.Name = "Label1_2"
        Me.Label1_2.Size = New System.Drawing.Size(73, 13)
        Me.Label1_2.TabIndex = 773
        Me.Label1_2.Text = "Preselezione"
        '
        'Label1_1
        '
        Me.Label1_1.AutoSize = True
        Me.Label1_1.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_1.Location = New System.Drawing.Point(9, 18)
        Me.Label1_1.Name = "Label1_1"
        Me.Label1_1.Size = New System.Drawing.Size(73, 13)
        Me.Label1_1.TabIndex = 772
        Me.Label1_1.Text = "Preselezione"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.GroupBox3)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(461, 489)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Azzerabili"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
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
        'Label6_12
        '
        Me.Label6_12.BackColor = System.Drawing.SystemColors.Control
        Me.Label6_12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6_12.Location = New System.Drawing.Point(88, 273)
        Me.Label6_12.Name = "Label6_12"
        Me.Label6_12.Size = New System.Drawing.Size(51, 21)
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
        Me.Label6_11.Size = New System.Drawing.Size(51, 21)
        Me.Label6_11.TabIndex = 802
        Me.Label6_11.Text = " "
        Me.Label6_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6_10
        '
        Me.Label6_10.BackColor = System.Drawing.SystemColors.Control
        Me.Label6_10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6_10.Location = New System.Drawing.Point(88, 207)
        Me.Label6_10.Name = "Label6_10"
        Me.Label6_10.Size = New System.Drawing.Size(51, 21)
        Me.Label6_10.TabIndex = 801
        Me.Label6_10.Text = " "
        Me.Label6_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6_9
        '
        Me.Label6_9.BackColor = System.Drawing.SystemColors.Control
        Me.Label6_9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6_9.Location = New System.Drawing.Point(88, 185)
        Me.Label6_9.Name = "Label6_9"
        Me.Label6_9.Size = New System.Drawing.Size(51, 21)
        Me.Label6_9.TabIndex = 800
        Me.Label6_9.Text = " "
        Me.Label6_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6_8
        '
        Me.Label6_8.BackColor = System.Drawing.SystemColors.Control
        Me.Label6_8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6_8.Location = New System.Drawing.Point(88, 164)
        Me.Label6_8.Name = "Label6_8"
        Me.Label6_8.Size = New System.Drawing.Size(51, 21)
        Me.Label6_8.TabIndex = 799
        Me.Label6_8.Text = " "
        Me.Label6_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6_7
        '
        Me.Label6_7.BackColor = System.Drawing.SystemColors.Control
        Me.Label6_7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6_7.Location = New System.Drawing.Point(88, 143)
        Me.Label6_7.Name = "Label6_7"
        Me.Label6_7.Size = New System.Drawing.Size(51, 21)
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
        Me.Label6_6.Size = New System.Drawing.Size(51, 21)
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
        Me.Label6_5.Size = New System.Drawing.Size(51, 21)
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
        Me.Label6_4.Size = New System.Drawing.Size(51, 21)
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
        Me.Label6_3.Size = New System.Drawing.Size(51, 21)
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
        Me.Label6_2.Size = New System.Drawing.Size(51, 21)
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
        Me.Label6_1.Size = New System.Drawing.Size(51, 21)
        Me.Label6_1.TabIndex = 792
        Me.Label6_1.Text = " "
        Me.Label6_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5_12
        '
        Me.Label5_12.AutoSize = True
        Me.Label5_12.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label5_12.Location = New System.Drawing.Point(9, 277)
        Me.Label5_12.Name = "Label5_12"
        Me.Label5_12.Size = New System.Drawing.Size(73, 13)
        Me.Label5_12.TabIndex = 783
        Me.Label5_12.Text = "Preselezione"
        '
        'Label5_11
        '
        Me.Label5_11.AutoSize = True
        Me.Label5_11.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label5_11.Location = New System.Drawing.Point(9, 256)
        Me.Label5_11.Name = "Label5_11"
        Me.Label5_11.Size = New System.Drawing.Size(73, 13)
        Me.Label5_11.TabIndex = 782
        Me.Label5_11.Text = "Preselezione"
        '
        'Label5_10
        '
        Me.Label5_10.AutoSize = True
        Me.Label5_10.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label5_10.Location = New System.Drawing.Point(9, 207)
        Me.Label5_10.Name = "Label5_10"
        Me.Label5_10.Size = New System.Drawing.Size(73, 13)
        Me.Label5_10.TabIndex = 781
        Me.Label5_10.Text = "Preselezione"
        '
        'Label5_9
        '
        Me.Label5_9.AutoSize = True
        Me.Label5_9.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label5_9.Location = New System.Drawing.Point(9, 186)
        Me.Label5_9.Name = "Label5_9"
        Me.Label5_9.Size = New System.Drawing.Size(73, 13)
        Me.Label5_9.TabIndex = 780
        Me.Label5_9.Text = "Preselezione"
        '
        'Label5_8
        '
        Me.Label5_8.AutoSize = True
        Me.Label5_8.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label5_8.Location = New System.Drawing.Point(9, 165)
        Me.Label5_8.Name = "Label5_8"
        Me.Label5_8.Size = New System.Drawing.Size(73, 13)
        Me.Label5_8.TabIndex = 779
        Me.Label5_8.Text = "Preselezione"
        '
        'Label5_7
        '
        Me.Label5_7.AutoSize = True
        Me.Label5_7.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label5_7.Location = New System.Drawing.Point(9, 144)
        Me.Label5_7.Name = "Label5_7"
        Me.Label5_7.Size = New System.Drawing.Size(73, 13)
        Me.Label5_7.TabIndex = 778
        Me.Label5_7.Text = "Preselezione"
        '
        'Label5_6
        '
        Me.Label5_6.AutoSize = True
        Me.Label5_6.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label5_6.Location = New System.Drawing.Point(9, 123)
        Me.Label5_6.Name = "Label5_6"
        Me.Label5_6.Size = New System.Drawing.Size(73, 13)
        Me.Label5_6.TabIndex = 777
        Me.Label5_6.Text = "Preselezione"
        '
        'Label5_5
        '
        Me.Label5_5.AutoSize = True
        Me.Label5_5.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label5_5.Location = New System.Drawing.Point(9, 102)
        Me.Label5_5.Name = "Label5_5"
        Me.Label5_5.Size = New System.Drawing.Size(73, 13)
        Me.Label5_5.TabIndex = 776
        Me.Label5_5.Text = "Preselezione"
        '
        'Label5_4
        '
        Me.Label5_4.AutoSize = True
        Me.Label5_4.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label5_4.Location = New System.Drawing.Point(9, 81)
        Me.Label5_4.Name = "Label5_4"
        Me.Label5_4.Size = New System.Drawing.Size(73, 13)
        Me.Label5_4.TabIndex = 775
        Me.Label5_4.Text = "Preselezione"
        '
        'Label5_3
        '
        Me.Label5_3.AutoSize = True
        Me.Label5_3.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label5_3.Location = New System.Drawing.Point(9, 60)
        Me.Label5_3.Name = "Label5_3"
        Me.Label5_3.Size = New System.Drawing.Size(73, 13)
        Me.Label5_3.TabIndex = 774
        Me.Label5_3.Text = "Preselezione"
        '
        'Label5_2
        '
        Me.Label5_2.AutoSize = True
        Me.Label5_2.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label5_2.Location = New System.Drawing.Point(9, 39)
        Me.Label5_2.Name = "Label5_2"
        Me.Label5_2.Size = New System.Drawing.Size(73, 13)
        Me.Label5_2.TabIndex = 773
        Me.Label5_2.Text = "Preselezione"
        '
        'Label5_1
        '
        Me.Label5_1.AutoSize = True
        Me.Label5_1.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label5_1.Location = New System.Drawing.Point(9, 18)
        Me.Label5_1.Name = "Label5_1"
        Me.Label5_1.Size = New System.Drawing.Size(73, 13)
        Me.Label5_1.TabIndex = 772
        Me.Label5_1.Text = "Preselezione"
        '
        'frmBattutePre
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(494, 535)
        Me.Controls.Add(Me.Slabel0)
        Me.Controls.Add(Me.Slabel1)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmBattutePre"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Battute Preselezioni"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents Slabel0 As System.Windows.Forms.Label
    Public WithEvents Slabel1 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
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
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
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
