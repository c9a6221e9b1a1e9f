<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAudit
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
    'Non modificarla tramite l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAudit))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label4_16 = New System.Windows.Forms.Label
        Me.Label4_15 = New System.Windows.Forms.Label
        Me.Label3_16 = New System.Windows.Forms.Label
        Me.Label4_14 = New System.Windows.Forms.Label
        Me.Label3_15 = New System.Windows.Forms.Label
        Me.Label3_14 = New System.Windows.Forms.Label
        Me.Label4_13 = New System.Windows.Forms.Label
        Me.Label3_10 = New System.Windows.Forms.Label
        Me.Label4_12 = New System.Windows.Forms.Label
        Me.Label3_13 = New System.Windows.Forms.Label
        Me.Label4_11 = New System.Windows.Forms.Label
        Me.Label3_12 = New System.Windows.Forms.Label
        Me.Label4_10 = New System.Windows.Forms.Label
        Me.Label3_11 = New System.Windows.Forms.Label
        Me.Label4_9 = New System.Windows.Forms.Label
        Me.Label3_9 = New System.Windows.Forms.Label
        Me.Label4_8 = New System.Windows.Forms.Label
        Me.Label3_7 = New System.Windows.Forms.Label
        Me.Label4_7 = New System.Windows.Forms.Label
        Me.Label3_8 = New System.Windows.Forms.Label
        Me.Label4_6 = New System.Windows.Forms.Label
        Me.Label3_6 = New System.Windows.Forms.Label
        Me.Label4_5 = New System.Windows.Forms.Label
        Me.Label3_5 = New System.Windows.Forms.Label
        Me.Label4_4 = New System.Windows.Forms.Label
        Me.Label3_4 = New System.Windows.Forms.Label
        Me.Label4_3 = New System.Windows.Forms.Label
        Me.Label3_3 = New System.Windows.Forms.Label
        Me.Label3_2 = New System.Windows.Forms.Label
        Me.Label4_2 = New System.Windows.Forms.Label
        Me.Label4_1 = New System.Windows.Forms.Label
        Me.Label3_1 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label2_16 = New System.Windows.Forms.Label
        Me.Label2_15 = New System.Windows.Forms.Label
        Me.Label1_16 = New System.Windows.Forms.Label
        Me.Label2_14 = New System.Windows.Forms.Label
        Me.Label1_15 = New System.Windows.Forms.Label
        Me.Label1_14 = New System.Windows.Forms.Label
        Me.Label2_13 = New System.Windows.Forms.Label
        Me.Label1_10 = New System.Windows.Forms.Label
        Me.Label2_12 = New System.Windows.Forms.Label
        Me.Label1_13 = New System.Windows.Forms.Label
        Me.Label2_11 = New System.Windows.Forms.Label
        Me.Label1_12 = New System.Windows.Forms.Label
        Me.Label2_10 = New System.Windows.Forms.Label
        Me.Label1_11 = New System.Windows.Forms.Label
        Me.Label2_9 = New System.Windows.Forms.Label
        Me.Label1_9 = New System.Windows.Forms.Label
        Me.Label2_8 = New System.Windows.Forms.Label
        Me.Label1_7 = New System.Windows.Forms.Label
        Me.Label2_7 = New System.Windows.Forms.Label
        Me.Label1_8 = New System.Windows.Forms.Label
        Me.Label2_6 = New System.Windows.Forms.Label
        Me.Label1_6 = New System.Windows.Forms.Label
        Me.Label2_5 = New System.Windows.Forms.Label
        Me.Label1_5 = New System.Windows.Forms.Label
        Me.Label2_4 = New System.Windows.Forms.Label
        Me.Label1_4 = New System.Windows.Forms.Label
        Me.Label2_3 = New System.Windows.Forms.Label
        Me.Label1_3 = New System.Windows.Forms.Label
        Me.Label1_2 = New System.Windows.Forms.Label
        Me.Label2_2 = New System.Windows.Forms.Label
        Me.Label2_1 = New System.Windows.Forms.Label
        Me.Label1_1 = New System.Windows.Forms.Label
        Me.Slabel0 = New System.Windows.Forms.Label
        Me.Slabel1 = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label4_16)
        Me.GroupBox1.Controls.Add(Me.Label4_15)
        Me.GroupBox1.Controls.Add(Me.Label3_16)
        Me.GroupBox1.Controls.Add(Me.Label4_14)
        Me.GroupBox1.Controls.Add(Me.Label3_15)
        Me.GroupBox1.Controls.Add(Me.Label3_14)
        Me.GroupBox1.Controls.Add(Me.Label4_13)
        Me.GroupBox1.Controls.Add(Me.Label3_10)
        Me.GroupBox1.Controls.Add(Me.Label4_12)
        Me.GroupBox1.Controls.Add(Me.Label3_13)
        Me.GroupBox1.Controls.Add(Me.Label4_11)
        Me.GroupBox1.Controls.Add(Me.Label3_12)
        Me.GroupBox1.Controls.Add(Me.Label4_10)
        Me.GroupBox1.Controls.Add(Me.Label3_11)
        Me.GroupBox1.Controls.Add(Me.Label4_9)
        Me.GroupBox1.Controls.Add(Me.Label3_9)
        Me.GroupBox1.Controls.Add(Me.Label4_8)
        Me.GroupBox1.Controls.Add(Me.Label3_7)
        Me.GroupBox1.Controls.Add(Me.Label4_7)
        Me.GroupBox1.Controls.Add(Me.Label3_8)
        Me.GroupBox1.Controls.Add(Me.Label4_6)
        Me.GroupBox1.Controls.Add(Me.Label3_6)
        Me.GroupBox1.Controls.Add(Me.Label4_5)
        Me.GroupBox1.Controls.Add(Me.Label3_5)
        Me.GroupBox1.Controls.Add(Me.Label4_4)
        Me.GroupBox1.Controls.Add(Me.Label3_4)
        Me.GroupBox1.Controls.Add(Me.Label4_3)
        Me.GroupBox1.Controls.Add(Me.Label3_3)
        Me.GroupBox1.Controls.Add(Me.Label3_2)
        Me.GroupBox1.Controls.Add(Me.Label4_2)
        Me.GroupBox1.Controls.Add(Me.Label4_1)
        Me.GroupBox1.Controls.Add(Me.Label3_1)
        Me.GroupBox1.Location = New System.Drawing.Point(5, 5)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(300, 470)
        Me.GroupBox1.TabIndex = 824
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Non azzerabili"
        '
        'Label4_16
        '
        Me.Label4_16.BackColor = System.Drawing.SystemColors.Control
        Me.Label4_16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4_16.Location = New System.Drawing.Point(221, 439)
        Me.Label4_16.Name = "Label4_16"
        Me.Label4_16.Size = New System.Drawing.Size(65, 19)
        Me.Label4_16.TabIndex = 852
        Me.Label4_16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4_15
        '
        Me.Label4_15.BackColor = System.Drawing.SystemColors.Control
        Me.Label4_15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4_15.Location = New System.Drawing.Point(221, 412)
        Me.Label4_15.Name = "Label4_15"
        Me.Label4_15.Size = New System.Drawing.Size(65, 19)
        Me.Label4_15.TabIndex = 851
        Me.Label4_15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3_16
        '
        Me.Label3_16.AutoEllipsis = True
        Me.Label3_16.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label3_16.Location = New System.Drawing.Point(10, 443)
        Me.Label3_16.Name = "Label3_16"
        Me.Label3_16.Size = New System.Drawing.Size(196, 15)
        Me.Label3_16.TabIndex = 850
        Me.Label3_16.Text = "Contatore token 3"
        '
        'Label4_14
        '
        Me.Label4_14.BackColor = System.Drawing.SystemColors.Control
        Me.Label4_14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4_14.Location = New System.Drawing.Point(221, 385)
        Me.Label4_14.Name = "Label4_14"
        Me.Label4_14.Size = New System.Drawing.Size(65, 19)
        Me.Label4_14.TabIndex = 849
        Me.Label4_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3_15
        '
        Me.Label3_15.AutoEllipsis = True
        Me.Label3_15.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label3_15.Location = New System.Drawing.Point(10, 416)
        Me.Label3_15.Name = "Label3_15"
        Me.Label3_15.Size = New System.Drawing.Size(196, 15)
        Me.Label3_15.TabIndex = 848
        Me.Label3_15.Text = "Contatore token 2"
        '
        'Label3_14
        '
        Me.Label3_14.AutoEllipsis = True
        Me.Label3_14.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label3_14.Location = New System.Drawing.Point(10, 389)
        Me.Label3_14.Name = "Label3_14"
        Me.Label3_14.Size = New System.Drawing.Size(196, 15)
        Me.Label3_14.TabIndex = 847
        Me.Label3_14.Text = "Contatore token 1"
        '
        'Label4_13
        '
        Me.Label4_13.BackColor = System.Drawing.SystemColors.Control
        Me.Label4_13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4_13.Location = New System.Drawing.Point(221, 355)
        Me.Label4_13.Name = "Label4_13"
        Me.Label4_13.Size = New System.Drawing.Size(65, 19)
        Me.Label4_13.TabIndex = 846
        Me.Label4_13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3_10
        '
        Me.Label3_10.AutoEllipsis = True
        Me.Label3_10.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label3_10.Location = New System.Drawing.Point(10, 278)
        Me.Label3_10.Name = "Label3_10"
        Me.Label3_10.Size = New System.Drawing.Size(196, 15)
        Me.Label3_10.TabIndex = 845
        Me.Label3_10.Text = "Contatore vendite con token"
        '
        'Label4_12
        '
        Me.Label4_12.BackColor = System.Drawing.SystemColors.Control
        Me.Label4_12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4_12.Location = New System.Drawing.Point(221, 328)
        Me.Label4_12.Name = "Label4_12"
        Me.Label4_12.Size = New System.Drawing.Size(65, 19)
        Me.Label4_12.TabIndex = 844
        Me.Label4_12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3_13
        '
        Me.Label3_13.AutoEllipsis = True
        Me.Label3_13.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label3_13.Location = New System.Drawing.Point(10, 359)
        Me.Label3_13.Name = "Label3_13"
        Me.Label3_13.Size = New System.Drawing.Size(196, 15)
        Me.Label3_13.TabIndex = 843
        Me.Label3_13.Text = "Totale importo banconote"
        '
        'Label4_11
        '
        Me.Label4_11.BackColor = System.Drawing.SystemColors.Control
        Me.Label4_11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4_11.Location = New System.Drawing.Point(221, 301)
        Me.Label4_11.Name = "Label4_11"
        Me.Label4_11.Size = New System.Drawing.Size(65, 19)
        Me.Label4_11.TabIndex = 842
        Me.Label4_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3_12
        '
        Me.Label3_12.AutoEllipsis = True
        Me.Label3_12.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label3_12.Location = New System.Drawing.Point(10, 332)
        Me.Label3_12.Name = "Label3_12"
        Me.Label3_12.Size = New System.Drawing.Size(196, 15)
        Me.Label3_12.TabIndex = 841
        Me.Label3_12.Text = "Importo monete in cassa"
        '
        'Label4_10
        '
        Me.Label4_10.BackColor = System.Drawing.SystemColors.Control
        Me.Label4_10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4_10.Location = New System.Drawing.Point(221, 274)
        Me.Label4_10.Name = "Label4_10"
        Me.Label4_10.Size = New System.Drawing.Size(65, 19)
        Me.Label4_10.TabIndex = 840
        Me.Label4_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3_11
        '
        Me.Label3_11.AutoEllipsis = True
        Me.Label3_11.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label3_11.Location = New System.Drawing.Point(10, 305)
        Me.Label3_11.Name = "Label3_11"
        Me.Label3_11.Size = New System.Drawing.Size(196, 15)
        Me.Label3_11.TabIndex = 839
        Me.Label3_11.Text = "Totale Overpay con token"
        '
        'Label4_9
        '
        Me.Label4_9.BackColor = System.Drawing.SystemColors.Control
        Me.Label4_9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4_9.Location = New System.Drawing.Point(221, 247)
        Me.Label4_9.Name = "Label4_9"
        Me.Label4_9.Size = New System.Drawing.Size(65, 19)
        Me.Label4_9.TabIndex = 838
        Me.Label4_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3_9
        '
        Me.Label3_9.AutoEllipsis = True
        Me.Label3_9.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label3_9.Location = New System.Drawing.Point(10, 251)
        Me.Label3_9.Name = "Label3_9"
        Me.Label3_9.Size = New System.Drawing.Size(196, 15)
        Me.Label3_9.TabIndex = 837
        Me.Label3_9.Text = "Importo vendite con token"
        '
        'Label4_8
        '
        Me.Label4_8.BackColor = System.Drawing.SystemColors.Control
        Me.Label4_8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4_8.Location = New System.Drawing.Point(221, 220)
        Me.Label4_8.Name = "Label4_8"
        Me.Label4_8.Size = New System.Drawing.Size(65, 19)
        Me.Label4_8.TabIndex = 836
        Me.Label4_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3_7
        '
        Me.Label3_7.AutoEllipsis = True
        Me.Label3_7.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label3_7.Location = New System.Drawing.Point(10, 197)
        Me.Label3_7.Name = "Label3_7"
        Me.Label3_7.Size = New System.Drawing.Size(196, 15)
        Me.Label3_7.TabIndex = 835
        Me.Label3_7.Text = "Importo sconto con chiave"
        '
        'Label4_7
        '
        Me.Label4_7.BackColor = System.Drawing.SystemColors.Control
        Me.Label4_7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4_7.Location = New System.Drawing.Point(221, 193)
        Me.Label4_7.Name = "Label4_7"
        Me.Label4_7.Size = New System.Drawing.Size(65, 19)
        Me.Label4_7.TabIndex = 834
        Me.Label4_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3_8
        '
        Me.Label3_8.AutoEllipsis = True
        Me.Label3_8.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label3_8.Location = New System.Drawing.Point(10, 224)
        Me.Label3_8.Name = "Label3_8"
        Me.Label3_8.Size = New System.Drawing.Size(196, 15)
        Me.Label3_8.TabIndex = 833
        Me.Label3_8.Text = "Contatore vendite con chiave"
        '
        'Label4_6
        '
        Me.Label4_6.BackColor = System.Drawing.SystemColors.Control
        Me.Label4_6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4_6.Location = New System.Drawing.Point(221, 166)
        Me.Label4_6.Name = "Label4_6"
        Me.Label4_6.Size = New System.Drawing.Size(65, 19)
        Me.Label4_6.TabIndex = 832
        Me.Label4_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3_6
        '
        Me.Label3_6.AutoEllipsis = True
        Me.Label3_6.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label3_6.Location = New System.Drawing.Point(10, 170)
        Me.Label3_6.Name = "Label3_6"
        Me.Label3_6.Size = New System.Drawing.Size(196, 15)
        Me.Label3_6.TabIndex = 831
        Me.Label3_6.Text = "Importo scaricato dalla chive"
        '
        'Label4_5
        '
        Me.Label4_5.BackColor = System.Drawing.SystemColors.Control
        Me.Label4_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4_5.Location = New System.Drawing.Point(221, 139)
        Me.Label4_5.Name = "Label4_5"
        Me.Label4_5.Size = New System.Drawing.Size(65, 19)
        Me.Label4_5.TabIndex = 830
        Me.Label4_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3_5
        '
        Me.Label3_5.AutoEllipsis = True
        Me.Label3_5.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label3_5.Location = New System.Drawing.Point(10, 143)
        Me.Label3_5.Name = "Label3_5"
        Me.Label3_5.Size = New System.Drawing.Size(196, 15)
        Me.Label3_5.TabIndex = 829
        Me.Label3_5.Text = "Importo caricato sulla chive"
        '
        'Label4_4
        '
        Me.Label4_4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4_4.Location = New System.Drawing.Point(221, 112)
        Me.Label4_4.Name = "Label4_4"
        Me.Label4_4.Size = New System.Drawing.Size(65, 19)
        Me.Label4_4.TabIndex = 828
        Me.Label4_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3_4
        '
        Me.Label3_4.AutoEllipsis = True
        Me.Label3_4.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label3_4.Location = New System.Drawing.Point(10, 116)
        Me.Label3_4.Name = "Label3_4"
        Me.Label3_4.Size = New System.Drawing.Size(196, 15)
        Me.Label3_4.TabIndex = 827
        Me.Label3_4.Text = "Importo scaricato dai tubi manualmente"
        '
        'Label4_3
        '
        Me.Label4_3.BackColor = System.Drawing.SystemColors.Control
        Me.Label4_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4_3.Location = New System.Drawing.Point(221, 85)
        Me.Label4_3.Name = "Label4_3"
        Me.Label4_3.Size = New System.Drawing.Size(65, 19)
        Me.Label4_3.TabIndex = 826
        Me.Label4_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3_3
        '
        Me.Label3_3.AutoEllipsis = True
        Me.Label3_3.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label3_3.Location = New System.Drawing.Point(10, 89)
        Me.Label3_3.Name = "Label3_3"
        Me.Label3_3.Size = New System.Drawing.Size(196, 15)
        Me.Label3_3.TabIndex = 825
        Me.Label3_3.Text = "Importo scaricato dai tubi"
        '
        'Label3_2
        '
        Me.Label3_2.AutoEllipsis = True
        Me.Label3_2.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label3_2.Location = New System.Drawing.Point(10, 62)
        Me.Label3_2.Name = "Label3_2"
        Me.Label3_2.Size = New System.Drawing.Size(196, 15)
        Me.Label3_2.TabIndex = 824
        Me.Label3_2.Text = "Importo inserito nei tubi manualmente"
        '
        'Label4_2
        '
        Me.Label4_2.BackColor = System.Drawing.SystemColors.Control
        Me.Label4_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4_2.Location = New System.Drawing.Point(221, 58)
        Me.Label4_2.Name = "Label4_2"
        Me.Label4_2.Size = New System.Drawing.Size(65, 19)
        Me.Label4_2.TabIndex = 823
        Me.Label4_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4_1
        '
        Me.Label4_1.BackColor = System.Drawing.SystemColors.Control
        Me.Label4_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4_1.Location = New System.Drawing.Point(221, 31)
        Me.Label4_1.Name = "Label4_1"
        Me.Label4_1.Size = New System.Drawing.Size(65, 19)
        Me.Label4_1.TabIndex = 822
        Me.Label4_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3_1
        '
        Me.Label3_1.AutoEllipsis = True
        Me.Label3_1.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label3_1.Location = New System.Drawing.Point(10, 35)
        Me.Label3_1.Name = "Label3_1"
        Me.Label3_1.Size = New System.Drawing.Size(196, 15)
        Me.Label3_1.TabIndex = 821
        Me.Label3_1.Text = "Importo inserito nei tubi"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label2_16)
        Me.GroupBox2.Controls.Add(Me.Label2_15)
        Me.GroupBox2.Controls.Add(Me.Label1_16)
        Me.GroupBox2.Controls.Add(Me.Label2_14)
        Me.GroupBox2.Controls.Add(Me.Label1_15)
        Me.GroupBox2.Controls.Add(Me.Label1_14)
        Me.GroupBox2.Controls.Add(Me.Label2_13)
        Me.GroupBox2.Controls.Add(Me.Label1_10)
        Me.GroupBox2.Controls.Add(Me.Label2_12)
        Me.GroupBox2.Controls.Add(Me.Label1_13)
        Me.GroupBox2.Controls.Add(Me.Label2_11)
        Me.GroupBox2.Controls.Add(Me.Label1_12)
        Me.GroupBox2.Controls.Add(Me.Label2_10)
        Me.GroupBox2.Controls.Add(Me.Label1_11)
        Me.GroupBox2.Controls.Add(Me.Label2_9)
        Me.GroupBox2.Controls.Add(Me.Label1_9)
        Me.GroupBox2.Controls.Add(Me.Label2_8)
        Me.GroupBox2.Controls.Add(Me.Label1_7)
        Me.GroupBox2.Controls.Add(Me.Label2_7)
        Me.GroupBox2.Controls.Add(Me.Label1_8)
        Me.GroupBox2.Controls.Add(Me.Label2_6)
        Me.GroupBox2.Controls.Add(Me.Label1_6)
        Me.GroupBox2.Controls.Add(Me.Label2_5)
        Me.GroupBox2.Controls.Add(Me.Label1_5)
        Me.GroupBox2.Controls.Add(Me.Label2_4)
        Me.GroupBox2.Controls.Add(Me.Label1_4)
        Me.GroupBox2.Controls.Add(Me.Label2_3)
        Me.GroupBox2.Controls.Add(Me.Label1_3)
        Me.GroupBox2.Controls.Add(Me.Label1_2)
        Me.GroupBox2.Controls.Add(Me.Label2_2)
        Me.GroupBox2.Controls.Add(Me.Label2_1)
        Me.GroupBox2.Controls.Add(Me.Label1_1)
        Me.GroupBox2.Location = New System.Drawing.Point(311, 5)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(300, 470)
        Me.GroupBox2.TabIndex = 825
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Azzerabili"
        '
        'Label2_16
        '
        Me.Label2_16.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_16.Location = New System.Drawing.Point(221, 439)
        Me.Label2_16.Name = "Label2_16"
        Me.Label2_16.Size = New System.Drawing.Size(65, 19)
        Me.Label2_16.TabIndex = 852
        Me.Label2_16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2_15
        '
        Me.Label2_15.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_15.Location = New System.Drawing.Point(221, 412)
        Me.Label2_15.Name = "Label2_15"
        Me.Label2_15.Size = New System.Drawing.Size(65, 19)
        Me.Label2_15.TabIndex = 851
        Me.Label2_15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1_16
        '
        Me.Label1_16.AutoEllipsis = True
        Me.Label1_16.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_16.Location = New System.Drawing.Point(10, 443)
        Me.Label1_16.Name = "Label1_16"
        Me.Label1_16.Size = New System.Drawing.Size(196, 15)
        Me.Label1_16.TabIndex = 850
        Me.Label1_16.Text = "Contatore token 3"
        '
        'Label2_14
        '
        Me.Label2_14.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_14.Location = New System.Drawing.Point(221, 385)
        Me.Label2_14.Name = "Label2_14"
        Me.Label2_14.Size = New System.Drawing.Size(65, 19)
        Me.Label2_14.TabIndex = 849
        Me.Label2_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1_15
        '
        Me.Label1_15.AutoEllipsis = True
        Me.Label1_15.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_15.Location = New System.Drawing.Point(10, 416)
        Me.Label1_15.Name = "Label1_15"
        Me.Label1_15.Size = New System.Drawing.Size(196, 15)
        Me.Label1_15.TabIndex = 848
        Me.Label1_15.Text = "Contatore token 2"
        '
        'Label1_14
        '
        Me.Label1_14.AutoEllipsis = True
        Me.Label1_14.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_14.Location = New System.Drawing.Point(10, 389)
        Me.Label1_14.Name = "Label1_14"
        Me.Label1_14.Size = New System.Drawing.Size(196, 15)
        Me.Label1_14.TabIndex = 847
        Me.Label1_14.Text = "Contatore token 1"
        '
        'Label2_13
        '
        Me.Label2_13.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_13.Location = New System.Drawing.Point(221, 355)
        Me.Label2_13.Name = "Label2_13"
        Me.Label2_13.Size = New System.Drawing.Size(65, 19)
        Me.Label2_13.TabIndex = 846
        Me.Label2_13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1_10
        '
        Me.Label1_10.AutoEllipsis = True
        Me.Label1_10.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_10.Location = New System.Drawing.Point(10, 278)
        Me.Label1_10.Name = "Label1_10"
        Me.Label1_10.Size = New System.Drawing.Size(196, 15)
        Me.Label1_10.TabIndex = 845
        Me.Label1_10.Text = "Contatore vendite con token"
        '
        'Label2_12
        '
        Me.Label2_12.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_12.Location = New System.Drawing.Point(221, 328)
        Me.Label2_12.Name = "Label2_12"
        Me.Label2_12.Size = New System.Drawing.Size(65, 19)
        Me.Label2_12.TabIndex = 844
        Me.Label2_12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1_13
        '
        Me.Label1_13.AutoEllipsis = True
        Me.Label1_13.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_13.Location = New System.Drawing.Point(10, 359)
        Me.Label1_13.Name = "Label1_13"
        Me.Label1_13.Size = New System.Drawing.Size(196, 15)
        Me.Label1_13.TabIndex = 843
        Me.Label1_13.Text = "Totale importo banconote"
        '
        'Label2_11
        '
        Me.Label2_11.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_11.Location = New System.Drawing.Point(221, 301)
        Me.Label2_11.Name = "Label2_11"
        Me.Label2_11.Size = New System.Drawing.Size(65, 19)
        Me.Label2_11.TabIndex = 842
        Me.Label2_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1_12
        '
        Me.Label1_12.AutoEllipsis = True
        Me.Label1_12.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_12.Location = New System.Drawing.Point(10, 332)
        Me.Label1_12.Name = "Label1_12"
        Me.Label1_12.Size = New System.Drawing.Size(196, 15)
        Me.Label1_12.TabIndex = 841
        Me.Label1_12.Text = "Importo monete in cassa"
        '
        'Label2_10
        '
        Me.Label2_10.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_10.Location = New System.Drawing.Point(221, 274)
        Me.Label2_10.Name = "Label2_10"
        Me.Label2_10.Size = New System.Drawing.Size(65, 19)
        Me.Label2_10.TabIndex = 840
        Me.Label2_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1_11
        '
        Me.Label1_11.AutoEllipsis = True
        Me.Label1_11.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_11.Location = New System.Drawing.Point(10, 305)
        Me.Label1_11.Name = "Label1_11"
        Me.Label1_11.Size = New System.Drawing.Size(196, 15)
        Me.Label1_11.TabIndex = 839
        Me.Label1_11.Text = "Totale Overpay con token"
        '
        'Label2_9
        '
        Me.Label2_9.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_9.Location = New System.Drawing.Point(221, 247)
        Me.Label2_9.Name = "Label2_9"
        Me.Label2_9.Size = New System.Drawing.Size(65, 19)
        Me.Label2_9.TabIndex = 838
        Me.Label2_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1_9
        '
        Me.Label1_9.AutoEllipsis = True
        Me.Label1_9.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_9.Location = New System.Drawing.Point(10, 251)
        Me.Label1_9.Name = "Label1_9"
        Me.Label1_9.Size = New System.Drawing.Size(196, 15)
        Me.Label1_9.TabIndex = 837
        Me.Label1_9.Text = "Importo vendite con token"
        '
        'Label2_8
        '
        Me.Label2_8.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_8.Location = New System.Drawing.Point(221, 220)
        Me.Label2_8.Name = "Label2_8"
        Me.Label2_8.Size = New System.Drawing.Size(65, 19)
        Me.Label2_8.TabIndex = 836
        Me.Label2_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1_7
        '
        Me.Label1_7.AutoEllipsis = True
        Me.Label1_7.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_7.Location = New System.Drawing.Point(10, 197)
        Me.Label1_7.Name = "Label1_7"
        Me.Label1_7.Size = New System.Drawing.Size(196, 15)
        Me.Label1_7.TabIndex = 835
        Me.Label1_7.Text = "Importo sconto con chiave"
        '
        'Label2_7
        '
        Me.Label2_7.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_7.Location = New System.Drawing.Point(221, 193)
        Me.Label2_7.Name = "Label2_7"
        Me.Label2_7.Size = New System.Drawing.Size(65, 19)
        Me.Label2_7.TabIndex = 834
        Me.Label2_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1_8
        '
        Me.Label1_8.AutoEllipsis = True
        Me.Label1_8.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_8.Location = New System.Drawing.Point(10, 224)
        Me.Label1_8.Name = "Label1_8"
        Me.Label1_8.Size = New System.Drawing.Size(196, 15)
        Me.Label1_8.TabIndex = 833
        Me.Label1_8.Text = "Contatore vendite con chiave"
        '
        'Label2_6
        '
        Me.Label2_6.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_6.Location = New System.Drawing.Point(221, 166)
        Me.Label2_6.Name = "Label2_6"
        Me.Label2_6.Size = New System.Drawing.Size(65, 19)
        Me.Label2_6.TabIndex = 832
        Me.Label2_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1_6
        '
        Me.Label1_6.AutoEllipsis = True
        Me.Label1_6.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_6.Location = New System.Drawing.Point(10, 170)
        Me.Label1_6.Name = "Label1_6"
        Me.Label1_6.Size = New System.Drawing.Size(196, 15)
        Me.Label1_6.TabIndex = 831
        Me.Label1_6.Text = "Importo scaricato dalla chive"
        '
        'Label2_5
        '
        Me.Label2_5.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_5.Location = New System.Drawing.Point(221, 139)
        Me.Label2_5.Name = "Label2_5"
        Me.Label2_5.Size = New System.Drawing.Size(65, 19)
        Me.Label2_5.TabIndex = 830
        Me.Label2_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1_5
        '
        Me.Label1_5.AutoEllipsis = True
        Me.Label1_5.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_5.Location = New System.Drawing.Point(10, 143)
        Me.Label1_5.Name = "Label1_5"
        Me.Label1_5.Size = New System.Drawing.Size(196, 15)
        Me.Label1_5.TabIndex = 829
        Me.Label1_5.Text = "Importo caricato sulla chive"
        '
        'Label2_4
        '
        Me.Label2_4.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_4.Location = New System.Drawing.Point(221, 112)
        Me.Label2_4.Name = "Label2_4"
        Me.Label2_4.Size = New System.Drawing.Size(65, 19)
        Me.Label2_4.TabIndex = 828
        Me.Label2_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1_4
        '
        Me.Label1_4.AutoEllipsis = True
        Me.Label1_4.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_4.Location = New System.Drawing.Point(10, 116)
        Me.Label1_4.Name = "Label1_4"
        Me.Label1_4.Size = New System.Drawing.Size(196, 15)
        Me.Label1_4.TabIndex = 827
        Me.Label1_4.Text = "Importo scaricato dai tubi manualmente"
        '
        'Label2_3
        '
        Me.Label2_3.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_3.Location = New System.Drawing.Point(221, 85)
        Me.Label2_3.Name = "Label2_3"
        Me.Label2_3.Size = New System.Drawing.Size(65, 19)
        Me.Label2_3.TabIndex = 826
        Me.Label2_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1_3
        '
        Me.Label1_3.AutoEllipsis = True
        Me.Label1_3.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_3.Location = New System.Drawing.Point(10, 89)
        Me.Label1_3.Name = "Label1_3"
        Me.Label1_3.Size = New System.Drawing.Size(196, 15)
        Me.Label1_3.TabIndex = 825
        Me.Label1_3.Text = "Importo scaricato dai tubi"
        '
        'Label1_2
        '
        Me.Label1_2.AutoEllipsis = True
        Me.Label1_2.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_2.Location = New System.Drawing.Point(10, 62)
        Me.Label1_2.Name = "Label1_2"
        Me.Label1_2.Size = New System.Drawing.Size(196, 15)
        Me.Label1_2.TabIndex = 824
        Me.Label1_2.Text = "Importo inserito nei tubi manualmente"
        '
        'Label2_2
        '
        Me.Label2_2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_2.Location = New System.Drawing.Point(221, 58)
        Me.Label2_2.Name = "Label2_2"
        Me.Label2_2.Size = New System.Drawing.Size(65, 19)
        Me.Label2_2.TabIndex = 823
        Me.Label2_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2_1
        '
        Me.Label2_1.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_1.Location = New System.Drawing.Point(221, 31)
        Me.Label2_1.Name = "Label2_1"
        Me.Label2_1.Size = New System.Drawing.Size(65, 19)
        Me.Label2_1.TabIndex = 822
        Me.Label2_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1_1
        '
        Me.Label1_1.AutoEllipsis = True
        Me.Label1_1.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_1.Location = New System.Drawing.Point(10, 35)
        Me.Label1_1.Name = "Label1_1"
        Me.Label1_1.Size = New System.Drawing.Size(196, 15)
        Me.Label1_1.TabIndex = 821
        Me.Label1_1.Text = "Importo inserito nei tubi"
        '
        'Slabel0
        '
        Me.Slabel0.BackColor = System.Drawing.Color.Red
        Me.Slabel0.Location = New System.Drawing.Point(15, 478)
        Me.Slabel0.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Slabel0.Name = "Slabel0"
        Me.Slabel0.Size = New System.Drawing.Size(22, 17)
        Me.Slabel0.TabIndex = 826
        Me.Slabel0.Visible = False
        '
        'Slabel1
        '
        Me.Slabel1.BackColor = System.Drawing.Color.Red
        Me.Slabel1.Location = New System.Drawing.Point(45, 478)
        Me.Slabel1.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Slabel1.Name = "Slabel1"
        Me.Slabel1.Size = New System.Drawing.Size(20, 17)
        Me.Slabel1.TabIndex = 827
        Me.Slabel1.Visible = False
        '
        'Timer1
        '
        Me.Timer1.Interval = 50
        '
        'frmAudit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(617, 480)
        Me.Controls.Add(Me.Slabel0)
        Me.Controls.Add(Me.Slabel1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmAudit"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Audit"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label4_13 As System.Windows.Forms.Label
    Friend WithEvents Label3_10 As System.Windows.Forms.Label
    Friend WithEvents Label4_12 As System.Windows.Forms.Label
    Friend WithEvents Label3_13 As System.Windows.Forms.Label
    Friend WithEvents Label4_11 As System.Windows.Forms.Label
    Friend WithEvents Label3_12 As System.Windows.Forms.Label
    Friend WithEvents Label4_10 As System.Windows.Forms.Label
    Friend WithEvents Label3_11 As System.Windows.Forms.Label
    Friend WithEvents Label4_9 As System.Windows.Forms.Label
    Friend WithEvents Label3_9 As System.Windows.Forms.Label
    Friend WithEvents Label4_8 As System.Windows.Forms.Label
    Friend WithEvents Label3_7 As System.Windows.Forms.Label
    Friend WithEvents Label4_7 As System.Windows.Forms.Label
    Friend WithEvents Label3_8 As System.Windows.Forms.Label
    Friend WithEvents Label4_6 As System.Windows.Forms.Label
    Friend WithEvents Label3_6 As System.Windows.Forms.Label
    Friend WithEvents Label4_5 As System.Windows.Forms.Label
    Friend WithEvents Label3_5 As System.Windows.Forms.Label
    Friend WithEvents Label4_4 As System.Windows.Forms.Label
    Friend WithEvents Label3_4 As System.Windows.Forms.Label
    Friend WithEvents Label4_3 As System.Windows.Forms.Label
    Friend WithEvents Label3_3 As System.Windows.Forms.Label
    Friend WithEvents Label3_2 As System.Windows.Forms.Label
    Friend WithEvents Label4_2 As System.Windows.Forms.Label
    Friend WithEvents Label4_1 As System.Windows.Forms.Label
    Friend WithEvents Label3_1 As System.Windows.Forms.Label
    Friend WithEvents Label4_16 As System.Windows.Forms.Label
    Friend WithEvents Label4_15 As System.Windows.Forms.Label
    Friend WithEvents Label3_16 As System.Windows.Forms.Label
    Friend WithEvents Label4_14 As System.Windows.Forms.Label
    Friend WithEvents Label3_15 As System.Windows.Forms.Label
    Friend WithEvents Label3_14 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2_16 As System.Windows.Forms.Label
    Friend WithEvents Label2_15 As System.Windows.Forms.Label
    Friend WithEvents Label1_16 As System.Windows.Forms.Label
    Friend WithEvents Label2_14 As System.Windows.Forms.Label
    Friend WithEvents Label1_15 As System.Windows.Forms.Label
    Friend WithEvents Label1_14 As System.Windows.Forms.Label
    Friend WithEvents Label2_13 As System.Windows.Forms.Label
    Friend WithEvents Label1_10 As System.Windows.Forms.Label
    Friend WithEvents Label2_12 As System.Windows.Forms.Label
    Friend WithEvents Label1_13 As System.Windows.Forms.Label
    Friend WithEvents Label2_11 As System.Windows.Forms.Label
    Friend WithEvents Label1_12 As System.Windows.Forms.Label
    Friend WithEvents Label2_10 As System.Windows.Forms.Label
    Friend WithEvents Label1_11 As System.Windows.Forms.Label
    Friend WithEvents Label2_9 As System.Windows.Forms.Label
    Friend WithEvents Label1_9 As System.Windows.Forms.Label
    Friend WithEvents Label2_8 As System.Windows.Forms.Label
    Friend WithEvents Label1_7 As System.Windows.Forms.Label
    Friend WithEvents Label2_7 As System.Windows.Forms.Label
    Friend WithEvents Label1_8 As System.Windows.Forms.Label
    Friend WithEvents Label2_6 As System.Windows.Forms.Label
    Friend WithEvents Label1_6 As System.Windows.Forms.Label
    Friend WithEvents Label2_5 As System.Windows.Forms.Label
    Friend WithEvents Label1_5 As System.Windows.Forms.Label
    Friend WithEvents Label2_4 As System.Windows.Forms.Label
    Friend WithEvents Label1_4 As System.Windows.Forms.Label
    Friend WithEvents Label2_3 As System.Windows.Forms.Label
    Friend WithEvents Label1_3 As System.Windows.Forms.Label
    Friend WithEvents Label1_2 As System.Windows.Forms.Label
    Friend WithEvents Label2_2 As System.Windows.Forms.Label
    Friend WithEvents Label2_1 As System.Windows.Forms.Label
    Friend WithEvents Label1_1 As System.Windows.Forms.Label
    Public WithEvents Slabel0 As System.Windows.Forms.Label
    Public WithEvents Slabel1 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
End Class
