<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTotali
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTotali))
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label4_11 = New System.Windows.Forms.Label
        Me.Label3_8 = New System.Windows.Forms.Label
        Me.Label4_10 = New System.Windows.Forms.Label
        Me.Label3_11 = New System.Windows.Forms.Label
        Me.Label4_9 = New System.Windows.Forms.Label
        Me.Label3_10 = New System.Windows.Forms.Label
        Me.Label4_8 = New System.Windows.Forms.Label
        Me.Label3_9 = New System.Windows.Forms.Label
        Me.Label4_7 = New System.Windows.Forms.Label
        Me.Label3_7 = New System.Windows.Forms.Label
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
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label5_11 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label5_10 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5_9 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5_8 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label5_7 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label5_6 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label5_5 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label5_4 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label5_3 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label5_2 = New System.Windows.Forms.Label
        Me.Label5_1 = New System.Windows.Forms.Label
        Me.LabelA_1 = New System.Windows.Forms.Label
        Me.Slabel0 = New System.Windows.Forms.Label
        Me.Slabel1 = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(6, 6)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(371, 487)
        Me.TabControl1.TabIndex = 828
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(363, 461)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Tag = "2"
        Me.TabPage1.Text = "Non Azzerabili"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label4_11)
        Me.GroupBox1.Controls.Add(Me.Label3_8)
        Me.GroupBox1.Controls.Add(Me.Label4_10)
        Me.GroupBox1.Controls.Add(Me.Label3_11)
        Me.GroupBox1.Controls.Add(Me.Label4_9)
        Me.GroupBox1.Controls.Add(Me.Label3_10)
        Me.GroupBox1.Controls.Add(Me.Label4_8)
        Me.GroupBox1.Controls.Add(Me.Label3_9)
        Me.GroupBox1.Controls.Add(Me.Label4_7)
        Me.GroupBox1.Controls.Add(Me.Label3_7)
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
        Me.GroupBox1.Location = New System.Drawing.Point(19, 20)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(325, 421)
        Me.GroupBox1.TabIndex = 823
        Me.GroupBox1.TabStop = False
        '
        'Label4_11
        '
        Me.Label4_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label4_11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4_11.Location = New System.Drawing.Point(222, 374)
        Me.Label4_11.Name = "Label4_11"
        Me.Label4_11.Size = New System.Drawing.Size(75, 21)
        Me.Label4_11.TabIndex = 846
        Me.Label4_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3_8
        '
        Me.Label3_8.AutoEllipsis = True
        Me.Label3_8.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label3_8.Location = New System.Drawing.Point(6, 273)
        Me.Label3_8.Name = "Label3_8"
        Me.Label3_8.Size = New System.Drawing.Size(130, 13)
        Me.Label3_8.TabIndex = 845
        Me.Label3_8.Tag = "10"
        Me.Label3_8.Text = "Battute totali"
        '
        'Label4_10
        '
        Me.Label4_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label4_10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4_10.Location = New System.Drawing.Point(222, 339)
        Me.Label4_10.Name = "Label4_10"
        Me.Label4_10.Size = New System.Drawing.Size(75, 21)
        Me.Label4_10.TabIndex = 844
        Me.Label4_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3_11
        '
        Me.Label3_11.AutoEllipsis = True
        Me.Label3_11.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label3_11.Location = New System.Drawing.Point(6, 378)
        Me.Label3_11.Name = "Label3_11"
        Me.Label3_11.Size = New System.Drawing.Size(130, 13)
        Me.Label3_11.TabIndex = 843
        Me.Label3_11.Tag = "13"
        Me.Label3_11.Text = "Battute snack"
        '
        'Label4_9
        '
        Me.Label4_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label4_9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4_9.Location = New System.Drawing.Point(222, 304)
        Me.Label4_9.Name = "Label4_9"
        Me.Label4_9.Size = New System.Drawing.Size(75, 21)
        Me.Label4_9.TabIndex = 842
        Me.Label4_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3_10
        '
        Me.Label3_10.AutoEllipsis = True
        Me.Label3_10.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label3_10.Location = New System.Drawing.Point(6, 343)
        Me.Label3_10.Name = "Label3_10"
        Me.Label3_10.Size = New System.Drawing.Size(130, 13)
        Me.Label3_10.TabIndex = 841
        Me.Label3_10.Tag = "12"
        Me.Label3_10.Text = "Battute caldo"
        '
        'Label4_8
        '
        Me.Label4_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label4_8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4_8.Location = New System.Drawing.Point(222, 269)
        Me.Label4_8.Name = "Label4_8"
        Me.Label4_8.Size = New System.Drawing.Size(75, 21)
        Me.Label4_8.TabIndex = 840
        Me.Label4_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3_9
        '
        Me.Label3_9.AutoEllipsis = True
        Me.Label3_9.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label3_9.Location = New System.Drawing.Point(6, 308)
        Me.Label3_9.Name = "Label3_9"
        Me.Label3_9.Size = New System.Drawing.Size(200, 13)
        Me.Label3_9.TabIndex = 839
        Me.Label3_9.Tag = "11"
        Me.Label3_9.Text = "Battute caldo + snack"
        '
        'Label4_7
        '
        Me.Label4_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label4_7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4_7.Location = New System.Drawing.Point(222, 234)
        Me.Label4_7.Name = "Label4_7"
        Me.Label4_7.Size = New System.Drawing.Size(75, 21)
        Me.Label4_7.TabIndex = 838
        Me.Label4_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3_7
        '
        Me.Label3_7.AutoEllipsis = True
        Me.Label3_7.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label3_7.Location = New System.Drawing.Point(6, 238)
        Me.Label3_7.Name = "Label3_7"
        Me.Label3_7.Size = New System.Drawing.Size(162, 13)
        Me.Label3_7.TabIndex = 837
        Me.Label3_7.Tag = "9"
        Me.Label3_7.Text = "Sconto totale bicchieri"
        '
        'Label4_6
        '
        Me.Label4_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label4_6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4_6.Location = New System.Drawing.Point(222, 201)
        Me.Label4_6.Name = "Label4_6"
        Me.Label4_6.Size = New System.Drawing.Size(75, 21)
        Me.Label4_6.TabIndex = 832
        Me.Label4_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3_6
        '
        Me.Label3_6.AutoEllipsis = True
        Me.Label3_6.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label3_6.Location = New System.Drawing.Point(6, 205)
        Me.Label3_6.Name = "Label3_6"
        Me.Label3_6.Size = New System.Drawing.Size(130, 13)
        Me.Label3_6.TabIndex = 831
        Me.Label3_6.Tag = "8"
        Me.Label3_6.Text = "Importo Overpay"
        '
        'Label4_5
        '
        Me.Label4_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label4_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4_5.Location = New System.Drawing.Point(222, 166)
        Me.Label4_5.Name = "Label4_5"
        Me.Label4_5.Size = New System.Drawing.Size(75, 21)
        Me.Label4_5.TabIndex = 830
        Me.Label4_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3_5
        '
        Me.Label3_5.AutoEllipsis = True
        Me.Label3_5.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label3_5.Location = New System.Drawing.Point(6, 170)
        Me.Label3_5.Name = "Label3_5"
        Me.Label3_5.Size = New System.Drawing.Size(130, 13)
        Me.Label3_5.TabIndex = 829
        Me.Label3_5.Tag = "7"
        Me.Label3_5.Text = "Importo bricco"
        '
        'Label4_4
        '
        Me.Label4_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label4_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4_4.Location = New System.Drawing.Point(222, 131)
        Me.Label4_4.Name = "Label4_4"
        Me.Label4_4.Size = New System.Drawing.Size(75, 21)
        Me.Label4_4.TabIndex = 828
        Me.Label4_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3_4
        '
        Me.Label3_4.AutoEllipsis = True
        Me.Label3_4.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label3_4.Location = New System.Drawing.Point(6, 135)
        Me.Label3_4.Name = "Label3_4"
        Me.Label3_4.Size = New System.Drawing.Size(130, 13)
        Me.Label3_4.TabIndex = 827
        Me.Label3_4.Tag = "6"
        Me.Label3_4.Text = "Importo sconto"
        '
        'Label4_3
        '
        Me.Label4_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label4_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4_3.Location = New System.Drawing.Point(222, 96)
        Me.Label4_3.Name = "Label4_3"
        Me.Label4_3.Size = New System.Drawing.Size(75, 21)
        Me.Label4_3.TabIndex = 826
        Me.Label4_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3_3
        '
        Me.Label3_3.AutoEllipsis = True
        Me.Label3_3.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label3_3.Location = New System.Drawing.Point(6, 100)
        Me.Label3_3.Name = "Label3_3"
        Me.Label3_3.Size = New System.Drawing.Size(130, 13)
        Me.Label3_3.TabIndex = 825
        Me.Label3_3.Tag = "5"
        Me.Label3_3.Text = "Importo totale snack"
        '
        'Label3_2
        '
        Me.Label3_2.AutoEllipsis = True
        Me.Label3_2.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label3_2.Location = New System.Drawing.Point(6, 65)
        Me.Label3_2.Name = "Label3_2"
        Me.Label3_2.Size = New System.Drawing.Size(130, 13)
        Me.Label3_2.TabIndex = 824
        Me.Label3_2.Tag = "4"
        Me.Label3_2.Text = "Importo totale caldo"
        '
        'Label4_2
        '
        Me.Label4_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label4_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4_2.Location = New System.Drawing.Point(222, 61)
        Me.Label4_2.Name = "Label4_2"
        Me.Label4_2.Size = New System.Drawing.Size(75, 21)
        Me.Label4_2.TabIndex = 823
        Me.Label4_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4_1
        '
        Me.Label4_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label4_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4_1.Location = New System.Drawing.Point(222, 26)
        Me.Label4_1.Name = "Label4_1"
        Me.Label4_1.Size = New System.Drawing.Size(75, 21)
        Me.Label4_1.TabIndex = 822
        Me.Label4_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3_1
        '
        Me.Label3_1.AutoEllipsis = True
        Me.Label3_1.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label3_1.Location = New System.Drawing.Point(6, 30)
        Me.Label3_1.Name = "Label3_1"
        Me.Label3_1.Size = New System.Drawing.Size(130, 13)
        Me.Label3_1.TabIndex = 821
        Me.Label3_1.Tag = "3"
        Me.Label3_1.Text = "Importo totale"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.GroupBox2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(363, 461)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Tag = "14"
        Me.TabPage2.Text = "Azzerabili"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label5_11)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.Label5_10)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Label5_9)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.Label5_8)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.Label5_7)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.Label5_6)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.Label5_5)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.Label5_4)
        Me.GroupBox2.Controls.Add(Me.Label16)
        Me.GroupBox2.Controls.Add(Me.Label5_3)
        Me.GroupBox2.Controls.Add(Me.Label18)
        Me.GroupBox2.Controls.Add(Me.Label19)
        Me.GroupBox2.Controls.Add(Me.Label5_2)
        Me.GroupBox2.Controls.Add(Me.Label5_1)
        Me.GroupBox2.Controls.Add(Me.LabelA_1)
        Me.GroupBox2.Location = New System.Drawing.Point(19, 20)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(325, 421)
        Me.GroupBox2.TabIndex = 824
        Me.GroupBox2.TabStop = False
        '
        'Label5_11
        '
        Me.Label5_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label5_11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label5_11.Location = New System.Drawing.Point(222, 374)
        Me.Label5_11.Name = "Label5_11"
        Me.Label5_11.Size = New System.Drawing.Size(75, 21)
        Me.Label5_11.TabIndex = 846
        Me.Label5_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.AutoEllipsis = True
        Me.Label2.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label2.Location = New System.Drawing.Point(6, 273)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(130, 13)
        Me.Label2.TabIndex = 845
        Me.Label2.Tag = "10"
        Me.Label2.Text = "Battute totali"
        '
        'Label5_10
        '
        Me.Label5_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label5_10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label5_10.Location = New System.Drawing.Point(222, 339)
        Me.Label5_10.Name = "Label5_10"
        Me.Label5_10.Size = New System.Drawing.Size(75, 21)
        Me.Label5_10.TabIndex = 844
        Me.Label5_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.AutoEllipsis = True
        Me.Label4.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label4.Location = New System.Drawing.Point(6, 378)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(130, 13)
        Me.Label4.TabIndex = 843
        Me.Label4.Tag = "13"
        Me.Label4.Text = "Battute snack"
        '
        'Label5_9
        '
        Me.Label5_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label5_9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label5_9.Location = New System.Drawing.Point(222, 304)
        Me.Label5_9.Name = "Label5_9"
        Me.Label5_9.Size = New System.Drawing.Size(75, 21)
        Me.Label5_9.TabIndex = 842
        Me.Label5_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.AutoEllipsis = True
        Me.Label6.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label6.Location = New System.Drawing.Point(6, 343)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(130, 13)
        Me.Label6.TabIndex = 841
        Me.Label6.Tag = "12"
        Me.Label6.Text = "Battute caldo"
        '
        'Label5_8
        '
        Me.Label5_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label5_8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label5_8.Location = New System.Drawing.Point(222, 269)
        Me.Label5_8.Name = "Label5_8"
        Me.Label5_8.Size = New System.Drawing.Size(75, 21)
        Me.Label5_8.TabIndex = 840
        Me.Label5_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.AutoEllipsis = True
        Me.Label8.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label8.Location = New System.Drawing.Point(6, 308)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(200, 13)
        Me.Label8.TabIndex = 839
        Me.Label8.Tag = "11"
        Me.Label8.Text = "Battute caldo + snack"
        '
        'Label5_7
        '
        Me.Label5_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label5_7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label5_7.Location = New System.Drawing.Point(222, 234)
        Me.Label5_7.Name = "Label5_7"
        Me.Label5_7.Size = New System.Drawing.Size(75, 21)
        Me.Label5_7.TabIndex = 838
        Me.Label5_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.AutoEllipsis = True
        Me.Label10.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label10.Location = New System.Drawing.Point(6, 238)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(162, 13)
        Me.Label10.TabIndex = 837
        Me.Label10.Tag = "9"
        Me.Label10.Text = "Sconto totale bicchieri"
        '
        'Label5_6
        '
        Me.Label5_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label5_6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label5_6.Location = New System.Drawing.Point(222, 201)
        Me.Label5_6.Name = "Label5_6"
        Me.Label5_6.Size = New System.Drawing.Size(75, 21)
        Me.Label5_6.TabIndex = 832
        Me.Label5_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.AutoEllipsis = True
        Me.Label12.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label12.Location = New System.Drawing.Point(6, 205)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(130, 13)
        Me.Label12.TabIndex = 831
        Me.Label12.Tag = "8"
        Me.Label12.Text = "Importo Overpay"
        '
        'Label5_5
        '
        Me.Label5_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label5_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label5_5.Location = New System.Drawing.Point(222, 166)
        Me.Label5_5.Name = "Label5_5"
        Me.Label5_5.Size = New System.Drawing.Size(75, 21)
        Me.Label5_5.TabIndex = 830
        Me.Label5_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.AutoEllipsis = True
        Me.Label14.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label14.Location = New System.Drawing.Point(6, 170)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(130, 13)
        Me.Label14.TabIndex = 829
        Me.Label14.Tag = "7"
        Me.Label14.Text = "Importo bricco"
        '
        'Label5_4
        '
        Me.Label5_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label5_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label5_4.Location = New System.Drawing.Point(222, 131)
        Me.Label5_4.Name = "Label5_4"
        Me.Label5_4.Size = New System.Drawing.Size(75, 21)
        Me.Label5_4.TabIndex = 828
        Me.Label5_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Me.Label16.AutoEllipsis = True
        Me.Label16.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label16.Location = New System.Drawing.Point(6, 135)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(130, 13)
        Me.Label16.TabIndex = 827
        Me.Label16.Tag = "6"
        Me.Label16.Text = "Importo sconto"
        '
        'Label5_3
        '
        Me.Label5_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label5_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label5_3.Location = New System.Drawing.Point(222, 96)
        Me.Label5_3.Name = "Label5_3"
        Me.Label5_3.Size = New System.Drawing.Size(75, 21)
        Me.Label5_3.TabIndex = 826
        Me.Label5_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label18
        '
        Me.Label18.AutoEllipsis = True
        Me.Label18.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label18.Location = New System.Drawing.Point(6, 100)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(130, 13)
        Me.Label18.TabIndex = 825
        Me.Label18.Tag = "5"
        Me.Label18.Text = "Importo totale snack"
        '
        'Label19
        '
        Me.Label19.AutoEllipsis = True
        Me.Label19.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label19.Location = New System.Drawing.Point(6, 65)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(130, 13)
        Me.Label19.TabIndex = 824
        Me.Label19.Tag = "4"
        Me.Label19.Text = "Importo totale caldo"
        '
        'Label5_2
        '
        Me.Label5_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label5_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label5_2.Location = New System.Drawing.Point(222, 61)
        Me.Label5_2.Name = "Label5_2"
        Me.Label5_2.Size = New System.Drawing.Size(75, 21)
        Me.Label5_2.TabIndex = 823
        Me.Label5_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5_1
        '
        Me.Label5_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label5_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label5_1.Location = New System.Drawing.Point(222, 26)
        Me.Label5_1.Name = "Label5_1"
        Me.Label5_1.Size = New System.Drawing.Size(75, 21)
        Me.Label5_1.TabIndex = 822
        Me.Label5_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelA_1
        '
        Me.LabelA_1.AutoEllipsis = True
        Me.LabelA_1.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.LabelA_1.Location = New System.Drawing.Point(6, 30)
        Me.LabelA_1.Name = "LabelA_1"
        Me.LabelA_1.Size = New System.Drawing.Size(130, 13)
        Me.LabelA_1.TabIndex = 821
        Me.LabelA_1.Tag = "3"
        Me.LabelA_1.Text = "Importo totale"
        '
        'Slabel0
        '
        Me.Slabel0.BackColor = System.Drawing.Color.Red
        Me.Slabel0.Location = New System.Drawing.Point(82, 492)
        Me.Slabel0.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Slabel0.Name = "Slabel0"
        Me.Slabel0.Size = New System.Drawing.Size(59, 10)
        Me.Slabel0.TabIndex = 826
        Me.Slabel0.Visible = False
        '
        'Slabel1
        '
        Me.Slabel1.BackColor = System.Drawing.Color.Red
        Me.Slabel1.Location = New System.Drawing.Point(16, 492)
        Me.Slabel1.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Slabel1.Name = "Slabel1"
        Me.Slabel1.Size = New System.Drawing.Size(54, 10)
        Me.Slabel1.TabIndex = 827
        Me.Slabel1.Visible = False
        '
        'Timer1
        '
        Me.Timer1.Interval = 50
        '
        'frmTotali
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(387, 506)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Slabel0)
        Me.Controls.Add(Me.Slabel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmTotali"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = "1"
        Me.Text = "Totali"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label4_11 As System.Windows.Forms.Label
    Friend WithEvents Label3_8 As System.Windows.Forms.Label
    Friend WithEvents Label4_10 As System.Windows.Forms.Label
    Friend WithEvents Label3_11 As System.Windows.Forms.Label
    Friend WithEvents Label4_9 As System.Windows.Forms.Label
    Friend WithEvents Label3_10 As System.Windows.Forms.Label
    Friend WithEvents Label4_8 As System.Windows.Forms.Label
    Friend WithEvents Label3_9 As System.Windows.Forms.Label
    Friend WithEvents Label4_7 As System.Windows.Forms.Label
    Friend WithEvents Label3_7 As System.Windows.Forms.Label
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
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Public WithEvents Slabel0 As System.Windows.Forms.Label
    Public WithEvents Slabel1 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label5_11 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label5_10 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5_9 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5_8 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label5_7 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label5_6 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label5_5 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label5_4 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label5_3 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label5_2 As System.Windows.Forms.Label
    Friend WithEvents Label5_1 As System.Windows.Forms.Label
    Friend WithEvents LabelA_1 As System.Windows.Forms.Label
End Class
