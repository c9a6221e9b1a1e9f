Partial Class FrmItemNumberSpirali
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmItemNumberSpirali))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TextBox69 = New System.Windows.Forms.TextBox()
        Me.TextBox68 = New System.Windows.Forms.TextBox()
        Me.TextBox67 = New System.Windows.Forms.TextBox()
        Me.TextBox66 = New System.Windows.Forms.TextBox()
        Me.TextBox65 = New System.Windows.Forms.TextBox()
        Me.TextBox64 = New System.Windows.Forms.TextBox()
        Me.TextBox63 = New System.Windows.Forms.TextBox()
        Me.TextBox62 = New System.Windows.Forms.TextBox()
        Me.TextBox61 = New System.Windows.Forms.TextBox()
        Me.TextBox60 = New System.Windows.Forms.TextBox()
        Me.TextBox59 = New System.Windows.Forms.TextBox()
        Me.TextBox58 = New System.Windows.Forms.TextBox()
        Me.TextBox57 = New System.Windows.Forms.TextBox()
        Me.TextBox56 = New System.Windows.Forms.TextBox()
        Me.TextBox55 = New System.Windows.Forms.TextBox()
        Me.TextBox54 = New System.Windows.Forms.TextBox()
        Me.TextBox53 = New System.Windows.Forms.TextBox()
        Me.TextBox52 = New System.Windows.Forms.TextBox()
        Me.TextBox51 = New System.Windows.Forms.TextBox()
        Me.TextBox50 = New System.Windows.Forms.TextBox()
        Me.TextBox49 = New System.Windows.Forms.TextBox()
        Me.TextBox48 = New System.Windows.Forms.TextBox()
        Me.TextBox47 = New System.Windows.Forms.TextBox()
        Me.TextBox46 = New System.Windows.Forms.TextBox()
        Me.TextBox45 = New System.Windows.Forms.TextBox()
        Me.TextBox44 = New System.Windows.Forms.TextBox()
        Me.TextBox43 = New System.Windows.Forms.TextBox()
        Me.TextBox42 = New System.Windows.Forms.TextBox()
        Me.TextBox41 = New System.Windows.Forms.TextBox()
        Me.TextBox40 = New System.Windows.Forms.TextBox()
        Me.TextBox39 = New System.Windows.Forms.TextBox()
        Me.TextBox38 = New System.Windows.Forms.TextBox()
        Me.TextBox37 = New System.Windows.Forms.TextBox()
        Me.TextBox36 = New System.Windows.Forms.TextBox()
        Me.TextBox35 = New System.Windows.Forms.TextBox()
        Me.TextBox34 = New System.Windows.Forms.TextBox()
        Me.TextBox33 = New System.Windows.Forms.TextBox()
        Me.TextBox32 = New System.Windows.Forms.TextBox()
        Me.TextBox31 = New System.Windows.Forms.TextBox()
        Me.TextBox30 = New System.Windows.Forms.TextBox()
        Me.TextBox29 = New System.Windows.Forms.TextBox()
        Me.TextBox28 = New System.Windows.Forms.TextBox()
        Me.TextBox27 = New System.Windows.Forms.TextBox()
        Me.TextBox26 = New System.Windows.Forms.TextBox()
        Me.TextBox25 = New System.Windows.Forms.TextBox()
        Me.TextBox24 = New System.Windows.Forms.TextBox()
        Me.TextBox23 = New System.Windows.Forms.TextBox()
        Me.TextBox22 = New System.Windows.Forms.TextBox()
        Me.TextBox21 = New System.Windows.Forms.TextBox()
        Me.TextBox20 = New System.Windows.Forms.TextBox()
        Me.TextBox19 = New System.Windows.Forms.TextBox()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox0 = New System.Windows.Forms.TextBox()
        Me.HScrollBar69 = New System.Windows.Forms.HScrollBar()
        Me.Label138 = New System.Windows.Forms.Label()
        Me.HScrollBar68 = New System.Windows.Forms.HScrollBar()
        Me.Label136 = New System.Windows.Forms.Label()
        Me.HScrollBar67 = New System.Windows.Forms.HScrollBar()
        Me.Label134 = New System.Windows.Forms.Label()
        Me.HScrollBar66 = New System.Windows.Forms.HScrollBar()
        Me.Label132 = New System.Windows.Forms.Label()
        Me.HScrollBar65 = New System.Windows.Forms.HScrollBar()
        Me.Label130 = New System.Windows.Forms.Label()
        Me.HScrollBar64 = New System.Windows.Forms.HScrollBar()
        Me.Label128 = New System.Windows.Forms.Label()
        Me.HScrollBar63 = New System.Windows.Forms.HScrollBar()
        Me.Label126 = New System.Windows.Forms.Label()
        Me.HScrollBar62 = New System.Windows.Forms.HScrollBar()
        Me.Label124 = New System.Windows.Forms.Label()
        Me.HScrollBar61 = New System.Windows.Forms.HScrollBar()
        Me.Label122 = New System.Windows.Forms.Label()
        Me.HScrollBar60 = New System.Windows.Forms.HScrollBar()
        Me.Label120 = New System.Windows.Forms.Label()
        Me.HScrollBar59 = New System.Windows.Forms.HScrollBar()
        Me.Label118 = New System.Windows.Forms.Label()
        Me.HScrollBar58 = New System.Windows.Forms.HScrollBar()
        Me.Label116 = New System.Windows.Forms.Label()
        Me.HScrollBar57 = New System.Windows.Forms.HScrollBar()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.HScrollBar56 = New System.Windows.Forms.HScrollBar()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.HScrollBar55 = New System.Windows.Forms.HScrollBar()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.HScrollBar54 = New System.Windows.Forms.HScrollBar()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.HScrollBar53 = New System.Windows.Forms.HScrollBar()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.HScrollBar52 = New System.Windows.Forms.HScrollBar()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.HScrollBar51 = New System.Windows.Forms.HScrollBar()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.HScrollBar50 = New System.Windows.Forms.HScrollBar()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.HScrollBar49 = New System.Windows.Forms.HScrollBar()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.HScrollBar48 = New System.Windows.Forms.HScrollBar()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.HScrollBar47 = New System.Windows.Forms.HScrollBar()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.HScrollBar46 = New System.Windows.Forms.HScrollBar()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.HScrollBar45 = New System.Windows.Forms.HScrollBar()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.HScrollBar44 = New System.Windows.Forms.HScrollBar()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.HScrollBar43 = New System.Windows.Forms.HScrollBar()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.HScrollBar42 = New System.Windows.Forms.HScrollBar()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.HScrollBar41 = New System.Windows.Forms.HScrollBar()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.HScrollBar40 = New System.Windows.Forms.HScrollBar()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.HScrollBar39 = New System.Windows.Forms.HScrollBar()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.HScrollBar38 = New System.Windows.Forms.HScrollBar()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.HScrollBar37 = New System.Windows.Forms.HScrollBar()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.HScrollBar36 = New System.Windows.Forms.HScrollBar()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.HScrollBar35 = New System.Windows.Forms.HScrollBar()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.HScrollBar34 = New System.Windows.Forms.HScrollBar()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.HScrollBar33 = New System.Windows.Forms.HScrollBar()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.HScrollBar32 = New System.Windows.Forms.HScrollBar()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.HScrollBar31 = New System.Windows.Forms.HScrollBar()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.HScrollBar30 = New System.Windows.Forms.HScrollBar()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.HScrollBar29 = New System.Windows.Forms.HScrollBar()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.HScrollBar28 = New System.Windows.Forms.HScrollBar()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.HScrollBar27 = New System.Windows.Forms.HScrollBar()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.HScrollBar26 = New System.Windows.Forms.HScrollBar()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.HScrollBar25 = New System.Windows.Forms.HScrollBar()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.HScrollBar24 = New System.Windows.Forms.HScrollBar()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.HScrollBar23 = New System.Windows.Forms.HScrollBar()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.HScrollBar22 = New System.Windows.Forms.HScrollBar()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.HScrollBar21 = New System.Windows.Forms.HScrollBar()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.HScrollBar20 = New System.Windows.Forms.HScrollBar()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.HScrollBar19 = New System.Windows.Forms.HScrollBar()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.HScrollBar18 = New System.Windows.Forms.HScrollBar()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.HScrollBar17 = New System.Windows.Forms.HScrollBar()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.HScrollBar16 = New System.Windows.Forms.HScrollBar()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.HScrollBar15 = New System.Windows.Forms.HScrollBar()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.HScrollBar14 = New System.Windows.Forms.HScrollBar()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.HScrollBar13 = New System.Windows.Forms.HScrollBar()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.HScrollBar12 = New System.Windows.Forms.HScrollBar()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.HScrollBar11 = New System.Windows.Forms.HScrollBar()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.HScrollBar10 = New System.Windows.Forms.HScrollBar()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.HScrollBar9 = New System.Windows.Forms.HScrollBar()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.HScrollBar8 = New System.Windows.Forms.HScrollBar()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.HScrollBar7 = New System.Windows.Forms.HScrollBar()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.HScrollBar6 = New System.Windows.Forms.HScrollBar()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.HScrollBar5 = New System.Windows.Forms.HScrollBar()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.HScrollBar4 = New System.Windows.Forms.HScrollBar()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.HScrollBar3 = New System.Windows.Forms.HScrollBar()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.HScrollBar2 = New System.Windows.Forms.HScrollBar()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.HScrollBar1 = New System.Windows.Forms.HScrollBar()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.HScrollBar0 = New System.Windows.Forms.HScrollBar()
        Me.Label1_1 = New System.Windows.Forms.Label()
        Me.Slabel0 = New System.Windows.Forms.Label()
        Me.Slabel1 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TextBox69)
        Me.GroupBox1.Controls.Add(Me.TextBox68)
        Me.GroupBox1.Controls.Add(Me.TextBox67)
        Me.GroupBox1.Controls.Add(Me.TextBox66)
        Me.GroupBox1.Controls.Add(Me.TextBox65)
        Me.GroupBox1.Controls.Add(Me.TextBox64)
        Me.GroupBox1.Controls.Add(Me.TextBox63)
        Me.GroupBox1.Controls.Add(Me.TextBox62)
        Me.GroupBox1.Controls.Add(Me.TextBox61)
        Me.GroupBox1.Controls.Add(Me.TextBox60)
        Me.GroupBox1.Controls.Add(Me.TextBox59)
        Me.GroupBox1.Controls.Add(Me.TextBox58)
        Me.GroupBox1.Controls.Add(Me.TextBox57)
        Me.GroupBox1.Controls.Add(Me.TextBox56)
        Me.GroupBox1.Controls.Add(Me.TextBox55)
        Me.GroupBox1.Controls.Add(Me.TextBox54)
        Me.GroupBox1.Controls.Add(Me.TextBox53)
        Me.GroupBox1.Controls.Add(Me.TextBox52)
        Me.GroupBox1.Controls.Add(Me.TextBox51)
        Me.GroupBox1.Controls.Add(Me.TextBox50)
        Me.GroupBox1.Controls.Add(Me.TextBox49)
        Me.GroupBox1.Controls.Add(Me.TextBox48)
        Me.GroupBox1.Controls.Add(Me.TextBox47)
        Me.GroupBox1.Controls.Add(Me.TextBox46)
        Me.GroupBox1.Controls.Add(Me.TextBox45)
        Me.GroupBox1.Controls.Add(Me.TextBox44)
        Me.GroupBox1.Controls.Add(Me.TextBox43)
        Me.GroupBox1.Controls.Add(Me.TextBox42)
        Me.GroupBox1.Controls.Add(Me.TextBox41)
        Me.GroupBox1.Controls.Add(Me.TextBox40)
        Me.GroupBox1.Controls.Add(Me.TextBox39)
        Me.GroupBox1.Controls.Add(Me.TextBox38)
        Me.GroupBox1.Controls.Add(Me.TextBox37)
        Me.GroupBox1.Controls.Add(Me.TextBox36)
        Me.GroupBox1.Controls.Add(Me.TextBox35)
        Me.GroupBox1.Controls.Add(Me.TextBox34)
        Me.GroupBox1.Controls.Add(Me.TextBox33)
        Me.GroupBox1.Controls.Add(Me.TextBox32)
        Me.GroupBox1.Controls.Add(Me.TextBox31)
        Me.GroupBox1.Controls.Add(Me.TextBox30)
        Me.GroupBox1.Controls.Add(Me.TextBox29)
        Me.GroupBox1.Controls.Add(Me.TextBox28)
        Me.GroupBox1.Controls.Add(Me.TextBox27)
        Me.GroupBox1.Controls.Add(Me.TextBox26)
        Me.GroupBox1.Controls.Add(Me.TextBox25)
        Me.GroupBox1.Controls.Add(Me.TextBox24)
        Me.GroupBox1.Controls.Add(Me.TextBox23)
        Me.GroupBox1.Controls.Add(Me.TextBox22)
        Me.GroupBox1.Controls.Add(Me.TextBox21)
        Me.GroupBox1.Controls.Add(Me.TextBox20)
        Me.GroupBox1.Controls.Add(Me.TextBox19)
        Me.GroupBox1.Controls.Add(Me.TextBox18)
        Me.GroupBox1.Controls.Add(Me.TextBox17)
        Me.GroupBox1.Controls.Add(Me.TextBox16)
        Me.GroupBox1.Controls.Add(Me.TextBox15)
        Me.GroupBox1.Controls.Add(Me.TextBox14)
        Me.GroupBox1.Controls.Add(Me.TextBox13)
        Me.GroupBox1.Controls.Add(Me.TextBox12)
        Me.GroupBox1.Controls.Add(Me.TextBox11)
        Me.GroupBox1.Controls.Add(Me.TextBox10)
        Me.GroupBox1.Controls.Add(Me.TextBox9)
        Me.GroupBox1.Controls.Add(Me.TextBox8)
        Me.GroupBox1.Controls.Add(Me.TextBox7)
        Me.GroupBox1.Controls.Add(Me.TextBox6)
        Me.GroupBox1.Controls.Add(Me.TextBox5)
        Me.GroupBox1.Controls.Add(Me.TextBox4)
        Me.GroupBox1.Controls.Add(Me.TextBox3)
        Me.GroupBox1.Controls.Add(Me.TextBox2)
        Me.GroupBox1.Controls.Add(Me.TextBox1)
        Me.GroupBox1.Controls.Add(Me.TextBox0)
        Me.GroupBox1.Controls.Add(Me.HScrollBar69)
        Me.GroupBox1.Controls.Add(Me.Label138)
        Me.GroupBox1.Controls.Add(Me.HScrollBar68)
        Me.GroupBox1.Controls.Add(Me.Label136)
        Me.GroupBox1.Controls.Add(Me.HScrollBar67)
        Me.GroupBox1.Controls.Add(Me.Label134)
        Me.GroupBox1.Controls.Add(Me.HScrollBar66)
        Me.GroupBox1.Controls.Add(Me.Label132)
        Me.GroupBox1.Controls.Add(Me.HScrollBar65)
        Me.GroupBox1.Controls.Add(Me.Label130)
        Me.GroupBox1.Controls.Add(Me.HScrollBar64)
        Me.GroupBox1.Controls.Add(Me.Label128)
        Me.GroupBox1.Controls.Add(Me.HScrollBar63)
        Me.GroupBox1.Controls.Add(Me.Label126)
        Me.GroupBox1.Controls.Add(Me.HScrollBar62)
        Me.GroupBox1.Controls.Add(Me.Label124)
        Me.GroupBox1.Controls.Add(Me.HScrollBar61)
        Me.GroupBox1.Controls.Add(Me.Label122)
        Me.GroupBox1.Controls.Add(Me.HScrollBar60)
        Me.GroupBox1.Controls.Add(Me.Label120)
        Me.GroupBox1.Controls.Add(Me.HScrollBar59)
        Me.GroupBox1.Controls.Add(Me.Label118)
        Me.GroupBox1.Controls.Add(Me.HScrollBar58)
        Me.GroupBox1.Controls.Add(Me.Label116)
        Me.GroupBox1.Controls.Add(Me.HScrollBar57)
        Me.GroupBox1.Controls.Add(Me.Label114)
        Me.GroupBox1.Controls.Add(Me.HScrollBar56)
        Me.GroupBox1.Controls.Add(Me.Label112)
        Me.GroupBox1.Controls.Add(Me.HScrollBar55)
        Me.GroupBox1.Controls.Add(Me.Label110)
        Me.GroupBox1.Controls.Add(Me.HScrollBar54)
        Me.GroupBox1.Controls.Add(Me.Label108)
        Me.GroupBox1.Controls.Add(Me.HScrollBar53)
        Me.GroupBox1.Controls.Add(Me.Label106)
        Me.GroupBox1.Controls.Add(Me.HScrollBar52)
        Me.GroupBox1.Controls.Add(Me.Label104)
        Me.GroupBox1.Controls.Add(Me.HScrollBar51)
        Me.GroupBox1.Controls.Add(Me.Label102)
        Me.GroupBox1.Controls.Add(Me.HScrollBar50)
        Me.GroupBox1.Controls.Add(Me.Label100)
        Me.GroupBox1.Controls.Add(Me.HScrollBar49)
        Me.GroupBox1.Controls.Add(Me.Label98)
        Me.GroupBox1.Controls.Add(Me.HScrollBar48)
        Me.GroupBox1.Controls.Add(Me.Label96)
        Me.GroupBox1.Controls.Add(Me.HScrollBar47)
        Me.GroupBox1.Controls.Add(Me.Label94)
        Me.GroupBox1.Controls.Add(Me.HScrollBar46)
        Me.GroupBox1.Controls.Add(Me.Label92)
        Me.GroupBox1.Controls.Add(Me.HScrollBar45)
        Me.GroupBox1.Controls.Add(Me.Label90)
        Me.GroupBox1.Controls.Add(Me.HScrollBar44)
        Me.GroupBox1.Controls.Add(Me.Label88)
        Me.GroupBox1.Controls.Add(Me.HScrollBar43)
        Me.GroupBox1.Controls.Add(Me.Label86)
        Me.GroupBox1.Controls.Add(Me.HScrollBar42)
        Me.GroupBox1.Controls.Add(Me.Label84)
        Me.GroupBox1.Controls.Add(Me.HScrollBar41)
        Me.GroupBox1.Controls.Add(Me.Label82)
        Me.GroupBox1.Controls.Add(Me.HScrollBar40)
        Me.GroupBox1.Controls.Add(Me.Label80)
        Me.GroupBox1.Controls.Add(Me.HScrollBar39)
        Me.GroupBox1.Controls.Add(Me.Label78)
        Me.GroupBox1.Controls.Add(Me.HScrollBar38)
        Me.GroupBox1.Controls.Add(Me.Label76)
        Me.GroupBox1.Controls.Add(Me.HScrollBar37)
        Me.GroupBox1.Controls.Add(Me.Label74)
        Me.GroupBox1.Controls.Add(Me.HScrollBar36)
        Me.GroupBox1.Controls.Add(Me.Label72)
        Me.GroupBox1.Controls.Add(Me.HScrollBar35)
        Me.GroupBox1.Controls.Add(Me.Label70)
        Me.GroupBox1.Controls.Add(Me.HScrollBar34)
        Me.GroupBox1.Controls.Add(Me.Label68)
        Me.GroupBox1.Controls.Add(Me.HScrollBar33)
        Me.GroupBox1.Controls.Add(Me.Label66)
        Me.GroupBox1.Controls.Add(Me.HScrollBar32)
        Me.GroupBox1.Controls.Add(Me.Label64)
        Me.GroupBox1.Controls.Add(Me.HScrollBar31)
        Me.GroupBox1.Controls.Add(Me.Label62)
        Me.GroupBox1.Controls.Add(Me.HScrollBar30)
        Me.GroupBox1.Controls.Add(Me.Label60)
        Me.GroupBox1.Controls.Add(Me.HScrollBar29)
        Me.GroupBox1.Controls.Add(Me.Label58)
        Me.GroupBox1.Controls.Add(Me.HScrollBar28)
        Me.GroupBox1.Controls.Add(Me.Label56)
        Me.GroupBox1.Controls.Add(Me.HScrollBar27)
        Me.GroupBox1.Controls.Add(Me.Label54)
        Me.GroupBox1.Controls.Add(Me.HScrollBar26)
        Me.GroupBox1.Controls.Add(Me.Label52)
        Me.GroupBox1.Controls.Add(Me.HScrollBar25)
        Me.GroupBox1.Controls.Add(Me.Label50)
        Me.GroupBox1.Controls.Add(Me.HScrollBar24)
        Me.GroupBox1.Controls.Add(Me.Label48)
        Me.GroupBox1.Controls.Add(Me.HScrollBar23)
        Me.GroupBox1.Controls.Add(Me.Label46)
        Me.GroupBox1.Controls.Add(Me.HScrollBar22)
        Me.GroupBox1.Controls.Add(Me.Label44)
        Me.GroupBox1.Controls.Add(Me.HScrollBar21)
        Me.GroupBox1.Controls.Add(Me.Label42)
        Me.GroupBox1.Controls.Add(Me.HScrollBar20)
        Me.GroupBox1.Controls.Add(Me.Label40)
        Me.GroupBox1.Controls.Add(Me.HScrollBar19)
        Me.GroupBox1.Controls.Add(Me.Label38)
        Me.GroupBox1.Controls.Add(Me.HScrollBar18)
        Me.GroupBox1.Controls.Add(Me.Label36)
        Me.GroupBox1.Controls.Add(Me.HScrollBar17)
        Me.GroupBox1.Controls.Add(Me.Label34)
        Me.GroupBox1.Controls.Add(Me.HScrollBar16)
        Me.GroupBox1.Controls.Add(Me.Label32)
        Me.GroupBox1.Controls.Add(Me.HScrollBar15)
        Me.GroupBox1.Controls.Add(Me.Label30)
        Me.GroupBox1.Controls.Add(Me.HScrollBar14)
        Me.GroupBox1.Controls.Add(Me.Label28)
        Me.GroupBox1.Controls.Add(Me.HScrollBar13)
        Me.GroupBox1.Controls.Add(Me.Label26)
        Me.GroupBox1.Controls.Add(Me.HScrollBar12)
        Me.GroupBox1.Controls.Add(Me.Label24)
        Me.GroupBox1.Controls.Add(Me.HScrollBar11)
        Me.GroupBox1.Controls.Add(Me.Label22)
        Me.GroupBox1.Controls.Add(Me.HScrollBar10)
        Me.GroupBox1.Controls.Add(Me.Label20)
        Me.GroupBox1.Controls.Add(Me.HScrollBar9)
        Me.GroupBox1.Controls.Add(Me.Label18)
        Me.GroupBox1.Controls.Add(Me.HScrollBar8)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.HScrollBar7)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.HScrollBar6)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.HScrollBar5)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.HScrollBar4)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.HScrollBar3)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.HScrollBar2)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.HScrollBar0)
        Me.GroupBox1.Controls.Add(Me.Label1_1)
        Me.GroupBox1.Location = New System.Drawing.Point(13, 13)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(765, 462)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'TextBox69
        '
        Me.TextBox69.Location = New System.Drawing.Point(655, 316)
        Me.TextBox69.Name = "TextBox69"
        Me.TextBox69.ReadOnly = True
        Me.TextBox69.Size = New System.Drawing.Size(42, 20)
        Me.TextBox69.TabIndex = 1092
        Me.TextBox69.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox68
        '
        Me.TextBox68.Location = New System.Drawing.Point(655, 295)
        Me.TextBox68.Name = "TextBox68"
        Me.TextBox68.ReadOnly = True
        Me.TextBox68.Size = New System.Drawing.Size(42, 20)
        Me.TextBox68.TabIndex = 1091
        Me.TextBox68.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox67
        '
        Me.TextBox67.Location = New System.Drawing.Point(655, 274)
        Me.TextBox67.Name = "TextBox67"
        Me.TextBox67.ReadOnly = True
        Me.TextBox67.Size = New System.Drawing.Size(42, 20)
        Me.TextBox67.TabIndex = 1090
        Me.TextBox67.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox66
        '
        Me.TextBox66.Location = New System.Drawing.Point(655, 253)
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.ReadOnly = True
        Me.TextBox66.Size = New System.Drawing.Size(42, 20)
        Me.TextBox66.TabIndex = 1089
        Me.TextBox66.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox65
        '
        Me.TextBox65.Location = New System.Drawing.Point(655, 232)
        Me.TextBox65.Name = "TextBox65"
        Me.TextBox65.ReadOnly = True
        Me.TextBox65.Size = New System.Drawing.Size(42, 20)
        Me.TextBox65.TabIndex = 1088
        Me.TextBox65.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox64
        '
        Me.TextBox64.Location = New System.Drawing.Point(655, 211)
        Me.TextBox64.Name = "TextBox64"
        Me.TextBox64.ReadOnly = True
        Me.TextBox64.Size = New System.Drawing.Size(42, 20)
        Me.TextBox64.TabIndex = 1087
        Me.TextBox64.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox63
        '
        Me.TextBox63.Location = New System.Drawing.Point(655, 190)
        Me.TextBox63.Name = "TextBox63"
        Me.TextBox63.ReadOnly = True
        Me.TextBox63.Size = New System.Drawing.Size(42, 20)
        Me.TextBox63.TabIndex = 1086
        Me.TextBox63.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox62
        '
        Me.TextBox62.Location = New System.Drawing.Point(655, 169)
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox62.ReadOnly = True
        Me.TextBox62.Size = New System.Drawing.Size(42, 20)
        Me.TextBox62.TabIndex = 1085
        Me.TextBox62.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox61
        '
        Me.TextBox61.Location = New System.Drawing.Point(655, 148)
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox61.ReadOnly = True
        Me.TextBox61.Size = New System.Drawing.Size(42, 20)
        Me.TextBox61.TabIndex = 1084
        Me.TextBox61.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox60
        '
        Me.TextBox60.Location = New System.Drawing.Point(655, 127)
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.ReadOnly = True
        Me.TextBox60.Size = New System.Drawing.Size(42, 20)
        Me.TextBox60.TabIndex = 1083
        Me.TextBox60.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox59
        '
        Me.TextBox59.Location = New System.Drawing.Point(465, 429)
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.ReadOnly = True
        Me.TextBox59.Size = New System.Drawing.Size(42, 20)
        Me.TextBox59.TabIndex = 1082
        Me.TextBox59.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox58
        '
        Me.TextBox58.Location = New System.Drawing.Point(465, 408)
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.ReadOnly = True
        Me.TextBox58.Size = New System.Drawing.Size(42, 20)
        Me.TextBox58.TabIndex = 1081
        Me.TextBox58.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox57
        '
        Me.TextBox57.Location = New System.Drawing.Point(465, 387)
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.ReadOnly = True
        Me.TextBox57.Size = New System.Drawing.Size(42, 20)
        Me.TextBox57.TabIndex = 1080
        Me.TextBox57.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox56
        '
        Me.TextBox56.Location = New System.Drawing.Point(465, 366)
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.ReadOnly = True
        Me.TextBox56.Size = New System.Drawing.Size(42, 20)
        Me.TextBox56.TabIndex = 1079
        Me.TextBox56.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox55
        '
        Me.TextBox55.Location = New System.Drawing.Point(465, 345)
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.ReadOnly = True
        Me.TextBox55.Size = New System.Drawing.Size(42, 20)
        Me.TextBox55.TabIndex = 1078
        Me.TextBox55.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox54
        '
        Me.TextBox54.Location = New System.Drawing.Point(465, 324)
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.ReadOnly = True
        Me.TextBox54.Size = New System.Drawing.Size(42, 20)
        Me.TextBox54.TabIndex = 1077
        Me.TextBox54.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox53
        '
        Me.TextBox53.Location = New System.Drawing.Point(465, 303)
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.ReadOnly = True
        Me.TextBox53.Size = New System.Drawing.Size(42, 20)
        Me.TextBox53.TabIndex = 1076
        Me.TextBox53.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox52
        '
        Me.TextBox52.Location = New System.Drawing.Point(465, 282)
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.ReadOnly = True
        Me.TextBox52.Size = New System.Drawing.Size(42, 20)
        Me.TextBox52.TabIndex = 1075
        Me.TextBox52.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox51
        '
        Me.TextBox51.Location = New System.Drawing.Point(465, 261)
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.ReadOnly = True
        Me.TextBox51.Size = New System.Drawing.Size(42, 20)
        Me.TextBox51.TabIndex = 1074
        Me.TextBox51.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox50
        '
        Me.TextBox50.Location = New System.Drawing.Point(465, 240)
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.ReadOnly = True
        Me.TextBox50.Size = New System.Drawing.Size(42, 20)
        Me.TextBox50.TabIndex = 1073
        Me.TextBox50.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox49
        '
        Me.TextBox49.Location = New System.Drawing.Point(465, 204)
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.ReadOnly = True
        Me.TextBox49.Size = New System.Drawing.Size(42, 20)
        Me.TextBox49.TabIndex = 1072
        Me.TextBox49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox48
        '
        Me.TextBox48.Location = New System.Drawing.Point(465, 183)
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.ReadOnly = True
        Me.TextBox48.Size = New System.Drawing.Size(42, 20)
        Me.TextBox48.TabIndex = 1071
        Me.TextBox48.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox47
        '
        Me.TextBox47.Location = New System.Drawing.Point(465, 162)
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.ReadOnly = True
        Me.TextBox47.Size = New System.Drawing.Size(42, 20)
        Me.TextBox47.TabIndex = 1070
        Me.TextBox47.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox46
        '
        Me.TextBox46.Location = New System.Drawing.Point(465, 141)
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.ReadOnly = True
        Me.TextBox46.Size = New System.Drawing.Size(42, 20)
        Me.TextBox46.TabIndex = 1069
        Me.TextBox46.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox45
        '
        Me.TextBox45.Location = New System.Drawing.Point(465, 120)
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.ReadOnly = True
        Me.TextBox45.Size = New System.Drawing.Size(42, 20)
        Me.TextBox45.TabIndex = 1068
        Me.TextBox45.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox44
        '
        Me.TextBox44.Location = New System.Drawing.Point(465, 99)
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.ReadOnly = True
        Me.TextBox44.Size = New System.Drawing.Size(42, 20)
        Me.TextBox44.TabIndex = 1067
        Me.TextBox44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox43
        '
        Me.TextBox43.Location = New System.Drawing.Point(465, 78)
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.ReadOnly = True
        Me.TextBox43.Size = New System.Drawing.Size(42, 20)
        Me.TextBox43.TabIndex = 1066
        Me.TextBox43.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox42
        '
        Me.TextBox42.Location = New System.Drawing.Point(465, 57)
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.ReadOnly = True
        Me.TextBox42.Size = New System.Drawing.Size(42, 20)
        Me.TextBox42.TabIndex = 1065
        Me.TextBox42.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox41
        '
        Me.TextBox41.Location = New System.Drawing.Point(465, 36)
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.ReadOnly = True
        Me.TextBox41.Size = New System.Drawing.Size(42, 20)
        Me.TextBox41.TabIndex = 1064
        Me.TextBox41.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox40
        '
        Me.TextBox40.Location = New System.Drawing.Point(465, 15)
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.ReadOnly = True
        Me.TextBox40.Size = New System.Drawing.Size(42, 20)
        Me.TextBox40.TabIndex = 1063
        Me.TextBox40.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox39
        '
        Me.TextBox39.Location = New System.Drawing.Point(275, 429)
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.ReadOnly = True
        Me.TextBox39.Size = New System.Drawing.Size(42, 20)
        Me.TextBox39.TabIndex = 1062
        Me.TextBox39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox38
        '
        Me.TextBox38.Location = New System.Drawing.Point(275, 408)
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.ReadOnly = True
        Me.TextBox38.Size = New System.Drawing.Size(42, 20)
        Me.TextBox38.TabIndex = 1061
        Me.TextBox38.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox37
        '
        Me.TextBox37.Location = New System.Drawing.Point(275, 387)
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.ReadOnly = True
        Me.TextBox37.Size = New System.Drawing.Size(42, 20)
        Me.TextBox37.TabIndex = 1060
        Me.TextBox37.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox36
        '
        Me.TextBox36.Location = New System.Drawing.Point(275, 366)
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.ReadOnly = True
        Me.TextBox36.Size = New System.Drawing.Size(42, 20)
        Me.TextBox36.TabIndex = 1059
        Me.TextBox36.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox35
        '
        Me.TextBox35.Location = New System.Drawing.Point(275, 345)
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.ReadOnly = True
        Me.TextBox35.Size = New System.Drawing.Size(42, 20)
        Me.TextBox35.TabIndex = 1058
        Me.TextBox35.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox34
        '
        Me.TextBox34.Location = New System.Drawing.Point(275, 324)
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.ReadOnly = True
        Me.TextBox34.Size = New System.Drawing.Size(42, 20)
        Me.TextBox34.TabIndex = 1057
        Me.TextBox34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox33
        '
        Me.TextBox33.Location = New System.Drawing.Point(275, 303)
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.ReadOnly = True
        Me.TextBox33.Size = New System.Drawing.Size(42, 20)
        Me.TextBox33.TabIndex = 1056
        Me.TextBox33.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox32
        '
        Me.TextBox32.Location = New System.Drawing.Point(275, 282)
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.ReadOnly = True
        Me.TextBox32.Size = New System.Drawing.Size(42, 20)
        Me.TextBox32.TabIndex = 1055
        Me.TextBox32.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox31
        '
        Me.TextBox31.Location = New System.Drawing.Point(275, 261)
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.ReadOnly = True
        Me.TextBox31.Size = New System.Drawing.Size(42, 20)
        Me.TextBox31.TabIndex = 1054
        Me.TextBox31.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox30
        '
        Me.TextBox30.Location = New System.Drawing.Point(275, 240)
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.ReadOnly = True
        Me.TextBox30.Size = New System.Drawing.Size(42, 20)
        Me.TextBox30.TabIndex = 1053
        Me.TextBox30.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox29
        '
        Me.TextBox29.Location = New System.Drawing.Point(275, 204)
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.ReadOnly = True
        Me.TextBox29.Size = New System.Drawing.Size(42, 20)
        Me.TextBox29.TabIndex = 1052
        Me.TextBox29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox28
        '
        Me.TextBox28.Location = New System.Drawing.Point(275, 183)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.ReadOnly = True
        Me.TextBox28.Size = New System.Drawing.Size(42, 20)
        Me.TextBox28.TabIndex = 1051
        Me.TextBox28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox27
        '
        Me.TextBox27.Location = New System.Drawing.Point(275, 162)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.ReadOnly = True
        Me.TextBox27.Size = New System.Drawing.Size(42, 20)
        Me.TextBox27.TabIndex = 1050
        Me.TextBox27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox26
        '
        Me.TextBox26.Location = New System.Drawing.Point(275, 141)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.ReadOnly = True
        Me.TextBox26.Size = New System.Drawing.Size(42, 20)
        Me.TextBox26.TabIndex = 1049
        Me.TextBox26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox25
        '
        Me.TextBox25.Location = New System.Drawing.Point(275, 120)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.ReadOnly = True
        Me.TextBox25.Size = New System.Drawing.Size(42, 20)
        Me.TextBox25.TabIndex = 1048
        Me.TextBox25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox24
        '
        Me.TextBox24.Location = New System.Drawing.Point(275, 99)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.ReadOnly = True
        Me.TextBox24.Size = New System.Drawing.Size(42, 20)
        Me.TextBox24.TabIndex = 1047
        Me.TextBox24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox23
        '
        Me.TextBox23.Location = New System.Drawing.Point(275, 78)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.ReadOnly = True
        Me.TextBox23.Size = New System.Drawing.Size(42, 20)
        Me.TextBox23.TabIndex = 1046
        Me.TextBox23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox22
        '
        Me.TextBox22.Location = New System.Drawing.Point(275, 57)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.ReadOnly = True
        Me.TextBox22.Size = New System.Drawing.Size(42, 20)
        Me.TextBox22.TabIndex = 1045
        Me.TextBox22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox21
        '
        Me.TextBox21.Location = New System.Drawing.Point(275, 36)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.ReadOnly = True
        Me.TextBox21.Size = New System.Drawing.Size(42, 20)
        Me.TextBox21.TabIndex = 1044
        Me.TextBox21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox20
        '
        Me.TextBox20.Location = New System.Drawing.Point(275, 15)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.ReadOnly = True
        Me.TextBox20.Size = New System.Drawing.Size(42, 20)
        Me.TextBox20.TabIndex = 1043
        Me.TextBox20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox19
        '
        Me.TextBox19.Location = New System.Drawing.Point(85, 429)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.ReadOnly = True
        Me.TextBox19.Size = New System.Drawing.Size(42, 20)
        Me.TextBox19.TabIndex = 1042
        Me.TextBox19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox18
        '
        Me.TextBox18.Location = New System.Drawing.Point(85, 408)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.ReadOnly = True
        Me.TextBox18.Size = New System.Drawing.Size(42, 20)
        Me.TextBox18.TabIndex = 1041
        Me.TextBox18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox17
        '
        Me.TextBox17.Location = New System.Drawing.Point(85, 387)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.ReadOnly = True
        Me.TextBox17.Size = New System.Drawing.Size(42, 20)
        Me.TextBox17.TabIndex = 1040
        Me.TextBox17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox16
        '
        Me.TextBox16.Location = New System.Drawing.Point(85, 366)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.ReadOnly = True
        Me.TextBox16.Size = New System.Drawing.Size(42, 20)
        Me.TextBox16.TabIndex = 1039
        Me.TextBox16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox15
        '
        Me.TextBox15.Location = New System.Drawing.Point(85, 345)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.ReadOnly = True
        Me.TextBox15.Size = New System.Drawing.Size(42, 20)
        Me.TextBox15.TabIndex = 1038
        Me.TextBox15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox14
        '
        Me.TextBox14.Location = New System.Drawing.Point(85, 324)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.ReadOnly = True
        Me.TextBox14.Size = New System.Drawing.Size(42, 20)
        Me.TextBox14.TabIndex = 1037
        Me.TextBox14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox13
        '
        Me.TextBox13.Location = New System.Drawing.Point(85, 303)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.ReadOnly = True
        Me.TextBox13.Size = New System.Drawing.Size(42, 20)
        Me.TextBox13.TabIndex = 1036
        Me.TextBox13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox12
        '
        Me.TextBox12.Location = New System.Drawing.Point(85, 282)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.ReadOnly = True
        Me.TextBox12.Size = New System.Drawing.Size(42, 20)
        Me.TextBox12.TabIndex = 1035
        Me.TextBox12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox11
        '
        Me.TextBox11.Location = New System.Drawing.Point(85, 261)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.ReadOnly = True
        Me.TextBox11.Size = New System.Drawing.Size(42, 20)
        Me.TextBox11.TabIndex = 1034
        Me.TextBox11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(85, 240)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.ReadOnly = True
        Me.TextBox10.Size = New System.Drawing.Size(42, 20)
        Me.TextBox10.TabIndex = 1033
        Me.TextBox10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(85, 204)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.ReadOnly = True
        Me.TextBox9.Size = New System.Drawing.Size(42, 20)
        Me.TextBox9.TabIndex = 1032
        Me.TextBox9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(85, 183)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.ReadOnly = True
        Me.TextBox8.Size = New System.Drawing.Size(42, 20)
        Me.TextBox8.TabIndex = 1031
        Me.TextBox8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(85, 162)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.ReadOnly = True
        Me.TextBox7.Size = New System.Drawing.Size(42, 20)
        Me.TextBox7.TabIndex = 1030
        Me.TextBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(85, 141)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.ReadOnly = True
        Me.TextBox6.Size = New System.Drawing.Size(42, 20)
        Me.TextBox6.TabIndex = 1029
        Me.TextBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(85, 120)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.ReadOnly = True
        Me.TextBox5.Size = New System.Drawing.Size(42, 20)
        Me.TextBox5.TabIndex = 1028
        Me.TextBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(85, 99)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.ReadOnly = True
        Me.TextBox4.Size = New System.Drawing.Size(42, 20)
        Me.TextBox4.TabIndex = 1027
        Me.TextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(85, 78)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.Size = New System.Drawing.Size(42, 20)
        Me.TextBox3.TabIndex = 1026
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(85, 57)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(42, 20)
        Me.TextBox2.TabIndex = 1025
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(85, 36)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(42, 20)
        Me.TextBox1.TabIndex = 1024
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox0
        '
        Me.TextBox0.Location = New System.Drawing.Point(85, 15)
        Me.TextBox0.Name = "TextBox0"
        Me.TextBox0.ReadOnly = True
        Me.TextBox0.Size = New System.Drawing.Size(42, 20)
        Me.TextBox0.TabIndex = 1023
        Me.TextBox0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HScrollBar69
        '
        Me.HScrollBar69.Location = New System.Drawing.Point(700, 315)
        Me.HScrollBar69.Maximum = 254
        Me.HScrollBar69.Name = "HScrollBar69"
        Me.HScrollBar69.Size = New System.Drawing.Size(58, 21)
        Me.HScrollBar69.TabIndex = 1022
        '
        'Label138
        '
        Me.Label138.AutoEllipsis = True
        Me.Label138.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label138.Location = New System.Drawing.Point(580, 319)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(69, 13)
        Me.Label138.TabIndex = 1020
        Me.Label138.Tag = "2"
        Me.Label138.Text = "Settore XX"
        '
        'HScrollBar68
        '
        Me.HScrollBar68.Location = New System.Drawing.Point(700, 294)
        Me.HScrollBar68.Maximum = 254
        Me.HScrollBar68.Name = "HScrollBar68"
        Me.HScrollBar68.Size = New System.Drawing.Size(58, 21)
        Me.HScrollBar68.TabIndex = 1019
        '
        'Label136
        '
        Me.Label136.AutoEllipsis = True
        Me.Label136.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label136.Location = New System.Drawing.Point(580, 298)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(69, 13)
        Me.Label136.TabIndex = 1017
        Me.Label136.Tag = "2"
        Me.Label136.Text = "Settore XX"
        '
        'HScrollBar67
        '
        Me.HScrollBar67.Location = New System.Drawing.Point(700, 273)
        Me.HScrollBar67.Maximum = 254
        Me.HScrollBar67.Name = "HScrollBar67"
        Me.HScrollBar67.Size = New System.Drawing.Size(58, 21)
        Me.HScrollBar67.TabIndex = 1016
        '
        'Label134
        '
        Me.Label134.AutoEllipsis = True
        Me.Label134.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label134.Location = New System.Drawing.Point(580, 277)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(69, 13)
        Me.Label134.TabIndex = 1014
        Me.Label134.Tag = "2"
        Me.Label134.Text = "Settore XX"
        '
        'HScrollBar66
        '
        Me.HScrollBar66.Location = New System.Drawing.Point(700, 252)
        Me.HScrollBar66.Maximum = 254
        Me.HScrollBar66.Name = "HScrollBar66"
        Me.HScrollBar66.Size = New System.Drawing.Size(58, 21)
        Me.HScrollBar66.TabIndex = 1013
        '
        'Label132
        '
        Me.Label132.AutoEllipsis = True
        Me.Label132.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label132.Location = New System.Drawing.Point(580, 256)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(69, 13)
        Me.Label132.TabIndex = 1011
        Me.Label132.Tag = "2"
        Me.Label132.Text = "Settore XX"
        '
        'HScrollBar65
        '
        Me.HScrollBar65.Location = New System.Drawing.Point(700, 231)
        Me.HScrollBar65.Maximum = 254
        Me.HScrollBar65.Name = "HScrollBar65"
        Me.HScrollBar65.Size = New System.Drawing.Size(58, 21)
        Me.HScrollBar65.TabIndex = 1010
        '
        'Label130
        '
        Me.Label130.AutoEllipsis = True
        Me.Label130.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label130.Location = New System.Drawing.Point(580, 235)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(69, 13)
        Me.Label130.TabIndex = 1008
        Me.Label130.Tag = "2"
        Me.Label130.Text = "Settore XX"
        '
        'HScrollBar64
        '
        Me.HScrollBar64.Location = New System.Drawing.Point(700, 210)
        Me.HScrollBar64.Maximum = 254
        Me.HScrollBar64.Name = "HScrollBar64"
        Me.HScrollBar64.Size = New System.Drawing.Size(58, 21)
        Me.HScrollBar64.TabIndex = 1007
        '
        'Label128
        '
        Me.Label128.AutoEllipsis = True
        Me.Label128.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label128.Location = New System.Drawing.Point(580, 214)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(69, 13)
        Me.Label128.TabIndex = 1005
        Me.Label128.Tag = "2"
        Me.Label128.Text = "Settore XX"
        '
        'HScrollBar63
        '
        Me.HScrollBar63.Location = New System.Drawing.Point(700, 189)
        Me.HScrollBar63.Maximum = 254
        Me.HScrollBar63.Name = "HScrollBar63"
        Me.HScrollBar63.Size = New System.Drawing.Size(58, 21)
        Me.HScrollBar63.TabIndex = 1004
        '
        'Label126
        '
        Me.Label126.AutoEllipsis = True
        Me.Label126.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label126.Location = New System.Drawing.Point(580, 193)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(69, 13)
        Me.Label126.TabIndex = 1002
        Me.Label126.Tag = "2"
        Me.Label126.Text = "Settore XX"
        '
        'HScrollBar62
        '
        Me.HScrollBar62.Location = New System.Drawing.Point(700, 168)
        Me.HScrollBar62.Maximum = 254
        Me.HScrollBar62.Name = "HScrollBar62"
        Me.HScrollBar62.Size = New System.Drawing.Size(58, 21)
        Me.HScrollBar62.TabIndex = 1001
        '
        'Label124
        '
        Me.Label124.AutoEllipsis = True
        Me.Label124.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label124.Location = New System.Drawing.Point(580, 172)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(69, 13)
        Me.Label124.TabIndex = 999
        Me.Label124.Tag = "2"
        Me.Label124.Text = "Settore XX"
        '
        'HScrollBar61
        '
        Me.HScrollBar61.Location = New System.Drawing.Point(700, 147)
        Me.HScrollBar61.Maximum = 254
        Me.HScrollBar61.Name = "HScrollBar61"
        Me.HScrollBar61.Size = New System.Drawing.Size(58, 21)
        Me.HScrollBar61.TabIndex = 998
        '
        'Label122
        '
        Me.Label122.AutoEllipsis = True
        Me.Label122.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label122.Location = New System.Drawing.Point(580, 151)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(69, 13)
        Me.Label122.TabIndex = 996
        Me.Label122.Tag = "2"
        Me.Label122.Text = "Settore XX"
        '
        'HScrollBar60
        '
        Me.HScrollBar60.Location = New System.Drawing.Point(700, 126)
        Me.HScrollBar60.Maximum = 254
        Me.HScrollBar60.Name = "HScrollBar60"
        Me.HScrollBar60.Size = New System.Drawing.Size(58, 21)
        Me.HScrollBar60.TabIndex = 995
        '
        'Label120
        '
        Me.Label120.AutoEllipsis = True
        Me.Label120.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label120.Location = New System.Drawing.Point(580, 130)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(69, 13)
        Me.Label120.TabIndex = 993
        Me.Label120.Tag = "2"
        Me.Label120.Text = "Settore XX"
        '
        'HScrollBar59
        '
        Me.HScrollBar59.Location = New System.Drawing.Point(510, 428)
        Me.HScrollBar59.Maximum = 254
        Me.HScrollBar59.Name = "HScrollBar59"
        Me.HScrollBar59.Size = New System.Drawing.Size(58, 21)
        Me.HScrollBar59.TabIndex = 992
        '
        'Label118
        '
        Me.Label118.AutoEllipsis = True
        Me.Label118.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label118.Location = New System.Drawing.Point(390, 432)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(69, 13)
        Me.Label118.TabIndex = 990
        Me.Label118.Tag = "2"
        Me.Label118.Text = "Settore XX"
        '
        'HScrollBar58
        '
        Me.HScrollBar58.Location = New System.Drawing.Point(510, 407)
        Me.HScrollBar58.Maximum = 254
        Me.HScrollBar58.Name = "HScrollBar58"
        Me.HScrollBar58.Size = New System.Drawing.Size(58, 21)
        Me.HScrollBar58.TabIndex = 989
        '
        'Label116
        '
        Me.Label116.AutoEllipsis = True
        Me.Label116.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label116.Location = New System.Drawing.Point(390, 411)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(69, 13)
        Me.Label116.TabIndex = 987
        Me.Label116.Tag = "2"
        Me.Label116.Text = "Settore XX"
        '
        'HScrollBar57
        '
        Me.HScrollBar57.Location = New System.Drawing.Point(510, 386)
        Me.HScrollBar57.Maximum = 254
        Me.HScrollBar57.Name = "HScrollBar57"
        Me.HScrollBar57.Size = New System.Drawing.Size(58, 21)
        Me.HScrollBar57.TabIndex = 986
        '
        'Label114
        '
        Me.Label114.AutoEllipsis = True
        Me.Label114.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label114.Location = New System.Drawing.Point(390, 390)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(69, 13)
        Me.Label114.TabIndex = 984
        Me.Label114.Tag = "2"
        Me.Label114.Text = "Settore XX"
        '
        'HScrollBar56
        '
        Me.HScrollBar56.Location = New System.Drawing.Point(510, 365)
        Me.HScrollBar56.Maximum = 254
        Me.HScrollBar56.Name = "HScrollBar56"
        Me.HScrollBar56.Size = New System.Drawing.Size(58, 21)
        Me.HScrollBar56.TabIndex = 983
        '
        'Label112
        '
        Me.Label112.AutoEllipsis = True
        Me.Label112.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label112.Location = New System.Drawing.Point(390, 369)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(69, 13)
        Me.Label112.TabIndex = 981
        Me.Label112.Tag = "2"
        Me.Label112.Text = "Settore XX"
        '
        'HScrollBar55
        '
        Me.HScrollBar55.Location = New System.Drawing.Point(510, 344)
        Me.HScrollBar55.Maximum = 254
        Me.HScrollBar55.Name = "HScrollBar55"
        Me.HScrollBar55.Size = New System.Drawing.Size(58, 21)
        Me.HScrollBar55.TabIndex = 980
        '
        'Label110
        '
        Me.Label110.AutoEllipsis = True
        Me.Label110.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label110.Location = New System.Drawing.Point(390, 348)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(69, 13)
        Me.Label110.TabIndex = 978
        Me.Label110.Tag = "2"
        Me.Label110.Text = "Settore XX"
        '
        'HScrollBar54
        '
        Me.HScrollBar54.Location = New System.Drawing.Point(510, 323)
        Me.HScrollBar54.Maximum = 254
        Me.HScrollBar54.Name = "HScrollBar54"
        Me.HScrollBar54.Size = New System.Drawing.Size(58, 21)
        Me.HScrollBar54.TabIndex = 977
        '
        'Label108
        '
        Me.Label108.AutoEllipsis = True
        Me.Label108.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label108.Location = New System.Drawing.Point(390, 327)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(69, 13)
        Me.Label108.TabIndex = 975
        Me.Label108.Tag = "2"
        Me.Label108.Text = "Settore XX"
        '
        'HScrollBar53
        '
        Me.HScrollBar53.Location = New System.Drawing.Point(510, 302)
        Me.HScrollBar53.Maximum = 254
        Me.HScrollBar53.Name = "HScrollBar53"
        Me.HScrollBar53.Size = New System.Drawing.Size(58, 21)
        Me.HScrollBar53.TabIndex = 974
        '
        'Label106
        '
        Me.Label106.AutoEllipsis = True
        Me.Label106.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label106.Location = New System.Drawing.Point(390, 306)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(69, 13)
        Me.Label106.TabIndex = 972
        Me.Label106.Tag = "2"
        Me.Label106.Text = "Settore XX"
        '
        'HScrollBar52
        '
        Me.HScrollBar52.Location = New System.Drawing.Point(510, 281)
        Me.HScrollBar52.Maximum = 254
        Me.HScrollBar52.Name = "HScrollBar52"
        Me.HScrollBar52.Size = New System.Drawing.Size(58, 21)
        Me.HScrollBar52.TabIndex = 971
        '
        'Label104
        '
        Me.Label104.AutoEllipsis = True
        Me.Label104.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label104.Location = New System.Drawing.Point(390, 285)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(69, 13)
        Me.Label104.TabIndex = 969
        Me.Label104.Tag = "2"
        Me.Label104.Text = "Settore XX"
        '
        'HScrollBar51
        '
        Me.HScrollBar51.Location = New System.Drawing.Point(510, 260)
        Me.HScrollBar51.Maximum = 254
        Me.HScrollBar51.Name = "HScrollBar51"
        Me.HScrollBar51.Size = New System.Drawing.Size(58, 21)
        Me.HScrollBar51.TabIndex = 968
        '
        'Label102
        '
        Me.Label102.AutoEllipsis = True
        Me.Label102.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label102.Location = New System.Drawing.Point(390, 264)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(69, 13)
        Me.Label102.TabIndex = 966
        Me.Label102.Tag = "2"
        Me.Label102.Text = "Settore XX"
        '
        'HScrollBar50
        '
        Me.HScrollBar50.Location = New System.Drawing.Point(510, 239)
        Me.HScrollBar50.Maximum = 254
        Me.HScrollBar50.Name = "HScrollBar50"
        Me.HScrollBar50.Size = New System.Drawing.Size(58, 21)
        Me.HScrollBar50.TabIndex = 965
        '
        'Label100
        '
        Me.Label100.AutoEllipsis = True
        Me.Label100.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label100.Location = New System.Drawing.Point(390, 243)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(69, 13)
        Me.Label100.TabIndex = 963
        Me.Label100.Tag = "2"
        Me.Label100.Text = "Settore XX"
        '
        'HScrollBar49
        '
        Me.HScrollBar49.Location = New System.Drawing.Point(510, 203)
        Me.HScrollBar49.Maximum = 254
        Me.HScrollBar49.Name = "HScrollBar49"
        Me.HScrollBar49.Size = New System.Drawing.Size(58, 21)
        Me.HScrollBar49.TabIndex = 962
        '
        'Label98
        '
        Me.Label98.AutoEllipsis = True
        Me.Label98.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label98.Location = New System.Drawing.Point(390, 207)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(69, 13)
        Me.Label98.TabIndex = 960
        Me.Label98.Tag = "2"
        Me.Label98.Text = "Settore XX"
        '
        'HScrollBar48
        '
        Me.HScrollBar48.Location = New System.Drawing.Point(510, 182)
        Me.HScrollBar48.Maximum = 254
        Me.HScrollBar48.Name = "HScrollBar48"
        Me.HScrollBar48.Size = New System.Drawing.Size(58, 21)
        Me.HScrollBar48.TabIndex = 959
        '
        'Label96
        '
        Me.Label96.AutoEllipsis = True
        Me.Label96.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label96.Location = New System.Drawing.Point(390, 186)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(69, 13)
        Me.Label96.TabIndex = 957
        Me.Label96.Tag = "2"
        Me.Label96.Text = "Settore XX"
        '
        'HScrollBar47
        '
        Me.HScrollBar47.Location = New System.Drawing.Point(510, 161)
        Me.HScrollBar47.Maximum = 254
        Me.HScrollBar47.Name = "HScrollBar47"
        Me.HScrollBar47.Size = New System.Drawing.Size(58, 21)
        Me.HScrollBar47.TabIndex = 956
        '
        'Label94
        '
        Me.Label94.AutoEllipsis = True
        Me.Label94.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label94.Location = New System.Drawing.Point(390, 165)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(69, 13)
        Me.Label94.TabIndex = 954
        Me.Label94.Tag = "2"
        Me.Label94.Text = "Settore XX"
        '
        'HScrollBar46
        '
        Me.HScrollBar46.Location = New System.Drawing.Point(510, 140)
        Me.HScrollBar46.Maximum = 254
        Me.HScrollBar46.Name = "HScrollBar46"
        Me.HScrollBar46.Size = New System.Drawing.Size(58, 21)
        Me.HScrollBar46.TabIndex = 953
        '
        'Label92
        '
        Me.Label92.AutoEllipsis = True
        Me.Label92.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label92.Location = New System.Drawing.Point(390, 144)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(69, 13)
        Me.Label92.TabIndex = 951
        Me.Label92.Tag = "2"
        Me.Label92.Text = "Settore XX"
        '
        'HScrollBar45
        '
        Me.HScrollBar45.Location = New System.Drawing.Point(510, 119)
        Me.HScrollBar45.Maximum = 254
        Me.HScrollBar45.Name = "HScrollBar45"
        Me.HScrollBar45.Size = New System.Drawing.Size(58, 21)
        Me.HScrollBar45.TabIndex = 950
        '
        'Label90
        '
        Me.Label90.AutoEllipsis = True
        Me.Label90.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label90.Location = New System.Drawing.Point(390, 123)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(69, 13)
        Me.Label90.TabIndex = 948
        Me.Label90.Tag = "2"
        Me.Label90.Text = "Settore XX"
        '
        'HScrollBar44
        '
        Me.HScrollBar44.Location = New System.Drawing.Point(510, 98)
        Me.HScrollBar44.Maximum = 254
        Me.HScrollBar44.Name = "HScrollBar44"
        Me.HScrollBar44.Size = New System.Drawing.Size(58, 21)
        Me.HScrollBar44.TabIndex = 947
        '
        'Label88
        '
        Me.Label88.AutoEllipsis = True
        Me.Label88.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label88.Location = New System.Drawing.Point(390, 102)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(69, 13)
        Me.Label88.TabIndex = 945
        Me.Label88.Tag = "2"
        Me.Label88.Text = "Settore XX"
        '
        'HScrollBar43
        '
        Me.HScrollBar43.Location = New System.Drawing.Point(510, 77)
        Me.HScrollBar43.Maximum = 254
        Me.HScrollBar43.Name = "HScrollBar43"
        Me.HScrollBar43.Size = New System.Drawing.Size(58, 21)
        Me.HScrollBar43.TabIndex = 944
        '
        'Label86
        '
        Me.Label86.AutoEllipsis = True
        Me.Label86.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label86.Location = New System.Drawing.Point(390, 81)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(69, 13)
        Me.Label86.TabIndex = 942
        Me.Label86.Tag = "2"
        Me.Label86.Text = "Settore XX"
        '
        'HScrollBar42
        '
        Me.HScrollBar42.Location = New System.Drawing.Point(510, 56)
        Me.HScrollBar42.Maximum = 254
        Me.HScrollBar42.Name = "HScrollBar42"
        Me.HScrollBar42.Size = New System.Drawing.Size(58, 21)
        Me.HScrollBar42.TabIndex = 941
        '
        'Label84
        '
        Me.Label84.AutoEllipsis = True
        Me.Label84.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label84.Location = New System.Drawing.Point(390, 60)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(69, 13)
        Me.Label84.TabIndex = 939
        Me.Label84.Tag = "2"
        Me.Label84.Text = "Settore XX"
        '
        'HScrollBar41
        '
        Me.HScrollBar41.Location = New System.Drawing.Point(510, 35)
        Me.HScrollBar41.Maximum = 254
        Me.HScrollBar41.Name = "HScrollBar41"
        Me.HScrollBar41.Size = New System.Drawing.Size(58, 21)
        Me.HScrollBar41.TabIndex = 938
        '
        'Label82
        '
        Me.Label82.AutoEllipsis = True
        Me.Label82.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label82.Location = New System.Drawing.Point(390, 39)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(69, 13)
        Me.Label82.TabIndex = 936
        Me.Label82.Tag = "2"
        Me.Label82.Text = "Settore XX"
        '
        'HScrollBar40
        '
        Me.HScrollBar40.Location = New System.Drawing.Point(510, 14)
        Me.HScrollBar40.Maximum = 254
        Me.HScrollBar40.Name = "HScrollBar40"
        Me.HScrollBar40.Size = New System.Drawing.Size(58, 21)
        Me.HScrollBar40.TabIndex = 935
        '
        'Label80
        '
        Me.Label80.AutoEllipsis = True
        Me.Label80.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label80.Location = New System.Drawing.Point(390, 18)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(69, 13)
        Me.Label80.TabIndex = 933
        Me.Label80.Tag = "2"
        Me.Label80.Text = "Settore XX"
        '
        'HScrollBar39
        '
        Me.HScrollBar39.Location = New System.Drawing.Point(320, 428)
        Me.HScrollBar39.Maximum = 254
        Me.HScrollBar39.Name = "HScrollBar39"
        Me.HScrollBar39.Size = New System.Drawing.Size(58, 21)
        Me.HScrollBar39.TabIndex = 932
        '
        'Label78
        '
        Me.Label78.AutoEllipsis = True
        Me.Label78.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label78.Location = New System.Drawing.Point(200, 432)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(69, 13)
        Me.Label78.TabIndex = 930
        Me.Label78.Tag = "2"
        Me.Label78.Text = "Settore XX"
        '
        'HScrollBar38
        '
        Me.HScrollBar38.Location = New System.Drawing.Point(320, 407)
        Me.HScrollBar38.Maximum = 254
        Me.HScrollBar38.Name = "HScrollBar38"
        Me.HScrollBar38.Size = New System.Drawing.Size(58, 21)
        Me.HScrollBar38.TabIndex = 929
        '
        'Label76
        '
        Me.Label76.AutoEllipsis = True
        Me.Label76.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label76.Location = New System.Drawing.Point(200, 411)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(69, 13)
        Me.Label76.TabIndex = 927
        Me.Label76.Tag = "2"
        Me.Label76.Text = "Settore XX"
        '
        'HScrollBar37
        '
        Me.HScrollBar37.Location = New System.Drawing.Point(320, 386)
        Me.HScrollBar37.Maximum = 254
        Me.HScrollBar37.Name = "HScrollBar37"
        Me.HScrollBar37.Size = New System.Drawing.Size(58, 21)
        Me.HScrollBar37.TabIndex = 926
        '
        'Label74
        '
        Me.Label74.AutoEllipsis = True
        Me.Label74.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label74.Location = New System.Drawing.Point(200, 390)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(69, 13)
        Me.Label74.TabIndex = 924
        Me.Label74.Tag = "2"
        Me.Label74.Text = "Settore XX"
        '
        'HScrollBar36
        '
        Me.HScrollBar36.Location = New System.Drawing.Point(320, 365)
        Me.HScrollBar36.Maximum = 254
        Me.HScrollBar36.Name = "HScrollBar36"
        Me.HScrollBar36.Size = New System.Drawing.Size(58, 21)
        Me.HScrollBar36.TabIndex = 923
        '
        'Label72
        '
        Me.Label72.AutoEllipsis = True
        Me.Label72.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label72.Location = New System.Drawing.Point(200, 369)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(69, 13)
        Me.Label72.TabIndex = 921
        Me.Label72.Tag = "2"
        Me.Label72.Text = "Settore XX"
        '
        'HScrollBar35
        '
        Me.HScrollBar35.Location = New System.Drawing.Point(320, 344)
        Me.HScrollBar35.Maximum = 254
        Me.HScrollBar35.Name = "HScrollBar35"
        Me.HScrollBar35.Size = New System.Drawing.Size(58, 21)
        Me.HScrollBar35.TabIndex = 920
        '
        'Label70
        '
        Me.Label70.AutoEllipsis = True
        Me.Label70.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label70.Location = New System.Drawing.Point(200, 348)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(69, 13)
        Me.Label70.TabIndex = 918
        Me.Label70.Tag = "2"
        Me.Label70.Text = "Settore XX"
        '
        'HScrollBar34
        '
        Me.HScrollBar34.Location = New System.Drawing.Point(320, 323)
        Me.HScrollBar34.Maximum = 254
        Me.HScrollBar34.Name = "HScrollBar34"
        Me.HScrollBar34.Size = New System.Drawing.Size(58, 21)
        Me.HScrollBar34.TabIndex = 917
        '
        'Label68
        '
        Me.Label68.AutoEllipsis = True
        Me.Label68.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label68.Location = New System.Drawing.Point(200, 327)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(69, 13)
        Me.Label68.TabIndex = 915
        Me.Label68.Tag = "2"
        Me.Label68.Text = "Settore XX"
        '
        'HScrollBar33
        '
        Me.HScrollBar33.Location = New System.Drawing.Point(320, 302)
        Me.HScrollBar33.Maximum = 254
        Me.HScrollBar33.Name = "HScrollBar33"
        Me.HScrollBar33.Size = New System.Drawing.Size(58, 21)
        Me.HScrollBar33.TabIndex = 914
        '
        'Label66
        '
        Me.Label66.AutoEllipsis = True
        Me.Label66.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label66.Location = New System.Drawing.Point(200, 306)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(69, 13)
        Me.Label66.TabIndex = 912
        Me.Label66.Tag = "2"
        Me.Label66.Text = "Settore XX"
        '
        'HScrollBar32
        '
        Me.HScrollBar32.Location = New System.Drawing.Point(320, 281)
        Me.HScrollBar32.Maximum = 254
        Me.HScrollBar32.Name = "HScrollBar32"
        Me.HScrollBar32.Size = New System.Drawing.Size(58, 21)
        Me.HScrollBar32.TabIndex = 911
        '
        'Label64
        '
        Me.Label64.AutoEllipsis = True
        Me.Label64.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label64.Location = New System.Drawing.Point(200, 285)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(69, 13)
        Me.Label64.TabIndex = 909
        Me.Label64.Tag = "2"
        Me.Label64.Text = "Settore XX"
        '
        'HScrollBar31
        '
        Me.HScrollBar31.Location = New System.Drawing.Point(320, 260)
        Me.HScrollBar31.Maximum = 254
        Me.HScrollBar31.Name = "HScrollBar31"
        Me.HScrollBar31.Size = New System.Drawing.Size(58, 21)
        Me.HScrollBar31.TabIndex = 908
        '
        'Label62
        '
        Me.Label62.AutoEllipsis = True
        Me.Label62.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label62.Location = New System.Drawing.Point(200, 264)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(69, 13)
        Me.Label62.TabIndex = 906
        Me.Label62.Tag = "2"
        Me.Label62.Text = "Settore XX"
        '
        'HScrollBar30
        '
        Me.HScrollBar30.Location = New System.Drawing.Point(320, 239)
        Me.HScrollBar30.Maximum = 254
        Me.HScrollBar30.Name = "HScrollBar30"
        Me.HScrollBar30.Size = New System.Drawing.Size(58, 21)
        Me.HScrollBar30.TabIndex = 905
        '
        'Label60
        '
        Me.Label60.AutoEllipsis = True
        Me.Label60.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label60.Location = New System.Drawing.Point(200, 243)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(69, 13)
        Me.Label60.TabIndex = 903
        Me.Label60.Tag = "2"
        Me.Label60.Text = "Settore XX"
        '
        'HScrollBar29
        '
        Me.HScrollBar29.Location = New System.Drawing.Point(320, 203)
        Me.HScrollBar29.Maximum = 254
        Me.HScrollBar29.Name = "HScrollBar29"
        Me.HScrollBar29.Size = New System.Drawing.Size(58, 21)
        Me.HScrollBar29.TabIndex = 902
        '
        'Label58
        '
        Me.Label58.AutoEllipsis = True
        Me.Label58.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label58.Location = New System.Drawing.Point(200, 207)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(69, 13)
        Me.Label58.TabIndex = 900
        Me.Label58.Tag = "2"
        Me.Label58.Text = "Settore XX"
        '
        'HScrollBar28
        '
        Me.HScrollBar28.Location = New System.Drawing.Point(320, 182)
        Me.HScrollBar28.Maximum = 254
        Me.HScrollBar28.Name = "HScrollBar28"
        Me.HScrollBar28.Size = New System.Drawing.Size(58, 21)
        Me.HScrollBar28.TabIndex = 899
        '
        'Label56
        '
        Me.Label56.AutoEllipsis = True
        Me.Label56.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label56.Location = New System.Drawing.Point(200, 186)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(69, 13)
        Me.Label56.TabIndex = 897
        Me.Label56.Tag = "2"
        Me.Label56.Text = "Settore XX"
        '
        'HScrollBar27
        '
        Me.HScrollBar27.Location = New System.Drawing.Point(320, 161)
        Me.HScrollBar27.Maximum = 254
        Me.HScrollBar27.Name = "HScrollBar27"
        Me.HScrollBar27.Size = New System.Drawing.Size(58, 21)
        Me.HScrollBar27.TabIndex = 896
        '
        'Label54
        '
        Me.Label54.AutoEllipsis = True
        Me.Label54.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label54.Location = New System.Drawing.Point(200, 165)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(69, 13)
        Me.Label54.TabIndex = 894
        Me.Label54.Tag = "2"
        Me.Label54.Text = "Settore XX"
        '
        'HScrollBar26
        '
        Me.HScrollBar26.Location = New System.Drawing.Point(320, 140)
        Me.HScrollBar26.Maximum = 254
        Me.HScrollBar26.Name = "HScrollBar26"
        Me.HScrollBar26.Size = New System.Drawing.Size(58, 21)
        Me.HScrollBar26.TabIndex = 893
        '
        'Label52
        '
        Me.Label52.AutoEllipsis = True
        Me.Label52.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label52.Location = New System.Drawing.Point(200, 144)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(69, 13)
        Me.Label52.TabIndex = 891
        Me.Label52.Tag = "2"
        Me.Label52.Text = "Settore XX"
        '
        'HScrollBar25
        '
        Me.HScrollBar25.Location = New System.Drawing.Point(320, 119)
        Me.HScrollBar25.Maximum = 254
        Me.HScrollBar25.Name = "HScrollBar25"
        Me.HScrollBar25.Size = New System.Drawing.Size(58, 21)
        Me.HScrollBar25.TabIndex = 890
        '
        'Label50
        '
        Me.Label50.AutoEllipsis = True
        Me.Label50.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label50.Location = New System.Drawing.Point(200, 123)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(69, 13)
        Me.Label50.TabIndex = 888
        Me.Label50.Tag = "2"
        Me.Label50.Text = "Settore XX"
        '
        'HScrollBar24
        '
        Me.HScrollBar24.Location = New System.Drawing.Point(320, 98)
        Me.HScrollBar24.Maximum = 254
        Me.HScrollBar24.Name = "HScrollBar24"
        Me.HScrollBar24.Size = New System.Drawing.Size(58, 21)
        Me.HScrollBar24.TabIndex = 887
        '
        'Label48
        '
        Me.Label48.AutoEllipsis = True
        Me.Label48.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label48.Location = New System.Drawing.Point(200, 102)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(69, 13)
        Me.Label48.TabIndex = 885
        Me.Label48.Tag = "2"
        Me.Label48.Text = "Settore XX"
        '
        'HScrollBar23
        '
        Me.HScrollBar23.Location = New System.Drawing.Point(320, 77)
        Me.HScrollBar23.Maximum = 254
        Me.HScrollBar23.Name = "HScrollBar23"
        Me.HScrollBar23.Size = New System.Drawing.Size(58, 21)
        Me.HScrollBar23.TabIndex = 884
        '
        'Label46
        '
        Me.Label46.AutoEllipsis = True
        Me.Label46.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label46.Location = New System.Drawing.Point(200, 81)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(69, 13)
        Me.Label46.TabIndex = 882
        Me.Label46.Tag = "2"
        Me.Label46.Text = "Settore XX"
        '
        'HScrollBar22
        '
        Me.HScrollBar22.Location = New System.Drawing.Point(320, 56)
        Me.HScrollBar22.Maximum = 254
        Me.HScrollBar22.Name = "HScrollBar22"
        Me.HScrollBar22.Size = New System.Drawing.Size(58, 21)
        Me.HScrollBar22.TabIndex = 881
        '
        'Label44
        '
        Me.Label44.AutoEllipsis = True
        Me.Label44.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label44.Location = New System.Drawing.Point(200, 60)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(69, 13)
        Me.Label44.TabIndex = 879
        Me.Label44.Tag = "2"
        Me.Label44.Text = "Settore XX"
        '
        'HScrollBar21
        '
        Me.HScrollBar21.Location = New System.Drawing.Point(320, 35)
        Me.HScrollBar21.Maximum = 254
        Me.HScrollBar21.Name = "HScrollBar21"
        Me.HScrollBar21.Size = New System.Drawing.Size(58, 21)
        Me.HScrollBar21.TabIndex = 878
        '
        'Label42
        '
        Me.Label42.AutoEllipsis = True
        Me.Label42.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label42.Location = New System.Drawing.Point(200, 39)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(69, 13)
        Me.Label42.TabIndex = 876
        Me.Label42.Tag = "2"
        Me.Label42.Text = "Settore XX"
        '
        'HScrollBar20
        '
        Me.HScrollBar20.Location = New System.Drawing.Point(320, 14)
        Me.HScrollBar20.Maximum = 254
        Me.HScrollBar20.Name = "HScrollBar20"
        Me.HScrollBar20.Size = New System.Drawing.Size(58, 21)
        Me.HScrollBar20.TabIndex = 875
        '
        'Label40
        '
        Me.Label40.AutoEllipsis = True
        Me.Label40.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label40.Location = New System.Drawing.Point(200, 18)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(69, 13)
        Me.Label40.TabIndex = 873
        Me.Label40.Tag = "2"
        Me.Label40.Text = "Settore XX"
        '
        'HScrollBar19
        '
        Me.HScrollBar19.Location = New System.Drawing.Point(130, 428)
        Me.HScrollBar19.Maximum = 254
        Me.HScrollBar19.Name = "HScrollBar19"
        Me.HScrollBar19.Size = New System.Drawing.Size(58, 21)
        Me.HScrollBar19.TabIndex = 872
        '
        'Label38
        '
        Me.Label38.AutoEllipsis = True
        Me.Label38.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label38.Location = New System.Drawing.Point(10, 432)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(69, 13)
        Me.Label38.TabIndex = 870
        Me.Label38.Tag = "2"
        Me.Label38.Text = "Settore XX"
        '
        'HScrollBar18
        '
        Me.HScrollBar18.Location = New System.Drawing.Point(130, 407)
        Me.HScrollBar18.Maximum = 254
        Me.HScrollBar18.Name = "HScrollBar18"
        Me.HScrollBar18.Size = New System.Drawing.Size(58, 21)
        Me.HScrollBar18.TabIndex = 869
        '
        'Label36
        '
        Me.Label36.AutoEllipsis = True
        Me.Label36.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label36.Location = New System.Drawing.Point(10, 411)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(69, 13)
        Me.Label36.TabIndex = 867
        Me.Label36.Tag = "2"
        Me.Label36.Text = "Settore XX"
        '
        'HScrollBar17
        '
        Me.HScrollBar17.Location = New System.Drawing.Point(130, 386)
        Me.HScrollBar17.Maximum = 254
        Me.HScrollBar17.Name = "HScrollBar17"
        Me.HScrollBar17.Size = New System.Drawing.Size(58, 21)
        Me.HScrollBar17.TabIndex = 866
        '
        'Label34
        '
        Me.Label34.AutoEllipsis = True
        Me.Label34.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label34.Location = New System.Drawing.Point(10, 390)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(69, 13)
        Me.Label34.TabIndex = 864
        Me.Label34.Tag = "2"
        Me.Label34.Text = "Settore XX"
        '
        'HScrollBar16
        '
        Me.HScrollBar16.Location = New System.Drawing.Point(130, 365)
        Me.HScrollBar16.Maximum = 254
        Me.HScrollBar16.Name = "HScrollBar16"
        Me.HScrollBar16.Size = New System.Drawing.Size(58, 21)
        Me.HScrollBar16.TabIndex = 863
        '
        'Label32
        '
        Me.Label32.AutoEllipsis = True
        Me.Label32.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label32.Location = New System.Drawing.Point(10, 369)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(69, 13)
        Me.Label32.TabIndex = 861
        Me.Label32.Tag = "2"
        Me.Label32.Text = "Settore XX"
        '
        'HScrollBar15
        '
        Me.HScrollBar15.Location = New System.Drawing.Point(130, 344)
        Me.HScrollBar15.Maximum = 254
        Me.HScrollBar15.Name = "HScrollBar15"
        Me.HScrollBar15.Size = New System.Drawing.Size(58, 21)
        Me.HScrollBar15.TabIndex = 860
        '
        'Label30
        '
        Me.Label30.AutoEllipsis = True
        Me.Label30.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label30.Location = New System.Drawing.Point(10, 348)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(69, 13)
        Me.Label30.TabIndex = 858
        Me.Label30.Tag = "2"
        Me.Label30.Text = "Settore XX"
        '
        'HScrollBar14
        '
        Me.HScrollBar14.Location = New System.Drawing.Point(130, 323)
        Me.HScrollBar14.Maximum = 254
        Me.HScrollBar14.Name = "HScrollBar14"
        Me.HScrollBar14.Size = New System.Drawing.Size(58, 21)
        Me.HScrollBar14.TabIndex = 857
        '
        'Label28
        '
        Me.Label28.AutoEllipsis = True
        Me.Label28.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label28.Location = New System.Drawing.Point(10, 327)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(69, 13)
        Me.Label28.TabIndex = 855
        Me.Label28.Tag = "2"
        Me.Label28.Text = "Settore XX"
        '
        'HScrollBar13
        '
        Me.HScrollBar13.Location = New System.Drawing.Point(130, 302)
        Me.HScrollBar13.Maximum = 254
        Me.HScrollBar13.Name = "HScrollBar13"
        Me.HScrollBar13.Size = New System.Drawing.Size(58, 21)
        Me.HScrollBar13.TabIndex = 854
        '
        'Label26
        '
        Me.Label26.AutoEllipsis = True
        Me.Label26.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label26.Location = New System.Drawing.Point(10, 306)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(69, 13)
        Me.Label26.TabIndex = 852
        Me.Label26.Tag = "2"
        Me.Label26.Text = "Settore XX"
        '
        'HScrollBar12
        '
        Me.HScrollBar12.Location = New System.Drawing.Point(130, 281)
        Me.HScrollBar12.Maximum = 254
        Me.HScrollBar12.Name = "HScrollBar12"
        Me.HScrollBar12.Size = New System.Drawing.Size(58, 21)
        Me.HScrollBar12.TabIndex = 851
        '
        'Label24
        '
        Me.Label24.AutoEllipsis = True
        Me.Label24.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label24.Location = New System.Drawing.Point(10, 285)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(69, 13)
        Me.Label24.TabIndex = 849
        Me.Label24.Tag = "2"
        Me.Label24.Text = "Settore XX"
        '
        'HScrollBar11
        '
        Me.HScrollBar11.Location = New System.Drawing.Point(130, 260)
        Me.HScrollBar11.Maximum = 254
        Me.HScrollBar11.Name = "HScrollBar11"
        Me.HScrollBar11.Size = New System.Drawing.Size(58, 21)
        Me.HScrollBar11.TabIndex = 848
        '
        'Label22
        '
        Me.Label22.AutoEllipsis = True
        Me.Label22.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label22.Location = New System.Drawing.Point(10, 264)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(69, 13)
        Me.Label22.TabIndex = 846
        Me.Label22.Tag = "2"
        Me.Label22.Text = "Settore XX"
        '
        'HScrollBar10
        '
        Me.HScrollBar10.Location = New System.Drawing.Point(130, 239)
        Me.HScrollBar10.Maximum = 254
        Me.HScrollBar10.Name = "HScrollBar10"
        Me.HScrollBar10.Size = New System.Drawing.Size(58, 21)
        Me.HScrollBar10.TabIndex = 845
        '
        'Label20
        '
        Me.Label20.AutoEllipsis = True
        Me.Label20.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label20.Location = New System.Drawing.Point(10, 243)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(69, 13)
        Me.Label20.TabIndex = 843
        Me.Label20.Tag = "2"
        Me.Label20.Text = "Settore XX"
        '
        'HScrollBar9
        '
        Me.HScrollBar9.Location = New System.Drawing.Point(130, 203)
        Me.HScrollBar9.Maximum = 254
        Me.HScrollBar9.Name = "HScrollBar9"
        Me.HScrollBar9.Size = New System.Drawing.Size(58, 21)
        Me.HScrollBar9.TabIndex = 842
        '
        'Label18
        '
        Me.Label18.AutoEllipsis = True
        Me.Label18.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label18.Location = New System.Drawing.Point(10, 207)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(69, 13)
        Me.Label18.TabIndex = 840
        Me.Label18.Tag = "2"
        Me.Label18.Text = "Settore XX"
        '
        'HScrollBar8
        '
        Me.HScrollBar8.Location = New System.Drawing.Point(130, 182)
        Me.HScrollBar8.Maximum = 254
        Me.HScrollBar8.Name = "HScrollBar8"
        Me.HScrollBar8.Size = New System.Drawing.Size(58, 21)
        Me.HScrollBar8.TabIndex = 839
        '
        'Label16
        '
        Me.Label16.AutoEllipsis = True
        Me.Label16.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label16.Location = New System.Drawing.Point(10, 186)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(69, 13)
        Me.Label16.TabIndex = 837
        Me.Label16.Tag = "2"
        Me.Label16.Text = "Settore XX"
        '
        'HScrollBar7
        '
        Me.HScrollBar7.Location = New System.Drawing.Point(130, 161)
        Me.HScrollBar7.Maximum = 254
        Me.HScrollBar7.Name = "HScrollBar7"
        Me.HScrollBar7.Size = New System.Drawing.Size(58, 21)
        Me.HScrollBar7.TabIndex = 836
        '
        'Label14
        '
        Me.Label14.AutoEllipsis = True
        Me.Label14.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label14.Location = New System.Drawing.Point(10, 165)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(69, 13)
        Me.Label14.TabIndex = 834
        Me.Label14.Tag = "2"
        Me.Label14.Text = "Settore XX"
        '
        'HScrollBar6
        '
        Me.HScrollBar6.Location = New System.Drawing.Point(130, 140)
        Me.HScrollBar6.Maximum = 254
        Me.HScrollBar6.Name = "HScrollBar6"
        Me.HScrollBar6.Size = New System.Drawing.Size(58, 21)
        Me.HScrollBar6.TabIndex = 833
        '
        'Label12
        '
        Me.Label12.AutoEllipsis = True
        Me.Label12.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label12.Location = New System.Drawing.Point(10, 144)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(69, 13)
        Me.Label12.TabIndex = 831
        Me.Label12.Tag = "2"
        Me.Label12.Text = "Settore XX"
        '
        'HScrollBar5
        '
        Me.HScrollBar5.Location = New System.Drawing.Point(130, 119)
        Me.HScrollBar5.Maximum = 254
        Me.HScrollBar5.Name = "HScrollBar5"
        Me.HScrollBar5.Size = New System.Drawing.Size(58, 21)
        Me.HScrollBar5.TabIndex = 830
        '
        'Label10
        '
        Me.Label10.AutoEllipsis = True
        Me.Label10.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label10.Location = New System.Drawing.Point(10, 123)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(69, 13)
        Me.Label10.TabIndex = 828
        Me.Label10.Tag = "2"
        Me.Label10.Text = "Settore XX"
        '
        'HScrollBar4
        '
        Me.HScrollBar4.Location = New System.Drawing.Point(130, 98)
        Me.HScrollBar4.Maximum = 254
        Me.HScrollBar4.Name = "HScrollBar4"
        Me.HScrollBar4.Size = New System.Drawing.Size(58, 21)
        Me.HScrollBar4.TabIndex = 827
        '
        'Label8
        '
        Me.Label8.AutoEllipsis = True
        Me.Label8.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label8.Location = New System.Drawing.Point(10, 102)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(69, 13)
        Me.Label8.TabIndex = 825
        Me.Label8.Tag = "2"
        Me.Label8.Text = "Settore XX"
        '
        'HScrollBar3
        '
        Me.HScrollBar3.Location = New System.Drawing.Point(130, 77)
        Me.HScrollBar3.Maximum = 254
        Me.HScrollBar3.Name = "HScrollBar3"
        Me.HScrollBar3.Size = New System.Drawing.Size(58, 21)
        Me.HScrollBar3.TabIndex = 824
        '
        'Label6
        '
        Me.Label6.AutoEllipsis = True
        Me.Label6.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label6.Location = New System.Drawing.Point(10, 81)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(69, 13)
        Me.Label6.TabIndex = 822
        Me.Label6.Tag = "2"
        Me.Label6.Text = "Settore XX"
        '
        'HScrollBar2
        '
        Me.HScrollBar2.Location = New System.Drawing.Point(130, 56)
        Me.HScrollBar2.Maximum = 254
        Me.HScrollBar2.Name = "HScrollBar2"
        Me.HScrollBar2.Size = New System.Drawing.Size(58, 21)
        Me.HScrollBar2.TabIndex = 821
        '
        'Label4
        '
        Me.Label4.AutoEllipsis = True
        Me.Label4.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label4.Location = New System.Drawing.Point(10, 60)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(69, 13)
        Me.Label4.TabIndex = 819
        Me.Label4.Tag = "2"
        Me.Label4.Text = "Settore XX"
        '
        'HScrollBar1
        '
        Me.HScrollBar1.Location = New System.Drawing.Point(130, 35)
        Me.HScrollBar1.Maximum = 254
        Me.HScrollBar1.Name = "HScrollBar1"
        Me.HScrollBar1.Size = New System.Drawing.Size(58, 21)
        Me.HScrollBar1.TabIndex = 818
        '
        'Label2
        '
        Me.Label2.AutoEllipsis = True
        Me.Label2.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label2.Location = New System.Drawing.Point(10, 39)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(69, 13)
        Me.Label2.TabIndex = 816
        Me.Label2.Tag = "2"
        Me.Label2.Text = "Settore XX"
        '
        'HScrollBar0
        '
        Me.HScrollBar0.Location = New System.Drawing.Point(130, 14)
        Me.HScrollBar0.Maximum = 254
        Me.HScrollBar0.Name = "HScrollBar0"
        Me.HScrollBar0.Size = New System.Drawing.Size(58, 21)
        Me.HScrollBar0.TabIndex = 815
        '
        'Label1_1
        '
        Me.Label1_1.AutoEllipsis = True
        Me.Label1_1.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_1.Location = New System.Drawing.Point(10, 18)
        Me.Label1_1.Name = "Label1_1"
        Me.Label1_1.Size = New System.Drawing.Size(73, 13)
        Me.Label1_1.TabIndex = 813
        Me.Label1_1.Tag = "2"
        Me.Label1_1.Text = "Settore XX"
        '
        'Slabel0
        '
        Me.Slabel0.BackColor = System.Drawing.Color.Red
        Me.Slabel0.Location = New System.Drawing.Point(58, 478)
        Me.Slabel0.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Slabel0.Name = "Slabel0"
        Me.Slabel0.Size = New System.Drawing.Size(23, 5)
        Me.Slabel0.TabIndex = 202
        Me.Slabel0.Visible = False
        '
        'Slabel1
        '
        Me.Slabel1.BackColor = System.Drawing.Color.Red
        Me.Slabel1.Location = New System.Drawing.Point(23, 478)
        Me.Slabel1.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Slabel1.Name = "Slabel1"
        Me.Slabel1.Size = New System.Drawing.Size(23, 5)
        Me.Slabel1.TabIndex = 203
        Me.Slabel1.Visible = False
        '
        'Timer1
        '
        Me.Timer1.Interval = 50
        '
        'FrmItemNumberSpirali
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(790, 487)
        Me.Controls.Add(Me.Slabel0)
        Me.Controls.Add(Me.Slabel1)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "FrmItemNumberSpirali"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = "1"
        Me.Text = "Item Number - Spirali"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
