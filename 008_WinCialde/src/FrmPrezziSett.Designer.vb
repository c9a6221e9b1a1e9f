Partial Class FrmPrezziSett
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmPrezziSett))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.TextBox7_7 = New System.Windows.Forms.TextBox
        Me.TextBox7_6 = New System.Windows.Forms.TextBox
        Me.TextBox7_5 = New System.Windows.Forms.TextBox
        Me.TextBox7_4 = New System.Windows.Forms.TextBox
        Me.TextBox7_3 = New System.Windows.Forms.TextBox
        Me.TextBox7_2 = New System.Windows.Forms.TextBox
        Me.TextBox7_1 = New System.Windows.Forms.TextBox
        Me.TextBox7_0 = New System.Windows.Forms.TextBox
        Me.TextBox6_7 = New System.Windows.Forms.TextBox
        Me.TextBox6_6 = New System.Windows.Forms.TextBox
        Me.TextBox6_5 = New System.Windows.Forms.TextBox
        Me.TextBox6_4 = New System.Windows.Forms.TextBox
        Me.TextBox6_3 = New System.Windows.Forms.TextBox
        Me.TextBox6_2 = New System.Windows.Forms.TextBox
        Me.TextBox6_1 = New System.Windows.Forms.TextBox
        Me.TextBox6_0 = New System.Windows.Forms.TextBox
        Me.TextBox5_7 = New System.Windows.Forms.TextBox
        Me.TextBox5_6 = New System.Windows.Forms.TextBox
        Me.TextBox5_5 = New System.Windows.Forms.TextBox
        Me.TextBox5_4 = New System.Windows.Forms.TextBox
        Me.TextBox5_3 = New System.Windows.Forms.TextBox
        Me.TextBox5_2 = New System.Windows.Forms.TextBox
        Me.TextBox5_1 = New System.Windows.Forms.TextBox
        Me.TextBox5_0 = New System.Windows.Forms.TextBox
        Me.TextBox4_7 = New System.Windows.Forms.TextBox
        Me.TextBox4_6 = New System.Windows.Forms.TextBox
        Me.TextBox4_5 = New System.Windows.Forms.TextBox
        Me.TextBox4_4 = New System.Windows.Forms.TextBox
        Me.TextBox4_3 = New System.Windows.Forms.TextBox
        Me.TextBox4_2 = New System.Windows.Forms.TextBox
        Me.TextBox4_1 = New System.Windows.Forms.TextBox
        Me.TextBox4_0 = New System.Windows.Forms.TextBox
        Me.TextBox3_7 = New System.Windows.Forms.TextBox
        Me.TextBox3_6 = New System.Windows.Forms.TextBox
        Me.TextBox3_5 = New System.Windows.Forms.TextBox
        Me.TextBox3_4 = New System.Windows.Forms.TextBox
        Me.TextBox3_3 = New System.Windows.Forms.TextBox
        Me.TextBox3_2 = New System.Windows.Forms.TextBox
        Me.TextBox3_1 = New System.Windows.Forms.TextBox
        Me.TextBox3_0 = New System.Windows.Forms.TextBox
        Me.TextBox2_7 = New System.Windows.Forms.TextBox
        Me.TextBox2_6 = New System.Windows.Forms.TextBox
        Me.TextBox2_5 = New System.Windows.Forms.TextBox
        Me.TextBox2_4 = New System.Windows.Forms.TextBox
        Me.TextBox2_3 = New System.Windows.Forms.TextBox
        Me.TextBox2_2 = New System.Windows.Forms.TextBox
        Me.TextBox2_1 = New System.Windows.Forms.TextBox
        Me.TextBox1_7 = New System.Windows.Forms.TextBox
        Me.TextBox1_6 = New System.Windows.Forms.TextBox
        Me.TextBox1_5 = New System.Windows.Forms.TextBox
        Me.TextBox1_4 = New System.Windows.Forms.TextBox
        Me.TextBox1_3 = New System.Windows.Forms.TextBox
        Me.TextBox1_2 = New System.Windows.Forms.TextBox
        Me.TextBox1_1 = New System.Windows.Forms.TextBox
        Me.TextBox2_0 = New System.Windows.Forms.TextBox
        Me.TextBox1_0 = New System.Windows.Forms.TextBox
        Me.HScrollBar1_0 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar7_7 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar6_7 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar5_7 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar4_7 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar3_7 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar2_7 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar1_7 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar7_6 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar6_6 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar5_6 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar4_6 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar3_6 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar2_6 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar1_6 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar7_5 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar6_5 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar5_5 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar4_5 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar3_5 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar2_5 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar1_5 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar7_4 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar6_4 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar5_4 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar4_4 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar3_4 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar2_4 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar1_4 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar7_3 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar6_3 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar5_3 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar4_3 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar3_3 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar2_3 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar1_3 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar7_2 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar6_2 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar5_2 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar4_2 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar3_2 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar2_2 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar1_2 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar7_1 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar6_1 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar5_1 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar4_1 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar3_1 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar2_1 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar1_1 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar7_0 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar6_0 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar5_0 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar4_0 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar3_0 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar2_0 = New System.Windows.Forms.HScrollBar
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.Slabel0 = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Slabel1 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.TextBox7_9 = New System.Windows.Forms.TextBox
        Me.TextBox7_8 = New System.Windows.Forms.TextBox
        Me.TextBox6_9 = New System.Windows.Forms.TextBox
        Me.TextBox6_8 = New System.Windows.Forms.TextBox
        Me.TextBox5_9 = New System.Windows.Forms.TextBox
        Me.TextBox5_8 = New System.Windows.Forms.TextBox
        Me.TextBox4_9 = New System.Windows.Forms.TextBox
        Me.TextBox4_8 = New System.Windows.Forms.TextBox
        Me.TextBox3_9 = New System.Windows.Forms.TextBox
        Me.TextBox3_8 = New System.Windows.Forms.TextBox
        Me.TextBox2_9 = New System.Windows.Forms.TextBox
        Me.TextBox2_8 = New System.Windows.Forms.TextBox
        Me.TextBox1_9 = New System.Windows.Forms.TextBox
        Me.TextBox1_8 = New System.Windows.Forms.TextBox
        Me.HScrollBar7_9 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar6_9 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar5_9 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar4_9 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar3_9 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar2_9 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar1_9 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar7_8 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar6_8 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar5_8 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar4_8 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar3_8 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar2_8 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar1_8 = New System.Windows.Forms.HScrollBar
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TextBox7_9)
        Me.GroupBox1.Controls.Add(Me.TextBox7_8)
        Me.GroupBox1.Controls.Add(Me.TextBox6_9)
        Me.GroupBox1.Controls.Add(Me.TextBox6_8)
        Me.GroupBox1.Controls.Add(Me.TextBox5_9)
        Me.GroupBox1.Controls.Add(Me.TextBox5_8)
        Me.GroupBox1.Controls.Add(Me.TextBox4_9)
        Me.GroupBox1.Controls.Add(Me.TextBox4_8)
        Me.GroupBox1.Controls.Add(Me.TextBox3_9)
        Me.GroupBox1.Controls.Add(Me.TextBox3_8)
        Me.GroupBox1.Controls.Add(Me.TextBox2_9)
        Me.GroupBox1.Controls.Add(Me.TextBox2_8)
        Me.GroupBox1.Controls.Add(Me.TextBox1_9)
        Me.GroupBox1.Controls.Add(Me.TextBox1_8)
        Me.GroupBox1.Controls.Add(Me.HScrollBar7_9)
        Me.GroupBox1.Controls.Add(Me.HScrollBar6_9)
        Me.GroupBox1.Controls.Add(Me.HScrollBar5_9)
        Me.GroupBox1.Controls.Add(Me.HScrollBar4_9)
        Me.GroupBox1.Controls.Add(Me.HScrollBar3_9)
        Me.GroupBox1.Controls.Add(Me.HScrollBar2_9)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_9)
        Me.GroupBox1.Controls.Add(Me.HScrollBar7_8)
        Me.GroupBox1.Controls.Add(Me.HScrollBar6_8)
        Me.GroupBox1.Controls.Add(Me.HScrollBar5_8)
        Me.GroupBox1.Controls.Add(Me.HScrollBar4_8)
        Me.GroupBox1.Controls.Add(Me.HScrollBar3_8)
        Me.GroupBox1.Controls.Add(Me.HScrollBar2_8)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_8)
        Me.GroupBox1.Controls.Add(Me.TextBox7_7)
        Me.GroupBox1.Controls.Add(Me.TextBox7_6)
        Me.GroupBox1.Controls.Add(Me.TextBox7_5)
        Me.GroupBox1.Controls.Add(Me.TextBox7_4)
        Me.GroupBox1.Controls.Add(Me.TextBox7_3)
        Me.GroupBox1.Controls.Add(Me.TextBox7_2)
        Me.GroupBox1.Controls.Add(Me.TextBox7_1)
        Me.GroupBox1.Controls.Add(Me.TextBox7_0)
        Me.GroupBox1.Controls.Add(Me.TextBox6_7)
        Me.GroupBox1.Controls.Add(Me.TextBox6_6)
        Me.GroupBox1.Controls.Add(Me.TextBox6_5)
        Me.GroupBox1.Controls.Add(Me.TextBox6_4)
        Me.GroupBox1.Controls.Add(Me.TextBox6_3)
        Me.GroupBox1.Controls.Add(Me.TextBox6_2)
        Me.GroupBox1.Controls.Add(Me.TextBox6_1)
        Me.GroupBox1.Controls.Add(Me.TextBox6_0)
        Me.GroupBox1.Controls.Add(Me.TextBox5_7)
        Me.GroupBox1.Controls.Add(Me.TextBox5_6)
        Me.GroupBox1.Controls.Add(Me.TextBox5_5)
        Me.GroupBox1.Controls.Add(Me.TextBox5_4)
        Me.GroupBox1.Controls.Add(Me.TextBox5_3)
        Me.GroupBox1.Controls.Add(Me.TextBox5_2)
        Me.GroupBox1.Controls.Add(Me.TextBox5_1)
        Me.GroupBox1.Controls.Add(Me.TextBox5_0)
        Me.GroupBox1.Controls.Add(Me.TextBox4_7)
        Me.GroupBox1.Controls.Add(Me.TextBox4_6)
        Me.GroupBox1.Controls.Add(Me.TextBox4_5)
        Me.GroupBox1.Controls.Add(Me.TextBox4_4)
        Me.GroupBox1.Controls.Add(Me.TextBox4_3)
        Me.GroupBox1.Controls.Add(Me.TextBox4_2)
        Me.GroupBox1.Controls.Add(Me.TextBox4_1)
        Me.GroupBox1.Controls.Add(Me.TextBox4_0)
        Me.GroupBox1.Controls.Add(Me.TextBox3_7)
        Me.GroupBox1.Controls.Add(Me.TextBox3_6)
        Me.GroupBox1.Controls.Add(Me.TextBox3_5)
        Me.GroupBox1.Controls.Add(Me.TextBox3_4)
        Me.GroupBox1.Controls.Add(Me.TextBox3_3)
        Me.GroupBox1.Controls.Add(Me.TextBox3_2)
        Me.GroupBox1.Controls.Add(Me.TextBox3_1)
        Me.GroupBox1.Controls.Add(Me.TextBox3_0)
        Me.GroupBox1.Controls.Add(Me.TextBox2_7)
        Me.GroupBox1.Controls.Add(Me.TextBox2_6)
        Me.GroupBox1.Controls.Add(Me.TextBox2_5)
        Me.GroupBox1.Controls.Add(Me.TextBox2_4)
        Me.GroupBox1.Controls.Add(Me.TextBox2_3)
        Me.GroupBox1.Controls.Add(Me.TextBox2_2)
        Me.GroupBox1.Controls.Add(Me.TextBox2_1)
        Me.GroupBox1.Controls.Add(Me.TextBox1_7)
        Me.GroupBox1.Controls.Add(Me.TextBox1_6)
        Me.GroupBox1.Controls.Add(Me.TextBox1_5)
        Me.GroupBox1.Controls.Add(Me.TextBox1_4)
        Me.GroupBox1.Controls.Add(Me.TextBox1_3)
        Me.GroupBox1.Controls.Add(Me.TextBox1_2)
        Me.GroupBox1.Controls.Add(Me.TextBox1_1)
        Me.GroupBox1.Controls.Add(Me.TextBox2_0)
        Me.GroupBox1.Controls.Add(Me.TextBox1_0)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_0)
        Me.GroupBox1.Controls.Add(Me.HScrollBar7_7)
        Me.GroupBox1.Controls.Add(Me.HScrollBar6_7)
        Me.GroupBox1.Controls.Add(Me.HScrollBar5_7)
        Me.GroupBox1.Controls.Add(Me.HScrollBar4_7)
        Me.GroupBox1.Controls.Add(Me.HScrollBar3_7)
        Me.GroupBox1.Controls.Add(Me.HScrollBar2_7)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_7)
        Me.GroupBox1.Controls.Add(Me.HScrollBar7_6)
        Me.GroupBox1.Controls.Add(Me.HScrollBar6_6)
        Me.GroupBox1.Controls.Add(Me.HScrollBar5_6)
        Me.GroupBox1.Controls.Add(Me.HScrollBar4_6)
        Me.GroupBox1.Controls.Add(Me.HScrollBar3_6)
        Me.GroupBox1.Controls.Add(Me.HScrollBar2_6)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_6)
        Me.GroupBox1.Controls.Add(Me.HScrollBar7_5)
        Me.GroupBox1.Controls.Add(Me.HScrollBar6_5)
        Me.GroupBox1.Controls.Add(Me.HScrollBar5_5)
        Me.GroupBox1.Controls.Add(Me.HScrollBar4_5)
        Me.GroupBox1.Controls.Add(Me.HScrollBar3_5)
        Me.GroupBox1.Controls.Add(Me.HScrollBar2_5)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_5)
        Me.GroupBox1.Controls.Add(Me.HScrollBar7_4)
        Me.GroupBox1.Controls.Add(Me.HScrollBar6_4)
        Me.GroupBox1.Controls.Add(Me.HScrollBar5_4)
        Me.GroupBox1.Controls.Add(Me.HScrollBar4_4)
        Me.GroupBox1.Controls.Add(Me.HScrollBar3_4)
        Me.GroupBox1.Controls.Add(Me.HScrollBar2_4)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_4)
        Me.GroupBox1.Controls.Add(Me.HScrollBar7_3)
        Me.GroupBox1.Controls.Add(Me.HScrollBar6_3)
        Me.GroupBox1.Controls.Add(Me.HScrollBar5_3)
        Me.GroupBox1.Controls.Add(Me.HScrollBar4_3)
        Me.GroupBox1.Controls.Add(Me.HScrollBar3_3)
        Me.GroupBox1.Controls.Add(Me.HScrollBar2_3)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_3)
        Me.GroupBox1.Controls.Add(Me.HScrollBar7_2)
        Me.GroupBox1.Controls.Add(Me.HScrollBar6_2)
        Me.GroupBox1.Controls.Add(Me.HScrollBar5_2)
        Me.GroupBox1.Controls.Add(Me.HScrollBar4_2)
        Me.GroupBox1.Controls.Add(Me.HScrollBar3_2)
        Me.GroupBox1.Controls.Add(Me.HScrollBar2_2)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_2)
        Me.GroupBox1.Controls.Add(Me.HScrollBar7_1)
        Me.GroupBox1.Controls.Add(Me.HScrollBar6_1)
        Me.GroupBox1.Controls.Add(Me.HScrollBar5_1)
        Me.GroupBox1.Controls.Add(Me.HScrollBar4_1)
        Me.GroupBox1.Controls.Add(Me.HScrollBar3_1)
        Me.GroupBox1.Controls.Add(Me.HScrollBar2_1)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_1)
        Me.GroupBox1.Controls.Add(Me.HScrollBar7_0)
        Me.GroupBox1.Controls.Add(Me.HScrollBar6_0)
        Me.GroupBox1.Controls.Add(Me.HScrollBar5_0)
        Me.GroupBox1.Controls.Add(Me.HScrollBar4_0)
        Me.GroupBox1.Controls.Add(Me.HScrollBar3_0)
        Me.GroupBox1.Controls.Add(Me.HScrollBar2_0)
        Me.GroupBox1.Location = New System.Drawing.Point(39, 33)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(822, 199)
        Me.GroupBox1.TabIndex = 113
        Me.GroupBox1.TabStop = False
        '
        'TextBox7_7
        '
        Me.TextBox7_7.BackColor = System.Drawing.Color.White
        Me.TextBox7_7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox7_7.Location = New System.Drawing.Point(598, 173)
        Me.TextBox7_7.MaxLength = 2
        Me.TextBox7_7.Name = "TextBox7_7"
        Me.TextBox7_7.Size = New System.Drawing.Size(34, 21)
        Me.TextBox7_7.TabIndex = 223
        Me.TextBox7_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox7_6
        '
        Me.TextBox7_6.BackColor = System.Drawing.Color.White
        Me.TextBox7_6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox7_6.Location = New System.Drawing.Point(514, 173)
        Me.TextBox7_6.MaxLength = 2
        Me.TextBox7_6.Name = "TextBox7_6"
        Me.TextBox7_6.Size = New System.Drawing.Size(34, 21)
        Me.TextBox7_6.TabIndex = 222
        Me.TextBox7_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox7_5
        '
        Me.TextBox7_5.BackColor = System.Drawing.Color.White
        Me.TextBox7_5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox7_5.Location = New System.Drawing.Point(432, 173)
        Me.TextBox7_5.MaxLength = 2
        Me.TextBox7_5.Name = "TextBox7_5"
        Me.TextBox7_5.Size = New System.Drawing.Size(34, 21)
        Me.TextBox7_5.TabIndex = 221
        Me.TextBox7_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox7_4
        '
        Me.TextBox7_4.BackColor = System.Drawing.Color.White
        Me.TextBox7_4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox7_4.Location = New System.Drawing.Point(350, 173)
        Me.TextBox7_4.MaxLength = 2
        Me.TextBox7_4.Name = "TextBox7_4"
        Me.TextBox7_4.Size = New System.Drawing.Size(34, 21)
        Me.TextBox7_4.TabIndex = 220
        Me.TextBox7_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox7_3
        '
        Me.TextBox7_3.BackColor = System.Drawing.Color.White
        Me.TextBox7_3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox7_3.Location = New System.Drawing.Point(267, 173)
        Me.TextBox7_3.MaxLength = 2
        Me.TextBox7_3.Name = "TextBox7_3"
        Me.TextBox7_3.Size = New System.Drawing.Size(34, 21)
        Me.TextBox7_3.TabIndex = 219
        Me.TextBox7_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox7_2
        '
        Me.TextBox7_2.BackColor = System.Drawing.Color.White
        Me.TextBox7_2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox7_2.Location = New System.Drawing.Point(186, 173)
        Me.TextBox7_2.MaxLength = 2
        Me.TextBox7_2.Name = "TextBox7_2"
        Me.TextBox7_2.Size = New System.Drawing.Size(34, 21)
        Me.TextBox7_2.TabIndex = 218
        Me.TextBox7_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox7_1
        '
        Me.TextBox7_1.BackColor = System.Drawing.Color.White
        Me.TextBox7_1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox7_1.Location = New System.Drawing.Point(104, 173)
        Me.TextBox7_1.MaxLength = 2
        Me.TextBox7_1.Name = "TextBox7_1"
        Me.TextBox7_1.Size = New System.Drawing.Size(34, 21)
        Me.TextBox7_1.TabIndex = 217
        Me.TextBox7_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox7_0
        '
        Me.TextBox7_0.BackColor = System.Drawing.Color.White
        Me.TextBox7_0.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox7_0.Location = New System.Drawing.Point(22, 173)
        Me.TextBox7_0.MaxLength = 2
        Me.TextBox7_0.Name = "TextBox7_0"
        Me.TextBox7_0.Size = New System.Drawing.Size(34, 21)
        Me.TextBox7_0.TabIndex = 216
        Me.TextBox7_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox6_7
        '
        Me.TextBox6_7.BackColor = System.Drawing.Color.White
        Me.TextBox6_7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox6_7.Location = New System.Drawing.Point(598, 146)
        Me.TextBox6_7.MaxLength = 2
        Me.TextBox6_7.Name = "TextBox6_7"
        Me.TextBox6_7.Size = New System.Drawing.Size(34, 21)
        Me.TextBox6_7.TabIndex = 215
        Me.TextBox6_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox6_6
        '
        Me.TextBox6_6.BackColor = System.Drawing.Color.White
        Me.TextBox6_6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox6_6.Location = New System.Drawing.Point(514, 146)
        Me.TextBox6_6.MaxLength = 2
        Me.TextBox6_6.Name = "TextBox6_6"
        Me.TextBox6_6.Size = New System.Drawing.Size(34, 21)
        Me.TextBox6_6.TabIndex = 214
        Me.TextBox6_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox6_5
        '
        Me.TextBox6_5.BackColor = System.Drawing.Color.White
        Me.TextBox6_5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox6_5.Location = New System.Drawing.Point(432, 146)
        Me.TextBox6_5.MaxLength = 2
        Me.TextBox6_5.Name = "TextBox6_5"
        Me.TextBox6_5.Size = New System.Drawing.Size(34, 21)
        Me.TextBox6_5.TabIndex = 213
        Me.TextBox6_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox6_4
        '
        Me.TextBox6_4.BackColor = System.Drawing.Color.White
        Me.TextBox6_4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox6_4.Location = New System.Drawing.Point(350, 146)
        Me.TextBox6_4.MaxLength = 2
        Me.TextBox6_4.Name = "TextBox6_4"
        Me.TextBox6_4.Size = New System.Drawing.Size(34, 21)
        Me.TextBox6_4.TabIndex = 212
        Me.TextBox6_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox6_3
        '
        Me.TextBox6_3.BackColor = System.Drawing.Color.White
        Me.TextBox6_3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox6_3.Location = New System.Drawing.Point(267, 146)
        Me.TextBox6_3.MaxLength = 2
        Me.TextBox6_3.Name = "TextBox6_3"
        Me.TextBox6_3.Size = New System.Drawing.Size(34, 21)
        Me.TextBox6_3.TabIndex = 211
        Me.TextBox6_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox6_2
        '
        Me.TextBox6_2.BackColor = System.Drawing.Color.White
        Me.TextBox6_2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox6_2.Location = New System.Drawing.Point(186, 146)
        Me.TextBox6_2.MaxLength = 2
        Me.TextBox6_2.Name = "TextBox6_2"
        Me.TextBox6_2.Size = New System.Drawing.Size(34, 21)
        Me.TextBox6_2.TabIndex = 210
        Me.TextBox6_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox6_1
        '
        Me.TextBox6_1.BackColor = System.Drawing.Color.White
        Me.TextBox6_1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox6_1.Location = New System.Drawing.Point(104, 146)
        Me.TextBox6_1.MaxLength = 2
        Me.TextBox6_1.Name = "TextBox6_1"
        Me.TextBox6_1.Size = New System.Drawing.Size(34, 21)
        Me.TextBox6_1.TabIndex = 209
        Me.TextBox6_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox6_0
        '
        Me.TextBox6_0.BackColor = System.Drawing.Color.White
        Me.TextBox6_0.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox6_0.Location = New System.Drawing.Point(22, 146)
        Me.TextBox6_0.MaxLength = 2
        Me.TextBox6_0.Name = "TextBox6_0"
        Me.TextBox6_0.Size = New System.Drawing.Size(34, 21)
        Me.TextBox6_0.TabIndex = 208
        Me.TextBox6_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox5_7
        '
        Me.TextBox5_7.BackColor = System.Drawing.Color.White
        Me.TextBox5_7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox5_7.Location = New System.Drawing.Point(598, 119)
        Me.TextBox5_7.MaxLength = 2
        Me.TextBox5_7.Name = "TextBox5_7"
        Me.TextBox5_7.Size = New System.Drawing.Size(34, 21)
        Me.TextBox5_7.TabIndex = 207
        Me.TextBox5_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox5_6
        '
        Me.TextBox5_6.BackColor = System.Drawing.Color.White
        Me.TextBox5_6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox5_6.Location = New System.Drawing.Point(514, 119)
        Me.TextBox5_6.MaxLength = 2
        Me.TextBox5_6.Name = "TextBox5_6"
        Me.TextBox5_6.Size = New System.Drawing.Size(34, 21)
        Me.TextBox5_6.TabIndex = 206
        Me.TextBox5_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox5_5
        '
        Me.TextBox5_5.BackColor = System.Drawing.Color.White
        Me.TextBox5_5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox5_5.Location = New System.Drawing.Point(432, 119)
        Me.TextBox5_5.MaxLength = 2
        Me.TextBox5_5.Name = "TextBox5_5"
        Me.TextBox5_5.Size = New System.Drawing.Size(34, 21)
        Me.TextBox5_5.TabIndex = 205
        Me.TextBox5_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox5_4
        '
        Me.TextBox5_4.BackColor = System.Drawing.Color.White
        Me.TextBox5_4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox5_4.Location = New System.Drawing.Point(350, 119)
        Me.TextBox5_4.MaxLength = 2
        Me.TextBox5_4.Name = "TextBox5_4"
        Me.TextBox5_4.Size = New System.Drawing.Size(34, 21)
        Me.TextBox5_4.TabIndex = 204
        Me.TextBox5_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox5_3
        '
        Me.TextBox5_3.BackColor = System.Drawing.Color.White
        Me.TextBox5_3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox5_3.Location = New System.Drawing.Point(267, 119)
        Me.TextBox5_3.MaxLength = 2
        Me.TextBox5_3.Name = "TextBox5_3"
        Me.TextBox5_3.Size = New System.Drawing.Size(34, 21)
        Me.TextBox5_3.TabIndex = 203
        Me.TextBox5_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox5_2
        '
        Me.TextBox5_2.BackColor = System.Drawing.Color.White
        Me.TextBox5_2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox5_2.Location = New System.Drawing.Point(186, 119)
        Me.TextBox5_2.MaxLength = 2
        Me.TextBox5_2.Name = "TextBox5_2"
        Me.TextBox5_2.Size = New System.Drawing.Size(34, 21)
        Me.TextBox5_2.TabIndex = 202
        Me.TextBox5_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox5_1
        '
        Me.TextBox5_1.BackColor = System.Drawing.Color.White
        Me.TextBox5_1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox5_1.Location = New System.Drawing.Point(104, 119)
        Me.TextBox5_1.MaxLength = 2
        Me.TextBox5_1.Name = "TextBox5_1"
        Me.TextBox5_1.Size = New System.Drawing.Size(34, 21)
        Me.TextBox5_1.TabIndex = 201
        Me.TextBox5_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox5_0
        '
        Me.TextBox5_0.BackColor = System.Drawing.Color.White
        Me.TextBox5_0.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox5_0.Location = New System.Drawing.Point(22, 119)
        Me.TextBox5_0.MaxLength = 2
        Me.TextBox5_0.Name = "TextBox5_0"
        Me.TextBox5_0.Size = New System.Drawing.Size(34, 21)
        Me.TextBox5_0.TabIndex = 200
        Me.TextBox5_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox4_7
        '
        Me.TextBox4_7.BackColor = System.Drawing.Color.White
        Me.TextBox4_7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox4_7.Location = New System.Drawing.Point(598, 92)
        Me.TextBox4_7.MaxLength = 2
        Me.TextBox4_7.Name = "TextBox4_7"
        Me.TextBox4_7.Size = New System.Drawing.Size(34, 21)
        Me.TextBox4_7.TabIndex = 199
        Me.TextBox4_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox4_6
        '
        Me.TextBox4_6.BackColor = System.Drawing.Color.White
        Me.TextBox4_6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox4_6.Location = New System.Drawing.Point(514, 92)
        Me.TextBox4_6.MaxLength = 2
        Me.TextBox4_6.Name = "TextBox4_6"
        Me.TextBox4_6.Size = New System.Drawing.Size(34, 21)
        Me.TextBox4_6.TabIndex = 198
        Me.TextBox4_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox4_5
        '
        Me.TextBox4_5.BackColor = System.Drawing.Color.White
        Me.TextBox4_5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox4_5.Location = New System.Drawing.Point(432, 92)
        Me.TextBox4_5.MaxLength = 2
        Me.TextBox4_5.Name = "TextBox4_5"
        Me.TextBox4_5.Size = New System.Drawing.Size(34, 21)
        Me.TextBox4_5.TabIndex = 197
        Me.TextBox4_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox4_4
        '
        Me.TextBox4_4.BackColor = System.Drawing.Color.White
        Me.TextBox4_4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox4_4.Location = New System.Drawing.Point(350, 92)
        Me.TextBox4_4.MaxLength = 2
        Me.TextBox4_4.Name = "TextBox4_4"
        Me.TextBox4_4.Size = New System.Drawing.Size(34, 21)
        Me.TextBox4_4.TabIndex = 196
        Me.TextBox4_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox4_3
        '
        Me.TextBox4_3.BackColor = System.Drawing.Color.White
        Me.TextBox4_3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox4_3.Location = New System.Drawing.Point(267, 92)
        Me.TextBox4_3.MaxLength = 2
        Me.TextBox4_3.Name = "TextBox4_3"
        Me.TextBox4_3.Size = New System.Drawing.Size(34, 21)
        Me.TextBox4_3.TabIndex = 195
        Me.TextBox4_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox4_2
        '
        Me.TextBox4_2.BackColor = System.Drawing.Color.White
        Me.TextBox4_2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox4_2.Location = New System.Drawing.Point(186, 92)
        Me.TextBox4_2.MaxLength = 2
        Me.TextBox4_2.Name = "TextBox4_2"
        Me.TextBox4_2.Size = New System.Drawing.Size(34, 21)
        Me.TextBox4_2.TabIndex = 194
        Me.TextBox4_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox4_1
        '
        Me.TextBox4_1.BackColor = System.Drawing.Color.White
        Me.TextBox4_1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox4_1.Location = New System.Drawing.Point(104, 92)
        Me.TextBox4_1.MaxLength = 2
        Me.TextBox4_1.Name = "TextBox4_1"
        Me.TextBox4_1.Size = New System.Drawing.Size(34, 21)
        Me.TextBox4_1.TabIndex = 193
        Me.TextBox4_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox4_0
        '
        Me.TextBox4_0.BackColor = System.Drawing.Color.White
        Me.TextBox4_0.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox4_0.Location = New System.Drawing.Point(22, 92)
        Me.TextBox4_0.MaxLength = 2
        Me.TextBox4_0.Name = "TextBox4_0"
        Me.TextBox4_0.Size = New System.Drawing.Size(34, 21)
        Me.TextBox4_0.TabIndex = 192
        Me.TextBox4_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3_7
        '
        Me.TextBox3_7.BackColor = System.Drawing.Color.White
        Me.TextBox3_7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3_7.Location = New System.Drawing.Point(598, 66)
        Me.TextBox3_7.MaxLength = 2
        Me.TextBox3_7.Name = "TextBox3_7"
        Me.TextBox3_7.Size = New System.Drawing.Size(34, 21)
        Me.TextBox3_7.TabIndex = 191
        Me.TextBox3_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3_6
        '
        Me.TextBox3_6.BackColor = System.Drawing.Color.White
        Me.TextBox3_6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3_6.Location = New System.Drawing.Point(514, 66)
        Me.TextBox3_6.MaxLength = 2
        Me.TextBox3_6.Name = "TextBox3_6"
        Me.TextBox3_6.Size = New System.Drawing.Size(34, 21)
        Me.TextBox3_6.TabIndex = 190
        Me.TextBox3_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3_5
        '
        Me.TextBox3_5.BackColor = System.Drawing.Color.White
        Me.TextBox3_5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3_5.Location = New System.Drawing.Point(432, 66)
        Me.TextBox3_5.MaxLength = 2
        Me.TextBox3_5.Name = "TextBox3_5"
        Me.TextBox3_5.Size = New System.Drawing.Size(34, 21)
        Me.TextBox3_5.TabIndex = 189
        Me.TextBox3_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3_4
        '
        Me.TextBox3_4.BackColor = System.Drawing.Color.White
        Me.TextBox3_4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3_4.Location = New System.Drawing.Point(350, 66)
        Me.TextBox3_4.MaxLength = 2
        Me.TextBox3_4.Name = "TextBox3_4"
        Me.TextBox3_4.Size = New System.Drawing.Size(34, 21)
        Me.TextBox3_4.TabIndex = 188
        Me.TextBox3_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3_3
        '
        Me.TextBox3_3.BackColor = System.Drawing.Color.White
        Me.TextBox3_3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3_3.Location = New System.Drawing.Point(267, 66)
        Me.TextBox3_3.MaxLength = 2
        Me.TextBox3_3.Name = "TextBox3_3"
        Me.TextBox3_3.Size = New System.Drawing.Size(34, 21)
        Me.TextBox3_3.TabIndex = 187
        Me.TextBox3_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3_2
        '
        Me.TextBox3_2.BackColor = System.Drawing.Color.White
        Me.TextBox3_2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3_2.Location = New System.Drawing.Point(186, 66)
        Me.TextBox3_2.MaxLength = 2
        Me.TextBox3_2.Name = "TextBox3_2"
        Me.TextBox3_2.Size = New System.Drawing.Size(34, 21)
        Me.TextBox3_2.TabIndex = 186
        Me.TextBox3_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3_1
        '
        Me.TextBox3_1.BackColor = System.Drawing.Color.White
        Me.TextBox3_1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3_1.Location = New System.Drawing.Point(104, 66)
        Me.TextBox3_1.MaxLength = 2
        Me.TextBox3_1.Name = "TextBox3_1"
        Me.TextBox3_1.Size = New System.Drawing.Size(34, 21)
        Me.TextBox3_1.TabIndex = 185
        Me.TextBox3_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3_0
        '
        Me.TextBox3_0.BackColor = System.Drawing.Color.White
        Me.TextBox3_0.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3_0.Location = New System.Drawing.Point(22, 66)
        Me.TextBox3_0.MaxLength = 2
        Me.TextBox3_0.Name = "TextBox3_0"
        Me.TextBox3_0.Size = New System.Drawing.Size(34, 21)
        Me.TextBox3_0.TabIndex = 184
        Me.TextBox3_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2_7
        '
        Me.TextBox2_7.BackColor = System.Drawing.Color.White
        Me.TextBox2_7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2_7.Location = New System.Drawing.Point(598, 38)
        Me.TextBox2_7.MaxLength = 2
        Me.TextBox2_7.Name = "TextBox2_7"
        Me.TextBox2_7.Size = New System.Drawing.Size(34, 21)
        Me.TextBox2_7.TabIndex = 183
        Me.TextBox2_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2_6
        '
        Me.TextBox2_6.BackColor = System.Drawing.Color.White
        Me.TextBox2_6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2_6.Location = New System.Drawing.Point(514, 38)
        Me.TextBox2_6.MaxLength = 2
        Me.TextBox2_6.Name = "TextBox2_6"
        Me.TextBox2_6.Size = New System.Drawing.Size(34, 21)
        Me.TextBox2_6.TabIndex = 182
        Me.TextBox2_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2_5
        '
        Me.TextBox2_5.BackColor = System.Drawing.Color.White
        Me.TextBox2_5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2_5.Location = New System.Drawing.Point(432, 38)
        Me.TextBox2_5.MaxLength = 2
        Me.TextBox2_5.Name = "TextBox2_5"
        Me.TextBox2_5.Size = New System.Drawing.Size(34, 21)
        Me.TextBox2_5.TabIndex = 181
        Me.TextBox2_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2_4
        '
        Me.TextBox2_4.BackColor = System.Drawing.Color.White
        Me.TextBox2_4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2_4.Location = New System.Drawing.Point(350, 38)
        Me.TextBox2_4.MaxLength = 2
        Me.TextBox2_4.Name = "TextBox2_4"
        Me.TextBox2_4.Size = New System.Drawing.Size(34, 21)
        Me.TextBox2_4.TabIndex = 180
        Me.TextBox2_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2_3
        '
        Me.TextBox2_3.BackColor = System.Drawing.Color.White
        Me.TextBox2_3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2_3.Location = New System.Drawing.Point(267, 38)
        Me.TextBox2_3.MaxLength = 2
        Me.TextBox2_3.Name = "TextBox2_3"
        Me.TextBox2_3.Size = New System.Drawing.Size(34, 21)
        Me.TextBox2_3.TabIndex = 179
        Me.TextBox2_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2_2
        '
        Me.TextBox2_2.BackColor = System.Drawing.Color.White
        Me.TextBox2_2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2_2.Location = New System.Drawing.Point(186, 38)
        Me.TextBox2_2.MaxLength = 2
        Me.TextBox2_2.Name = "TextBox2_2"
        Me.TextBox2_2.Size = New System.Drawing.Size(34, 21)
        Me.TextBox2_2.TabIndex = 178
        Me.TextBox2_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2_1
        '
        Me.TextBox2_1.BackColor = System.Drawing.Color.White
        Me.TextBox2_1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2_1.Location = New System.Drawing.Point(104, 38)
        Me.TextBox2_1.MaxLength = 2
        Me.TextBox2_1.Name = "TextBox2_1"
        Me.TextBox2_1.Size = New System.Drawing.Size(34, 21)
        Me.TextBox2_1.TabIndex = 177
        Me.TextBox2_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1_7
        '
        Me.TextBox1_7.BackColor = System.Drawing.Color.White
        Me.TextBox1_7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1_7.Location = New System.Drawing.Point(598, 11)
        Me.TextBox1_7.MaxLength = 2
        Me.TextBox1_7.Name = "TextBox1_7"
        Me.TextBox1_7.Size = New System.Drawing.Size(34, 21)
        Me.TextBox1_7.TabIndex = 175
        Me.TextBox1_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1_6
        '
        Me.TextBox1_6.BackColor = System.Drawing.Color.White
        Me.TextBox1_6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1_6.Location = New System.Drawing.Point(514, 11)
        Me.TextBox1_6.MaxLength = 2
        Me.TextBox1_6.Name = "TextBox1_6"
        Me.TextBox1_6.Size = New System.Drawing.Size(34, 21)
        Me.TextBox1_6.TabIndex = 174
        Me.TextBox1_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1_5
        '
        Me.TextBox1_5.BackColor = System.Drawing.Color.White
        Me.TextBox1_5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1_5.Location = New System.Drawing.Point(432, 11)
        Me.TextBox1_5.MaxLength = 2
        Me.TextBox1_5.Name = "TextBox1_5"
        Me.TextBox1_5.Size = New System.Drawing.Size(34, 21)
        Me.TextBox1_5.TabIndex = 173
        Me.TextBox1_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1_4
        '
        Me.TextBox1_4.BackColor = System.Drawing.Color.White
        Me.TextBox1_4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1_4.Location = New System.Drawing.Point(350, 11)
        Me.TextBox1_4.MaxLength = 2
        Me.TextBox1_4.Name = "TextBox1_4"
        Me.TextBox1_4.Size = New System.Drawing.Size(34, 21)
        Me.TextBox1_4.TabIndex = 172
        Me.TextBox1_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1_3
        '
        Me.TextBox1_3.BackColor = System.Drawing.Color.White
        Me.TextBox1_3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1_3.Location = New System.Drawing.Point(267, 11)
        Me.TextBox1_3.MaxLength = 2
        Me.TextBox1_3.Name = "TextBox1_3"
        Me.TextBox1_3.Size = New System.Drawing.Size(34, 21)
        Me.TextBox1_3.TabIndex = 171
        Me.TextBox1_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1_2
        '
        Me.TextBox1_2.BackColor = System.Drawing.Color.White
        Me.TextBox1_2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1_2.Location = New System.Drawing.Point(186, 11)
        Me.TextBox1_2.MaxLength = 2
        Me.TextBox1_2.Name = "TextBox1_2"
        Me.TextBox1_2.Size = New System.Drawing.Size(34, 21)
        Me.TextBox1_2.TabIndex = 170
        Me.TextBox1_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1_1
        '
        Me.TextBox1_1.BackColor = System.Drawing.Color.White
        Me.TextBox1_1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1_1.Location = New System.Drawing.Point(104, 11)
        Me.TextBox1_1.MaxLength = 2
        Me.TextBox1_1.Name = "TextBox1_1"
        Me.TextBox1_1.Size = New System.Drawing.Size(34, 21)
        Me.TextBox1_1.TabIndex = 169
        Me.TextBox1_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2_0
        '
        Me.TextBox2_0.BackColor = System.Drawing.Color.White
        Me.TextBox2_0.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2_0.Location = New System.Drawing.Point(22, 38)
        Me.TextBox2_0.MaxLength = 2
        Me.TextBox2_0.Name = "TextBox2_0"
        Me.TextBox2_0.Size = New System.Drawing.Size(34, 21)
        Me.TextBox2_0.TabIndex = 176
        Me.TextBox2_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1_0
        '
        Me.TextBox1_0.BackColor = System.Drawing.Color.White
        Me.TextBox1_0.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1_0.Location = New System.Drawing.Point(22, 11)
        Me.TextBox1_0.MaxLength = 2
        Me.TextBox1_0.Name = "TextBox1_0"
        Me.TextBox1_0.Size = New System.Drawing.Size(34, 21)
        Me.TextBox1_0.TabIndex = 168
        Me.TextBox1_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HScrollBar1_0
        '
        Me.HScrollBar1_0.LargeChange = 1
        Me.HScrollBar1_0.Location = New System.Drawing.Point(4, 11)
        Me.HScrollBar1_0.Maximum = 50
        Me.HScrollBar1_0.Minimum = 1
        Me.HScrollBar1_0.Name = "HScrollBar1_0"
        Me.HScrollBar1_0.Size = New System.Drawing.Size(70, 21)
        Me.HScrollBar1_0.TabIndex = 229
        Me.HScrollBar1_0.Value = 1
        '
        'HScrollBar7_7
        '
        Me.HScrollBar7_7.LargeChange = 1
        Me.HScrollBar7_7.Location = New System.Drawing.Point(581, 173)
        Me.HScrollBar7_7.Maximum = 50
        Me.HScrollBar7_7.Minimum = 1
        Me.HScrollBar7_7.Name = "HScrollBar7_7"
        Me.HScrollBar7_7.Size = New System.Drawing.Size(70, 21)
        Me.HScrollBar7_7.TabIndex = 284
        Me.HScrollBar7_7.Value = 1
        '
        'HScrollBar6_7
        '
        Me.HScrollBar6_7.LargeChange = 1
        Me.HScrollBar6_7.Location = New System.Drawing.Point(581, 146)
        Me.HScrollBar6_7.Maximum = 50
        Me.HScrollBar6_7.Minimum = 1
        Me.HScrollBar6_7.Name = "HScrollBar6_7"
        Me.HScrollBar6_7.Size = New System.Drawing.Size(70, 21)
        Me.HScrollBar6_7.TabIndex = 283
        Me.HScrollBar6_7.Value = 1
        '
        'HScrollBar5_7
        '
        Me.HScrollBar5_7.LargeChange = 1
        Me.HScrollBar5_7.Location = New System.Drawing.Point(581, 119)
        Me.HScrollBar5_7.Maximum = 50
        Me.HScrollBar5_7.Minimum = 1
        Me.HScrollBar5_7.Name = "HScrollBar5_7"
        Me.HScrollBar5_7.Size = New System.Drawing.Size(70, 21)
        Me.HScrollBar5_7.TabIndex = 282
        Me.HScrollBar5_7.Value = 1
        '
        'HScrollBar4_7
        '
        Me.HScrollBar4_7.LargeChange = 1
        Me.HScrollBar4_7.Location = New System.Drawing.Point(581, 92)
        Me.HScrollBar4_7.Maximum = 50
        Me.HScrollBar4_7.Minimum = 1
        Me.HScrollBar4_7.Name = "HScrollBar4_7"
        Me.HScrollBar4_7.Size = New System.Drawing.Size(70, 21)
        Me.HScrollBar4_7.TabIndex = 281
        Me.HScrollBar4_7.Value = 1
        '
        'HScrollBar3_7
        '
        Me.HScrollBar3_7.LargeChange = 1
        Me.HScrollBar3_7.Location = New System.Drawing.Point(581, 66)
        Me.HScrollBar3_7.Maximum = 50
        Me.HScrollBar3_7.Minimum = 1
        Me.HScrollBar3_7.Name = "HScrollBar3_7"
        Me.HScrollBar3_7.Size = New System.Drawing.Size(70, 21)
        Me.HScrollBar3_7.TabIndex = 280
        Me.HScrollBar3_7.Value = 1
        '
        'HScrollBar2_7
        '
        Me.HScrollBar2_7.LargeChange = 1
        Me.HScrollBar2_7.Location = New System.Drawing.Point(580, 38)
        Me.HScrollBar2_7.Maximum = 50
        Me.HScrollBar2_7.Minimum = 1
        Me.HScrollBar2_7.Name = "HScrollBar2_7"
        Me.HScrollBar2_7.Size = New System.Drawing.Size(70, 21)
        Me.HScrollBar2_7.TabIndex = 279
        Me.HScrollBar2_7.Value = 1
        '
        'HScrollBar1_7
        '
        Me.HScrollBar1_7.LargeChange = 1
        Me.HScrollBar1_7.Location = New System.Drawing.Point(580, 11)
        Me.HScrollBar1_7.Maximum = 50
        Me.HScrollBar1_7.Minimum = 1
        Me.HScrollBar1_7.Name = "HScrollBar1_7"
        Me.HScrollBar1_7.Size = New System.Drawing.Size(70, 21)
        Me.HScrollBar1_7.TabIndex = 278
        Me.HScrollBar1_7.Value = 1
        '
        'HScrollBar7_6
        '
        Me.HScrollBar7_6.LargeChange = 1
        Me.HScrollBar7_6.Location = New System.Drawing.Point(497, 173)
        Me.HScrollBar7_6.Maximum = 50
        Me.HScrollBar7_6.Minimum = 1
        Me.HScrollBar7_6.Name = "HScrollBar7_6"
        Me.HScrollBar7_6.Size = New System.Drawing.Size(70, 21)
        Me.HScrollBar7_6.TabIndex = 277
        Me.HScrollBar7_6.Value = 1
        '
        'HScrollBar6_6
        '
        Me.HScrollBar6_6.LargeChange = 1
        Me.HScrollBar6_6.Location = New System.Drawing.Point(497, 146)
        Me.HScrollBar6_6.Maximum = 50
        Me.HScrollBar6_6.Minimum = 1
        Me.HScrollBar6_6.Name = "HScrollBar6_6"
        Me.HScrollBar6_6.Size = New System.Drawing.Size(70, 21)
        Me.HScrollBar6_6.TabIndex = 276
        Me.HScrollBar6_6.Value = 1
        '
        'HScrollBar5_6
        '
        Me.HScrollBar5_6.LargeChange = 1
        Me.HScrollBar5_6.Location = New System.Drawing.Point(497, 119)
        Me.HScrollBar5_6.Maximum = 50
        Me.HScrollBar5_6.Minimum = 1
        Me.HScrollBar5_6.Name = "HScrollBar5_6"
        Me.HScrollBar5_6.Size = New System.Drawing.Size(70, 21)
        Me.HScrollBar5_6.TabIndex = 275
        Me.HScrollBar5_6.Value = 1
        '
        'HScrollBar4_6
        '
        Me.HScrollBar4_6.LargeChange = 1
        Me.HScrollBar4_6.Location = New System.Drawing.Point(497, 92)
        Me.HScrollBar4_6.Maximum = 50
        Me.HScrollBar4_6.Minimum = 1
        Me.HScrollBar4_6.Name = "HScrollBar4_6"
        Me.HScrollBar4_6.Size = New System.Drawing.Size(70, 21)
        Me.HScrollBar4_6.TabIndex = 274
        Me.HScrollBar4_6.Value = 1
        '
        'HScrollBar3_6
        '
        Me.HScrollBar3_6.LargeChange = 1
        Me.HScrollBar3_6.Location = New System.Drawing.Point(497, 66)
        Me.HScrollBar3_6.Maximum = 50
        Me.HScrollBar3_6.Minimum = 1
        Me.HScrollBar3_6.Name = "HScrollBar3_6"
        Me.HScrollBar3_6.Size = New System.Drawing.Size(70, 21)
        Me.HScrollBar3_6.TabIndex = 273
        Me.HScrollBar3_6.Value = 1
        '
        'HScrollBar2_6
        '
        Me.HScrollBar2_6.LargeChange = 1
        Me.HScrollBar2_6.Location = New System.Drawing.Point(497, 38)
        Me.HScrollBar2_6.Maximum = 50
        Me.HScrollBar2_6.Minimum = 1
        Me.HScrollBar2_6.Name = "HScrollBar2_6"
        Me.HScrollBar2_6.Size = New System.Drawing.Size(70, 21)
        Me.HScrollBar2_6.TabIndex = 272
        Me.HScrollBar2_6.Value = 1
        '
        'HScrollBar1_6
        '
        Me.HScrollBar1_6.LargeChange = 1
        Me.HScrollBar1_6.Location = New System.Drawing.Point(497, 11)
        Me.HScrollBar1_6.Maximum = 50
        Me.HScrollBar1_6.Minimum = 1
        Me.HScrollBar1_6.Name = "HScrollBar1_6"
        Me.HScrollBar1_6.Size = New System.Drawing.Size(70, 21)
        Me.HScrollBar1_6.TabIndex = 271
        Me.HScrollBar1_6.Value = 1
        '
        'HScrollBar7_5
        '
        Me.HScrollBar7_5.LargeChange = 1
        Me.HScrollBar7_5.Location = New System.Drawing.Point(414, 173)
        Me.HScrollBar7_5.Maximum = 50
        Me.HScrollBar7_5.Minimum = 1
        Me.HScrollBar7_5.Name = "HScrollBar7_5"
        Me.HScrollBar7_5.Size = New System.Drawing.Size(70, 21)
        Me.HScrollBar7_5.TabIndex = 270
        Me.HScrollBar7_5.Value = 1
        '
        'HScrollBar6_5
        '
        Me.HScrollBar6_5.LargeChange = 1
        Me.HScrollBar6_5.Location = New System.Drawing.Point(414, 146)
        Me.HScrollBar6_5.Maximum = 50
        Me.HScrollBar6_5.Minimum = 1
        Me.HScrollBar6_5.Name = "HScrollBar6_5"
        Me.HScrollBar6_5.Size = New System.Drawing.Size(70, 21)
        Me.HScrollBar6_5.TabIndex = 269
        Me.HScrollBar6_5.Value = 1
        '
        'HScrollBar5_5
        '
        Me.HScrollBar5_5.LargeChange = 1
        Me.HScrollBar5_5.Location = New System.Drawing.Point(414, 119)
        Me.HScrollBar5_5.Maximum = 50
        Me.HScrollBar5_5.Minimum = 1
        Me.HScrollBar5_5.Name = "HScrollBar5_5"
        Me.HScrollBar5_5.Size = New System.Drawing.Size(70, 21)
        Me.HScrollBar5_5.TabIndex = 268
        Me.HScrollBar5_5.Value = 1
        '
        'HScrollBar4_5
        '
        Me.HScrollBar4_5.LargeChange = 1
        Me.HScrollBar4_5.Location = New System.Drawing.Point(414, 92)
        Me.HScrollBar4_5.Maximum = 50
        Me.HScrollBar4_5.Minimum = 1
        Me.HScrollBar4_5.Name = "HScrollBar4_5"
        Me.HScrollBar4_5.Size = New System.Drawing.Size(70, 21)
        Me.HScrollBar4_5.TabIndex = 267
        Me.HScrollBar4_5.Value = 1
        '
        'HScrollBar3_5
        '
        Me.HScrollBar3_5.LargeChange = 1
        Me.HScrollBar3_5.Location = New System.Drawing.Point(414, 66)
        Me.HScrollBar3_5.Maximum = 50
        Me.HScrollBar3_5.Minimum = 1
        Me.HScrollBar3_5.Name = "HScrollBar3_5"
        Me.HScrollBar3_5.Size = New System.Drawing.Size(70, 21)
        Me.HScrollBar3_5.TabIndex = 266
        Me.HScrollBar3_5.Value = 1
        '
        'HScrollBar2_5
        '
        Me.HScrollBar2_5.LargeChange = 1
        Me.HScrollBar2_5.Location = New System.Drawing.Point(414, 38)
        Me.HScrollBar2_5.Maximum = 50
        Me.HScrollBar2_5.Minimum = 1
        Me.HScrollBar2_5.Name = "HScrollBar2_5"
        Me.HScrollBar2_5.Size = New System.Drawing.Size(70, 21)
        Me.HScrollBar2_5.TabIndex = 265
        Me.HScrollBar2_5.Value = 1
        '
        'HScrollBar1_5
        '
        Me.HScrollBar1_5.LargeChange = 1
        Me.HScrollBar1_5.Location = New System.Drawing.Point(414, 11)
        Me.HScrollBar1_5.Maximum = 50
        Me.HScrollBar1_5.Minimum = 1
        Me.HScrollBar1_5.Name = "HScrollBar1_5"
        Me.HScrollBar1_5.Size = New System.Drawing.Size(70, 21)
        Me.HScrollBar1_5.TabIndex = 264
        Me.HScrollBar1_5.Value = 1
        '
        'HScrollBar7_4
        '
        Me.HScrollBar7_4.LargeChange = 1
        Me.HScrollBar7_4.Location = New System.Drawing.Point(332, 173)
        Me.HScrollBar7_4.Maximum = 50
        Me.HScrollBar7_4.Minimum = 1
        Me.HScrollBar7_4.Name = "HScrollBar7_4"
        Me.HScrollBar7_4.Size = New System.Drawing.Size(70, 21)
        Me.HScrollBar7_4.TabIndex = 263
        Me.HScrollBar7_4.Value = 1
        '
        'HScrollBar6_4
        '
        Me.HScrollBar6_4.LargeChange = 1
        Me.HScrollBar6_4.Location = New System.Drawing.Point(332, 146)
        Me.HScrollBar6_4.Maximum = 50
        Me.HScrollBar6_4.Minimum = 1
        Me.HScrollBar6_4.Name = "HScrollBar6_4"
        Me.HScrollBar6_4.Size = New System.Drawing.Size(70, 21)
        Me.HScrollBar6_4.TabIndex = 262
        Me.HScrollBar6_4.Value = 1
        '
        'HScrollBar5_4
        '
        Me.HScrollBar5_4.LargeChange = 1
        Me.HScrollBar5_4.Location = New System.Drawing.Point(332, 119)
        Me.HScrollBar5_4.Maximum = 50
        Me.HScrollBar5_4.Minimum = 1
        Me.HScrollBar5_4.Name = "HScrollBar5_4"
        Me.HScrollBar5_4.Size = New System.Drawing.Size(70, 21)
        Me.HScrollBar5_4.TabIndex = 261
        Me.HScrollBar5_4.Value = 1
        '
        'HScrollBar4_4
        '
        Me.HScrollBar4_4.LargeChange = 1
        Me.HScrollBar4_4.Location = New System.Drawing.Point(332, 92)
        Me.HScrollBar4_4.Maximum = 50
        Me.HScrollBar4_4.Minimum = 1
        Me.HScrollBar4_4.Name = "HScrollBar4_4"
        Me.HScrollBar4_4.Size = New System.Drawing.Size(70, 21)
        Me.HScrollBar4_4.TabIndex = 260
        Me.HScrollBar4_4.Value = 1
        '
        'HScrollBar3_4
        '
        Me.HScrollBar3_4.LargeChange = 1
        Me.HScrollBar3_4.Location = New System.Drawing.Point(332, 66)
        Me.HScrollBar3_4.Maximum = 50
        Me.HScrollBar3_4.Minimum = 1
        Me.HScrollBar3_4.Name = "HScrollBar3_4"
        Me.HScrollBar3_4.Size = New System.Drawing.Size(70, 21)
        Me.HScrollBar3_4.TabIndex = 259
        Me.HScrollBar3_4.Value = 1
        '
        'HScrollBar2_4
        '
        Me.HScrollBar2_4.LargeChange = 1
        Me.HScrollBar2_4.Location = New System.Drawing.Point(332, 38)
        Me.HScrollBar2_4.Maximum = 50
        Me.HScrollBar2_4.Minimum = 1
        Me.HScrollBar2_4.Name = "HScrollBar2_4"
        Me.HScrollBar2_4.Size = New System.Drawing.Size(70, 21)
        Me.HScrollBar2_4.TabIndex = 258
        Me.HScrollBar2_4.Value = 1
        '
        'HScrollBar1_4
        '
        Me.HScrollBar1_4.LargeChange = 1
        Me.HScrollBar1_4.Location = New System.Drawing.Point(332, 11)
        Me.HScrollBar1_4.Maximum = 50
        Me.HScrollBar1_4.Minimum = 1
        Me.HScrollBar1_4.Name = "HScrollBar1_4"
        Me.HScrollBar1_4.Size = New System.Drawing.Size(70, 21)
        Me.HScrollBar1_4.TabIndex = 257
        Me.HScrollBar1_4.Value = 1
        '
        'HScrollBar7_3
        '
        Me.HScrollBar7_3.LargeChange = 1
        Me.HScrollBar7_3.Location = New System.Drawing.Point(249, 173)
        Me.HScrollBar7_3.Maximum = 50
        Me.HScrollBar7_3.Minimum = 1
        Me.HScrollBar7_3.Name = "HScrollBar7_3"
        Me.HScrollBar7_3.Size = New System.Drawing.Size(70, 21)
        Me.HScrollBar7_3.TabIndex = 256
        Me.HScrollBar7_3.Value = 1
        '
        'HScrollBar6_3
        '
        Me.HScrollBar6_3.LargeChange = 1
        Me.HScrollBar6_3.Location = New System.Drawing.Point(250, 146)
        Me.HScrollBar6_3.Maximum = 50
        Me.HScrollBar6_3.Minimum = 1
        Me.HScrollBar6_3.Name = "HScrollBar6_3"
        Me.HScrollBar6_3.Size = New System.Drawing.Size(70, 21)
        Me.HScrollBar6_3.TabIndex = 255
        Me.HScrollBar6_3.Value = 1
        '
        'HScrollBar5_3
        '
        Me.HScrollBar5_3.LargeChange = 1
        Me.HScrollBar5_3.Location = New System.Drawing.Point(250, 119)
        Me.HScrollBar5_3.Maximum = 50
        Me.HScrollBar5_3.Minimum = 1
        Me.HScrollBar5_3.Name = "HScrollBar5_3"
        Me.HScrollBar5_3.Size = New System.Drawing.Size(70, 21)
        Me.HScrollBar5_3.TabIndex = 254
        Me.HScrollBar5_3.Value = 1
        '
        'HScrollBar4_3
        '
        Me.HScrollBar4_3.LargeChange = 1
        Me.HScrollBar4_3.Location = New System.Drawing.Point(250, 92)
        Me.HScrollBar4_3.Maximum = 50
        Me.HScrollBar4_3.Minimum = 1
        Me.HScrollBar4_3.Name = "HScrollBar4_3"
        Me.HScrollBar4_3.Size = New System.Drawing.Size(70, 21)
        Me.HScrollBar4_3.TabIndex = 253
        Me.HScrollBar4_3.Value = 1
        '
        'HScrollBar3_3
        '
        Me.HScrollBar3_3.LargeChange = 1
        Me.HScrollBar3_3.Location = New System.Drawing.Point(250, 66)
        Me.HScrollBar3_3.Maximum = 50
        Me.HScrollBar3_3.Minimum = 1
        Me.HScrollBar3_3.Name = "HScrollBar3_3"
        Me.HScrollBar3_3.Size = New System.Drawing.Size(70, 21)
        Me.HScrollBar3_3.TabIndex = 252
        Me.HScrollBar3_3.Value = 1
        '
        'HScrollBar2_3
        '
        Me.HScrollBar2_3.LargeChange = 1
        Me.HScrollBar2_3.Location = New System.Drawing.Point(250, 38)
        Me.HScrollBar2_3.Maximum = 50
        Me.HScrollBar2_3.Minimum = 1
        Me.HScrollBar2_3.Name = "HScrollBar2_3"
        Me.HScrollBar2_3.Size = New System.Drawing.Size(70, 21)
        Me.HScrollBar2_3.TabIndex = 251
        Me.HScrollBar2_3.Value = 1
        '
        'HScrollBar1_3
        '
        Me.HScrollBar1_3.LargeChange = 1
        Me.HScrollBar1_3.Location = New System.Drawing.Point(249, 11)
        Me.HScrollBar1_3.Maximum = 50
        Me.HScrollBar1_3.Minimum = 1
        Me.HScrollBar1_3.Name = "HScrollBar1_3"
        Me.HScrollBar1_3.Size = New System.Drawing.Size(70, 21)
        Me.HScrollBar1_3.TabIndex = 250
        Me.HScrollBar1_3.Value = 1
        '
        'HScrollBar7_2
        '
        Me.HScrollBar7_2.LargeChange = 1
        Me.HScrollBar7_2.Location = New System.Drawing.Point(168, 173)
        Me.HScrollBar7_2.Maximum = 50
        Me.HScrollBar7_2.Minimum = 1
        Me.HScrollBar7_2.Name = "HScrollBar7_2"
        Me.HScrollBar7_2.Size = New System.Drawing.Size(70, 21)
        Me.HScrollBar7_2.TabIndex = 249
        Me.HScrollBar7_2.Value = 1
        '
        'HScrollBar6_2
        '
        Me.HScrollBar6_2.LargeChange = 1
        Me.HScrollBar6_2.Location = New System.Drawing.Point(168, 146)
        Me.HScrollBar6_2.Maximum = 50
        Me.HScrollBar6_2.Minimum = 1
        Me.HScrollBar6_2.Name = "HScrollBar6_2"
        Me.HScrollBar6_2.Size = New System.Drawing.Size(70, 21)
        Me.HScrollBar6_2.TabIndex = 248
        Me.HScrollBar6_2.Value = 1
        '
        'HScrollBar5_2
        '
        Me.HScrollBar5_2.LargeChange = 1
        Me.HScrollBar5_2.Location = New System.Drawing.Point(168, 119)
        Me.HScrollBar5_2.Maximum = 50
        Me.HScrollBar5_2.Minimum = 1
        Me.HScrollBar5_2.Name = "HScrollBar5_2"
        Me.HScrollBar5_2.Size = New System.Drawing.Size(70, 21)
        Me.HScrollBar5_2.TabIndex = 247
        Me.HScrollBar5_2.Value = 1
        '
        'HScrollBar4_2
        '
        Me.HScrollBar4_2.LargeChange = 1
        Me.HScrollBar4_2.Location = New System.Drawing.Point(168, 92)
        Me.HScrollBar4_2.Maximum = 50
        Me.HScrollBar4_2.Minimum = 1
        Me.HScrollBar4_2.Name = "HScrollBar4_2"
        Me.HScrollBar4_2.Size = New System.Drawing.Size(70, 21)
        Me.HScrollBar4_2.TabIndex = 246
        Me.HScrollBar4_2.Value = 1
        '
        'HScrollBar3_2
        '
        Me.HScrollBar3_2.LargeChange = 1
        Me.HScrollBar3_2.Location = New System.Drawing.Point(168, 66)
        Me.HScrollBar3_2.Maximum = 50
        Me.HScrollBar3_2.Minimum = 1
        Me.HScrollBar3_2.Name = "HScrollBar3_2"
        Me.HScrollBar3_2.Size = New System.Drawing.Size(70, 21)
        Me.HScrollBar3_2.TabIndex = 245
        Me.HScrollBar3_2.Value = 1
        '
        'HScrollBar2_2
        '
        Me.HScrollBar2_2.LargeChange = 1
        Me.HScrollBar2_2.Location = New System.Drawing.Point(168, 38)
        Me.HScrollBar2_2.Maximum = 50
        Me.HScrollBar2_2.Minimum = 1
        Me.HScrollBar2_2.Name = "HScrollBar2_2"
        Me.HScrollBar2_2.Size = New System.Drawing.Size(70, 21)
        Me.HScrollBar2_2.TabIndex = 244
        Me.HScrollBar2_2.Value = 1
        '
        'HScrollBar1_2
        '
        Me.HScrollBar1_2.LargeChange = 1
        Me.HScrollBar1_2.Location = New System.Drawing.Point(168, 11)
        Me.HScrollBar1_2.Maximum = 50
        Me.HScrollBar1_2.Minimum = 1
        Me.HScrollBar1_2.Name = "HScrollBar1_2"
        Me.HScrollBar1_2.Size = New System.Drawing.Size(70, 21)
        Me.HScrollBar1_2.TabIndex = 243
        Me.HScrollBar1_2.Value = 1
        '
        'HScrollBar7_1
        '
        Me.HScrollBar7_1.LargeChange = 1
        Me.HScrollBar7_1.Location = New System.Drawing.Point(86, 173)
        Me.HScrollBar7_1.Maximum = 50
        Me.HScrollBar7_1.Minimum = 1
        Me.HScrollBar7_1.Name = "HScrollBar7_1"
        Me.HScrollBar7_1.Size = New System.Drawing.Size(70, 21)
        Me.HScrollBar7_1.TabIndex = 242
        Me.HScrollBar7_1.Value = 1
        '
        'HScrollBar6_1
        '
        Me.HScrollBar6_1.LargeChange = 1
        Me.HScrollBar6_1.Location = New System.Drawing.Point(86, 146)
        Me.HScrollBar6_1.Maximum = 50
        Me.HScrollBar6_1.Minimum = 1
        Me.HScrollBar6_1.Name = "HScrollBar6_1"
        Me.HScrollBar6_1.Size = New System.Drawing.Size(70, 21)
        Me.HScrollBar6_1.TabIndex = 241
        Me.HScrollBar6_1.Value = 1
        '
        'HScrollBar5_1
        '
        Me.HScrollBar5_1.LargeChange = 1
        Me.HScrollBar5_1.Location = New System.Drawing.Point(86, 119)
        Me.HScrollBar5_1.Maximum = 50
        Me.HScrollBar5_1.Minimum = 1
        Me.HScrollBar5_1.Name = "HScrollBar5_1"
        Me.HScrollBar5_1.Size = New System.Drawing.Size(70, 21)
        Me.HScrollBar5_1.TabIndex = 240
        Me.HScrollBar5_1.Value = 1
        '
        'HScrollBar4_1
        '
        Me.HScrollBar4_1.LargeChange = 1
        Me.HScrollBar4_1.Location = New System.Drawing.Point(86, 92)
        Me.HScrollBar4_1.Maximum = 50
        Me.HScrollBar4_1.Minimum = 1
        Me.HScrollBar4_1.Name = "HScrollBar4_1"
        Me.HScrollBar4_1.Size = New System.Drawing.Size(70, 21)
        Me.HScrollBar4_1.TabIndex = 239
        Me.HScrollBar4_1.Value = 1
        '
        'HScrollBar3_1
        '
        Me.HScrollBar3_1.LargeChange = 1
        Me.HScrollBar3_1.Location = New System.Drawing.Point(86, 66)
        Me.HScrollBar3_1.Maximum = 50
        Me.HScrollBar3_1.Minimum = 1
        Me.HScrollBar3_1.Name = "HScrollBar3_1"
        Me.HScrollBar3_1.Size = New System.Drawing.Size(70, 21)
        Me.HScrollBar3_1.TabIndex = 238
        Me.HScrollBar3_1.Value = 1
        '
        'HScrollBar2_1
        '
        Me.HScrollBar2_1.LargeChange = 1
        Me.HScrollBar2_1.Location = New System.Drawing.Point(86, 38)
        Me.HScrollBar2_1.Maximum = 50
        Me.HScrollBar2_1.Minimum = 1
        Me.HScrollBar2_1.Name = "HScrollBar2_1"
        Me.HScrollBar2_1.Size = New System.Drawing.Size(70, 21)
        Me.HScrollBar2_1.TabIndex = 237
        Me.HScrollBar2_1.Value = 1
        '
        'HScrollBar1_1
        '
        Me.HScrollBar1_1.LargeChange = 1
        Me.HScrollBar1_1.Location = New System.Drawing.Point(86, 11)
        Me.HScrollBar1_1.Maximum = 50
        Me.HScrollBar1_1.Minimum = 1
        Me.HScrollBar1_1.Name = "HScrollBar1_1"
        Me.HScrollBar1_1.Size = New System.Drawing.Size(70, 21)
        Me.HScrollBar1_1.TabIndex = 236
        Me.HScrollBar1_1.Value = 1
        '
        'HScrollBar7_0
        '
        Me.HScrollBar7_0.LargeChange = 1
        Me.HScrollBar7_0.Location = New System.Drawing.Point(4, 173)
        Me.HScrollBar7_0.Maximum = 50
        Me.HScrollBar7_0.Minimum = 1
        Me.HScrollBar7_0.Name = "HScrollBar7_0"
        Me.HScrollBar7_0.Size = New System.Drawing.Size(70, 21)
        Me.HScrollBar7_0.TabIndex = 235
        Me.HScrollBar7_0.Value = 1
        '
        'HScrollBar6_0
        '
        Me.HScrollBar6_0.LargeChange = 1
        Me.HScrollBar6_0.Location = New System.Drawing.Point(4, 146)
        Me.HScrollBar6_0.Maximum = 50
        Me.HScrollBar6_0.Minimum = 1
        Me.HScrollBar6_0.Name = "HScrollBar6_0"
        Me.HScrollBar6_0.Size = New System.Drawing.Size(70, 21)
        Me.HScrollBar6_0.TabIndex = 234
        Me.HScrollBar6_0.Value = 1
        '
        'HScrollBar5_0
        '
        Me.HScrollBar5_0.LargeChange = 1
        Me.HScrollBar5_0.Location = New System.Drawing.Point(4, 119)
        Me.HScrollBar5_0.Maximum = 50
        Me.HScrollBar5_0.Minimum = 1
        Me.HScrollBar5_0.Name = "HScrollBar5_0"
        Me.HScrollBar5_0.Size = New System.Drawing.Size(70, 21)
        Me.HScrollBar5_0.TabIndex = 233
        Me.HScrollBar5_0.Value = 1
        '
        'HScrollBar4_0
        '
        Me.HScrollBar4_0.LargeChange = 1
        Me.HScrollBar4_0.Location = New System.Drawing.Point(4, 92)
        Me.HScrollBar4_0.Maximum = 50
        Me.HScrollBar4_0.Minimum = 1
        Me.HScrollBar4_0.Name = "HScrollBar4_0"
        Me.HScrollBar4_0.Size = New System.Drawing.Size(70, 21)
        Me.HScrollBar4_0.TabIndex = 232
        Me.HScrollBar4_0.Value = 1
        '
        'HScrollBar3_0
        '
        Me.HScrollBar3_0.LargeChange = 1
        Me.HScrollBar3_0.Location = New System.Drawing.Point(3, 66)
        Me.HScrollBar3_0.Maximum = 50
        Me.HScrollBar3_0.Minimum = 1
        Me.HScrollBar3_0.Name = "HScrollBar3_0"
        Me.HScrollBar3_0.Size = New System.Drawing.Size(70, 21)
        Me.HScrollBar3_0.TabIndex = 231
        Me.HScrollBar3_0.Value = 1
        '
        'HScrollBar2_0
        '
        Me.HScrollBar2_0.LargeChange = 1
        Me.HScrollBar2_0.Location = New System.Drawing.Point(4, 38)
        Me.HScrollBar2_0.Maximum = 50
        Me.HScrollBar2_0.Minimum = 1
        Me.HScrollBar2_0.Name = "HScrollBar2_0"
        Me.HScrollBar2_0.Size = New System.Drawing.Size(70, 21)
        Me.HScrollBar2_0.TabIndex = 230
        Me.HScrollBar2_0.Value = 1
        '
        'Label49
        '
        Me.Label49.AutoEllipsis = True
        Me.Label49.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label49.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.ForeColor = System.Drawing.Color.Blue
        Me.Label49.Location = New System.Drawing.Point(2, 206)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(31, 21)
        Me.Label49.TabIndex = 167
        Me.Label49.Text = "7"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label41
        '
        Me.Label41.AutoEllipsis = True
        Me.Label41.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label41.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.Blue
        Me.Label41.Location = New System.Drawing.Point(2, 179)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(31, 21)
        Me.Label41.TabIndex = 166
        Me.Label41.Text = "6"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label33
        '
        Me.Label33.AutoEllipsis = True
        Me.Label33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label33.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.Blue
        Me.Label33.Location = New System.Drawing.Point(2, 152)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(31, 21)
        Me.Label33.TabIndex = 165
        Me.Label33.Text = "5"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label25
        '
        Me.Label25.AutoEllipsis = True
        Me.Label25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label25.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Blue
        Me.Label25.Location = New System.Drawing.Point(2, 125)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(31, 21)
        Me.Label25.TabIndex = 164
        Me.Label25.Text = "4"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label17
        '
        Me.Label17.AutoEllipsis = True
        Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label17.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Blue
        Me.Label17.Location = New System.Drawing.Point(2, 98)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(31, 21)
        Me.Label17.TabIndex = 163
        Me.Label17.Text = "3"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.AutoEllipsis = True
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label9.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Blue
        Me.Label9.Location = New System.Drawing.Point(2, 72)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(31, 21)
        Me.Label9.TabIndex = 162
        Me.Label9.Text = "2"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.AutoEllipsis = True
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Blue
        Me.Label1.Location = New System.Drawing.Point(2, 44)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(31, 21)
        Me.Label1.TabIndex = 161
        Me.Label1.Text = "1"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.AutoEllipsis = True
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label8.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Blue
        Me.Label8.Location = New System.Drawing.Point(637, 9)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(31, 21)
        Me.Label8.TabIndex = 174
        Me.Label8.Text = "8"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.AutoEllipsis = True
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label7.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Blue
        Me.Label7.Location = New System.Drawing.Point(553, 9)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(31, 21)
        Me.Label7.TabIndex = 173
        Me.Label7.Text = "7"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.AutoEllipsis = True
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Blue
        Me.Label6.Location = New System.Drawing.Point(471, 10)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(31, 21)
        Me.Label6.TabIndex = 172
        Me.Label6.Text = "6"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.AutoEllipsis = True
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label5.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Blue
        Me.Label5.Location = New System.Drawing.Point(389, 9)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(31, 21)
        Me.Label5.TabIndex = 171
        Me.Label5.Text = "5"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.AutoEllipsis = True
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Blue
        Me.Label4.Location = New System.Drawing.Point(306, 10)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(31, 21)
        Me.Label4.TabIndex = 170
        Me.Label4.Text = "4"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.AutoEllipsis = True
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Blue
        Me.Label3.Location = New System.Drawing.Point(225, 10)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(31, 21)
        Me.Label3.TabIndex = 169
        Me.Label3.Text = "3"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.AutoEllipsis = True
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Blue
        Me.Label2.Location = New System.Drawing.Point(143, 10)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(31, 21)
        Me.Label2.TabIndex = 168
        Me.Label2.Text = "2"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label57
        '
        Me.Label57.AutoEllipsis = True
        Me.Label57.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label57.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.ForeColor = System.Drawing.Color.Blue
        Me.Label57.Location = New System.Drawing.Point(61, 10)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(31, 21)
        Me.Label57.TabIndex = 175
        Me.Label57.Text = "1"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Slabel0
        '
        Me.Slabel0.BackColor = System.Drawing.Color.Red
        Me.Slabel0.Location = New System.Drawing.Point(2, 249)
        Me.Slabel0.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Slabel0.Name = "Slabel0"
        Me.Slabel0.Size = New System.Drawing.Size(61, 17)
        Me.Slabel0.TabIndex = 270
        Me.Slabel0.Visible = False
        '
        'Timer1
        '
        Me.Timer1.Interval = 50
        '
        'Slabel1
        '
        Me.Slabel1.BackColor = System.Drawing.Color.Red
        Me.Slabel1.Location = New System.Drawing.Point(73, 249)
        Me.Slabel1.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Slabel1.Name = "Slabel1"
        Me.Slabel1.Size = New System.Drawing.Size(61, 17)
        Me.Slabel1.TabIndex = 271
        Me.Slabel1.Visible = False
        '
        'Label10
        '
        Me.Label10.AutoEllipsis = True
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label10.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Blue
        Me.Label10.Location = New System.Drawing.Point(804, 9)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(31, 21)
        Me.Label10.TabIndex = 273
        Me.Label10.Text = "0"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.AutoEllipsis = True
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label11.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Blue
        Me.Label11.Location = New System.Drawing.Point(720, 9)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(31, 21)
        Me.Label11.TabIndex = 272
        Me.Label11.Text = "9"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox7_9
        '
        Me.TextBox7_9.BackColor = System.Drawing.Color.White
        Me.TextBox7_9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox7_9.Location = New System.Drawing.Point(765, 174)
        Me.TextBox7_9.MaxLength = 2
        Me.TextBox7_9.Name = "TextBox7_9"
        Me.TextBox7_9.Size = New System.Drawing.Size(34, 21)
        Me.TextBox7_9.TabIndex = 298
        Me.TextBox7_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox7_8
        '
        Me.TextBox7_8.BackColor = System.Drawing.Color.White
        Me.TextBox7_8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox7_8.Location = New System.Drawing.Point(681, 174)
        Me.TextBox7_8.MaxLength = 2
        Me.TextBox7_8.Name = "TextBox7_8"
        Me.TextBox7_8.Size = New System.Drawing.Size(34, 21)
        Me.TextBox7_8.TabIndex = 297
        Me.TextBox7_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox6_9
        '
        Me.TextBox6_9.BackColor = System.Drawing.Color.White
        Me.TextBox6_9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox6_9.Location = New System.Drawing.Point(765, 147)
        Me.TextBox6_9.MaxLength = 2
        Me.TextBox6_9.Name = "TextBox6_9"
        Me.TextBox6_9.Size = New System.Drawing.Size(34, 21)
        Me.TextBox6_9.TabIndex = 296
        Me.TextBox6_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox6_8
        '
        Me.TextBox6_8.BackColor = System.Drawing.Color.White
        Me.TextBox6_8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox6_8.Location = New System.Drawing.Point(681, 147)
        Me.TextBox6_8.MaxLength = 2
        Me.TextBox6_8.Name = "TextBox6_8"
        Me.TextBox6_8.Size = New System.Drawing.Size(34, 21)
        Me.TextBox6_8.TabIndex = 295
        Me.TextBox6_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox5_9
        '
        Me.TextBox5_9.BackColor = System.Drawing.Color.White
        Me.TextBox5_9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox5_9.Location = New System.Drawing.Point(765, 120)
        Me.TextBox5_9.MaxLength = 2
        Me.TextBox5_9.Name = "TextBox5_9"
        Me.TextBox5_9.Size = New System.Drawing.Size(34, 21)
        Me.TextBox5_9.TabIndex = 294
        Me.TextBox5_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox5_8
        '
        Me.TextBox5_8.BackColor = System.Drawing.Color.White
        Me.TextBox5_8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox5_8.Location = New System.Drawing.Point(681, 120)
        Me.TextBox5_8.MaxLength = 2
        Me.TextBox5_8.Name = "TextBox5_8"
        Me.TextBox5_8.Size = New System.Drawing.Size(34, 21)
        Me.TextBox5_8.TabIndex = 293
        Me.TextBox5_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox4_9
        '
        Me.TextBox4_9.BackColor = System.Drawing.Color.White
        Me.TextBox4_9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox4_9.Location = New System.Drawing.Point(765, 93)
        Me.TextBox4_9.MaxLength = 2
        Me.TextBox4_9.Name = "TextBox4_9"
        Me.TextBox4_9.Size = New System.Drawing.Size(34, 21)
        Me.TextBox4_9.TabIndex = 292
        Me.TextBox4_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox4_8
        '
        Me.TextBox4_8.BackColor = System.Drawing.Color.White
        Me.TextBox4_8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox4_8.Location = New System.Drawing.Point(681, 93)
        Me.TextBox4_8.MaxLength = 2
        Me.TextBox4_8.Name = "TextBox4_8"
        Me.TextBox4_8.Size = New System.Drawing.Size(34, 21)
        Me.TextBox4_8.TabIndex = 291
        Me.TextBox4_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3_9
        '
        Me.TextBox3_9.BackColor = System.Drawing.Color.White
        Me.TextBox3_9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3_9.Location = New System.Drawing.Point(765, 67)
        Me.TextBox3_9.MaxLength = 2
        Me.TextBox3_9.Name = "TextBox3_9"
        Me.TextBox3_9.Size = New System.Drawing.Size(34, 21)
        Me.TextBox3_9.TabIndex = 290
        Me.TextBox3_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3_8
        '
        Me.TextBox3_8.BackColor = System.Drawing.Color.White
        Me.TextBox3_8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3_8.Location = New System.Drawing.Point(681, 67)
        Me.TextBox3_8.MaxLength = 2
        Me.TextBox3_8.Name = "TextBox3_8"
        Me.TextBox3_8.Size = New System.Drawing.Size(34, 21)
        Me.TextBox3_8.TabIndex = 289
        Me.TextBox3_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2_9
        '
        Me.TextBox2_9.BackColor = System.Drawing.Color.White
        Me.TextBox2_9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2_9.Location = New System.Drawing.Point(765, 39)
        Me.TextBox2_9.MaxLength = 2
        Me.TextBox2_9.Name = "TextBox2_9"
        Me.TextBox2_9.Size = New System.Drawing.Size(34, 21)
        Me.TextBox2_9.TabIndex = 288
        Me.TextBox2_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2_8
        '
        Me.TextBox2_8.BackColor = System.Drawing.Color.White
        Me.TextBox2_8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2_8.Location = New System.Drawing.Point(681, 39)
        Me.TextBox2_8.MaxLength = 2
        Me.TextBox2_8.Name = "TextBox2_8"
        Me.TextBox2_8.Size = New System.Drawing.Size(34, 21)
        Me.TextBox2_8.TabIndex = 287
        Me.TextBox2_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1_9
        '
        Me.TextBox1_9.BackColor = System.Drawing.Color.White
        Me.TextBox1_9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1_9.Location = New System.Drawing.Point(765, 12)
        Me.TextBox1_9.MaxLength = 2
        Me.TextBox1_9.Name = "TextBox1_9"
        Me.TextBox1_9.Size = New System.Drawing.Size(34, 21)
        Me.TextBox1_9.TabIndex = 286
        Me.TextBox1_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1_8
        '
        Me.TextBox1_8.BackColor = System.Drawing.Color.White
        Me.TextBox1_8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1_8.Location = New System.Drawing.Point(681, 12)
        Me.TextBox1_8.MaxLength = 2
        Me.TextBox1_8.Name = "TextBox1_8"
        Me.TextBox1_8.Size = New System.Drawing.Size(34, 21)
        Me.TextBox1_8.TabIndex = 285
        Me.TextBox1_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HScrollBar7_9
        '
        Me.HScrollBar7_9.LargeChange = 1
        Me.HScrollBar7_9.Location = New System.Drawing.Point(748, 174)
        Me.HScrollBar7_9.Maximum = 50
        Me.HScrollBar7_9.Minimum = 1
        Me.HScrollBar7_9.Name = "HScrollBar7_9"
        Me.HScrollBar7_9.Size = New System.Drawing.Size(70, 21)
        Me.HScrollBar7_9.TabIndex = 312
        Me.HScrollBar7_9.Value = 1
        '
        'HScrollBar6_9
        '
        Me.HScrollBar6_9.LargeChange = 1
        Me.HScrollBar6_9.Location = New System.Drawing.Point(748, 147)
        Me.HScrollBar6_9.Maximum = 50
        Me.HScrollBar6_9.Minimum = 1
        Me.HScrollBar6_9.Name = "HScrollBar6_9"
        Me.HScrollBar6_9.Size = New System.Drawing.Size(70, 21)
        Me.HScrollBar6_9.TabIndex = 311
        Me.HScrollBar6_9.Value = 1
        '
        'HScrollBar5_9
        '
        Me.HScrollBar5_9.LargeChange = 1
        Me.HScrollBar5_9.Location = New System.Drawing.Point(748, 120)
        Me.HScrollBar5_9.Maximum = 50
        Me.HScrollBar5_9.Minimum = 1
        Me.HScrollBar5_9.Name = "HScrollBar5_9"
        Me.HScrollBar5_9.Size = New System.Drawing.Size(70, 21)
        Me.HScrollBar5_9.TabIndex = 310
        Me.HScrollBar5_9.Value = 1
        '
        'HScrollBar4_9
        '
        Me.HScrollBar4_9.LargeChange = 1
        Me.HScrollBar4_9.Location = New System.Drawing.Point(748, 93)
        Me.HScrollBar4_9.Maximum = 50
        Me.HScrollBar4_9.Minimum = 1
        Me.HScrollBar4_9.Name = "HScrollBar4_9"
        Me.HScrollBar4_9.Size = New System.Drawing.Size(70, 21)
        Me.HScrollBar4_9.TabIndex = 309
        Me.HScrollBar4_9.Value = 1
        '
        'HScrollBar3_9
        '
        Me.HScrollBar3_9.LargeChange = 1
        Me.HScrollBar3_9.Location = New System.Drawing.Point(748, 67)
        Me.HScrollBar3_9.Maximum = 50
        Me.HScrollBar3_9.Minimum = 1
        Me.HScrollBar3_9.Name = "HScrollBar3_9"
        Me.HScrollBar3_9.Size = New System.Drawing.Size(70, 21)
        Me.HScrollBar3_9.TabIndex = 308
        Me.HScrollBar3_9.Value = 1
        '
        'HScrollBar2_9
        '
        Me.HScrollBar2_9.LargeChange = 1
        Me.HScrollBar2_9.Location = New System.Drawing.Point(747, 39)
        Me.HScrollBar2_9.Maximum = 50
        Me.HScrollBar2_9.Minimum = 1
        Me.HScrollBar2_9.Name = "HScrollBar2_9"
        Me.HScrollBar2_9.Size = New System.Drawing.Size(70, 21)
        Me.HScrollBar2_9.TabIndex = 307
        Me.HScrollBar2_9.Value = 1
        '
        'HScrollBar1_9
        '
        Me.HScrollBar1_9.LargeChange = 1
        Me.HScrollBar1_9.Location = New System.Drawing.Point(747, 12)
        Me.HScrollBar1_9.Maximum = 50
        Me.HScrollBar1_9.Minimum = 1
        Me.HScrollBar1_9.Name = "HScrollBar1_9"
        Me.HScrollBar1_9.Size = New System.Drawing.Size(70, 21)
        Me.HScrollBar1_9.TabIndex = 306
        Me.HScrollBar1_9.Value = 1
        '
        'HScrollBar7_8
        '
        Me.HScrollBar7_8.LargeChange = 1
        Me.HScrollBar7_8.Location = New System.Drawing.Point(664, 174)
        Me.HScrollBar7_8.Maximum = 50
        Me.HScrollBar7_8.Minimum = 1
        Me.HScrollBar7_8.Name = "HScrollBar7_8"
        Me.HScrollBar7_8.Size = New System.Drawing.Size(70, 21)
        Me.HScrollBar7_8.TabIndex = 305
        Me.HScrollBar7_8.Value = 1
        '
        'HScrollBar6_8
        '
        Me.HScrollBar6_8.LargeChange = 1
        Me.HScrollBar6_8.Location = New System.Drawing.Point(664, 147)
        Me.HScrollBar6_8.Maximum = 50
        Me.HScrollBar6_8.Minimum = 1
        Me.HScrollBar6_8.Name = "HScrollBar6_8"
        Me.HScrollBar6_8.Size = New System.Drawing.Size(70, 21)
        Me.HScrollBar6_8.TabIndex = 304
        Me.HScrollBar6_8.Value = 1
        '
        'HScrollBar5_8
        '
        Me.HScrollBar5_8.LargeChange = 1
        Me.HScrollBar5_8.Location = New System.Drawing.Point(664, 120)
        Me.HScrollBar5_8.Maximum = 50
        Me.HScrollBar5_8.Minimum = 1
        Me.HScrollBar5_8.Name = "HScrollBar5_8"
        Me.HScrollBar5_8.Size = New System.Drawing.Size(70, 21)
        Me.HScrollBar5_8.TabIndex = 303
        Me.HScrollBar5_8.Value = 1
        '
        'HScrollBar4_8
        '
        Me.HScrollBar4_8.LargeChange = 1
        Me.HScrollBar4_8.Location = New System.Drawing.Point(664, 93)
        Me.HScrollBar4_8.Maximum = 50
        Me.HScrollBar4_8.Minimum = 1
        Me.HScrollBar4_8.Name = "HScrollBar4_8"
        Me.HScrollBar4_8.Size = New System.Drawing.Size(70, 21)
        Me.HScrollBar4_8.TabIndex = 302
        Me.HScrollBar4_8.Value = 1
        '
        'HScrollBar3_8
        '
        Me.HScrollBar3_8.LargeChange = 1
        Me.HScrollBar3_8.Location = New System.Drawing.Point(664, 67)
        Me.HScrollBar3_8.Maximum = 50
        Me.HScrollBar3_8.Minimum = 1
        Me.HScrollBar3_8.Name = "HScrollBar3_8"
        Me.HScrollBar3_8.Size = New System.Drawing.Size(70, 21)
        Me.HScrollBar3_8.TabIndex = 301
        Me.HScrollBar3_8.Value = 1
        '
        'HScrollBar2_8
        '
        Me.HScrollBar2_8.LargeChange = 1
        Me.HScrollBar2_8.Location = New System.Drawing.Point(664, 39)
        Me.HScrollBar2_8.Maximum = 50
        Me.HScrollBar2_8.Minimum = 1
        Me.HScrollBar2_8.Name = "HScrollBar2_8"
        Me.HScrollBar2_8.Size = New System.Drawing.Size(70, 21)
        Me.HScrollBar2_8.TabIndex = 300
        Me.HScrollBar2_8.Value = 1
        '
        'HScrollBar1_8
        '
        Me.HScrollBar1_8.LargeChange = 1
        Me.HScrollBar1_8.Location = New System.Drawing.Point(664, 12)
        Me.HScrollBar1_8.Maximum = 50
        Me.HScrollBar1_8.Minimum = 1
        Me.HScrollBar1_8.Name = "HScrollBar1_8"
        Me.HScrollBar1_8.Size = New System.Drawing.Size(70, 21)
        Me.HScrollBar1_8.TabIndex = 299
        Me.HScrollBar1_8.Value = 1
        '
        'FrmPrezziSett
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(863, 253)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Slabel0)
        Me.Controls.Add(Me.Slabel1)
        Me.Controls.Add(Me.Label57)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label49)
        Me.Controls.Add(Me.Label41)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "FrmPrezziSett"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Prezzi Settori"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
#End Region
End Class
