<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmGratisSpirali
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
    'Non modificarla con l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmGratisSpirali))
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label122 = New System.Windows.Forms.Label
        Me.Label124 = New System.Windows.Forms.Label
        Me.Label126 = New System.Windows.Forms.Label
        Me.Label128 = New System.Windows.Forms.Label
        Me.Label130 = New System.Windows.Forms.Label
        Me.Label132 = New System.Windows.Forms.Label
        Me.Label134 = New System.Windows.Forms.Label
        Me.Label136 = New System.Windows.Forms.Label
        Me.Label138 = New System.Windows.Forms.Label
        Me.Label140 = New System.Windows.Forms.Label
        Me.Label82 = New System.Windows.Forms.Label
        Me.Label84 = New System.Windows.Forms.Label
        Me.Label86 = New System.Windows.Forms.Label
        Me.Label88 = New System.Windows.Forms.Label
        Me.Label90 = New System.Windows.Forms.Label
        Me.Label92 = New System.Windows.Forms.Label
        Me.Label94 = New System.Windows.Forms.Label
        Me.Label96 = New System.Windows.Forms.Label
        Me.Label98 = New System.Windows.Forms.Label
        Me.Label100 = New System.Windows.Forms.Label
        Me.Label102 = New System.Windows.Forms.Label
        Me.Label104 = New System.Windows.Forms.Label
        Me.Label106 = New System.Windows.Forms.Label
        Me.Label108 = New System.Windows.Forms.Label
        Me.Label110 = New System.Windows.Forms.Label
        Me.Label112 = New System.Windows.Forms.Label
        Me.Label114 = New System.Windows.Forms.Label
        Me.Label116 = New System.Windows.Forms.Label
        Me.Label118 = New System.Windows.Forms.Label
        Me.Label120 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.Label62 = New System.Windows.Forms.Label
        Me.Label64 = New System.Windows.Forms.Label
        Me.Label66 = New System.Windows.Forms.Label
        Me.Label68 = New System.Windows.Forms.Label
        Me.Label70 = New System.Windows.Forms.Label
        Me.Label72 = New System.Windows.Forms.Label
        Me.Label74 = New System.Windows.Forms.Label
        Me.Label76 = New System.Windows.Forms.Label
        Me.Label78 = New System.Windows.Forms.Label
        Me.Label80 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.TextBox69 = New System.Windows.Forms.TextBox
        Me.TextBox68 = New System.Windows.Forms.TextBox
        Me.TextBox67 = New System.Windows.Forms.TextBox
        Me.TextBox66 = New System.Windows.Forms.TextBox
        Me.TextBox65 = New System.Windows.Forms.TextBox
        Me.TextBox64 = New System.Windows.Forms.TextBox
        Me.TextBox63 = New System.Windows.Forms.TextBox
        Me.TextBox62 = New System.Windows.Forms.TextBox
        Me.TextBox61 = New System.Windows.Forms.TextBox
        Me.TextBox60 = New System.Windows.Forms.TextBox
        Me.TextBox59 = New System.Windows.Forms.TextBox
        Me.TextBox58 = New System.Windows.Forms.TextBox
        Me.TextBox57 = New System.Windows.Forms.TextBox
        Me.TextBox56 = New System.Windows.Forms.TextBox
        Me.TextBox55 = New System.Windows.Forms.TextBox
        Me.TextBox54 = New System.Windows.Forms.TextBox
        Me.TextBox53 = New System.Windows.Forms.TextBox
        Me.TextBox52 = New System.Windows.Forms.TextBox
        Me.TextBox51 = New System.Windows.Forms.TextBox
        Me.TextBox50 = New System.Windows.Forms.TextBox
        Me.TextBox49 = New System.Windows.Forms.TextBox
        Me.TextBox48 = New System.Windows.Forms.TextBox
        Me.TextBox47 = New System.Windows.Forms.TextBox
        Me.TextBox46 = New System.Windows.Forms.TextBox
        Me.TextBox45 = New System.Windows.Forms.TextBox
        Me.TextBox44 = New System.Windows.Forms.TextBox
        Me.TextBox43 = New System.Windows.Forms.TextBox
        Me.TextBox42 = New System.Windows.Forms.TextBox
        Me.TextBox41 = New System.Windows.Forms.TextBox
        Me.TextBox40 = New System.Windows.Forms.TextBox
        Me.TextBox39 = New System.Windows.Forms.TextBox
        Me.TextBox38 = New System.Windows.Forms.TextBox
        Me.TextBox37 = New System.Windows.Forms.TextBox
        Me.TextBox36 = New System.Windows.Forms.TextBox
        Me.TextBox35 = New System.Windows.Forms.TextBox
        Me.TextBox34 = New System.Windows.Forms.TextBox
        Me.TextBox33 = New System.Windows.Forms.TextBox
        Me.TextBox32 = New System.Windows.Forms.TextBox
        Me.TextBox31 = New System.Windows.Forms.TextBox
        Me.TextBox30 = New System.Windows.Forms.TextBox
        Me.TextBox29 = New System.Windows.Forms.TextBox
        Me.TextBox28 = New System.Windows.Forms.TextBox
        Me.TextBox27 = New System.Windows.Forms.TextBox
        Me.TextBox26 = New System.Windows.Forms.TextBox
        Me.TextBox25 = New System.Windows.Forms.TextBox
        Me.TextBox24 = New System.Windows.Forms.TextBox
        Me.TextBox23 = New System.Windows.Forms.TextBox
        Me.TextBox22 = New System.Windows.Forms.TextBox
        Me.TextBox21 = New System.Windows.Forms.TextBox
        Me.TextBox20 = New System.Windows.Forms.TextBox
        Me.TextBox19 = New System.Windows.Forms.TextBox
        Me.TextBox18 = New System.Windows.Forms.TextBox
        Me.TextBox17 = New System.Windows.Forms.TextBox
        Me.TextBox16 = New System.Windows.Forms.TextBox
        Me.TextBox15 = New System.Windows.Forms.TextBox
        Me.TextBox14 = New System.Windows.Forms.TextBox
        Me.TextBox13 = New System.Windows.Forms.TextBox
        Me.TextBox12 = New System.Windows.Forms.TextBox
        Me.TextBox11 = New System.Windows.Forms.TextBox
        Me.TextBox10 = New System.Windows.Forms.TextBox
        Me.TextBox9 = New System.Windows.Forms.TextBox
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.TextBox0 = New System.Windows.Forms.TextBox
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label121 = New System.Windows.Forms.Label
        Me.Label123 = New System.Windows.Forms.Label
        Me.Label125 = New System.Windows.Forms.Label
        Me.Label127 = New System.Windows.Forms.Label
        Me.Label129 = New System.Windows.Forms.Label
        Me.Label131 = New System.Windows.Forms.Label
        Me.Label133 = New System.Windows.Forms.Label
        Me.Label135 = New System.Windows.Forms.Label
        Me.Label137 = New System.Windows.Forms.Label
        Me.Label139 = New System.Windows.Forms.Label
        Me.Label81 = New System.Windows.Forms.Label
        Me.Label83 = New System.Windows.Forms.Label
        Me.Label85 = New System.Windows.Forms.Label
        Me.Label87 = New System.Windows.Forms.Label
        Me.Label89 = New System.Windows.Forms.Label
        Me.Label91 = New System.Windows.Forms.Label
        Me.Label93 = New System.Windows.Forms.Label
        Me.Label95 = New System.Windows.Forms.Label
        Me.Label97 = New System.Windows.Forms.Label
        Me.Label99 = New System.Windows.Forms.Label
        Me.Label101 = New System.Windows.Forms.Label
        Me.Label103 = New System.Windows.Forms.Label
        Me.Label105 = New System.Windows.Forms.Label
        Me.Label107 = New System.Windows.Forms.Label
        Me.Label109 = New System.Windows.Forms.Label
        Me.Label111 = New System.Windows.Forms.Label
        Me.Label113 = New System.Windows.Forms.Label
        Me.Label115 = New System.Windows.Forms.Label
        Me.Label117 = New System.Windows.Forms.Label
        Me.Label119 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label59 = New System.Windows.Forms.Label
        Me.Label61 = New System.Windows.Forms.Label
        Me.Label63 = New System.Windows.Forms.Label
        Me.Label65 = New System.Windows.Forms.Label
        Me.Label67 = New System.Windows.Forms.Label
        Me.Label69 = New System.Windows.Forms.Label
        Me.Label71 = New System.Windows.Forms.Label
        Me.Label73 = New System.Windows.Forms.Label
        Me.Label75 = New System.Windows.Forms.Label
        Me.Label77 = New System.Windows.Forms.Label
        Me.Label79 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.TextBox70 = New System.Windows.Forms.TextBox
        Me.TextBox71 = New System.Windows.Forms.TextBox
        Me.TextBox72 = New System.Windows.Forms.TextBox
        Me.TextBox73 = New System.Windows.Forms.TextBox
        Me.TextBox74 = New System.Windows.Forms.TextBox
        Me.TextBox75 = New System.Windows.Forms.TextBox
        Me.TextBox76 = New System.Windows.Forms.TextBox
        Me.TextBox77 = New System.Windows.Forms.TextBox
        Me.TextBox78 = New System.Windows.Forms.TextBox
        Me.TextBox79 = New System.Windows.Forms.TextBox
        Me.TextBox80 = New System.Windows.Forms.TextBox
        Me.TextBox81 = New System.Windows.Forms.TextBox
        Me.TextBox82 = New System.Windows.Forms.TextBox
        Me.TextBox83 = New System.Windows.Forms.TextBox
        Me.TextBox84 = New System.Windows.Forms.TextBox
        Me.TextBox85 = New System.Windows.Forms.TextBox
        Me.TextBox86 = New System.Windows.Forms.TextBox
        Me.TextBox87 = New System.Windows.Forms.TextBox
        Me.TextBox88 = New System.Windows.Forms.TextBox
        Me.TextBox89 = New System.Windows.Forms.TextBox
        Me.TextBox90 = New System.Windows.Forms.TextBox
        Me.TextBox91 = New System.Windows.Forms.TextBox
        Me.TextBox92 = New System.Windows.Forms.TextBox
        Me.TextBox93 = New System.Windows.Forms.TextBox
        Me.TextBox94 = New System.Windows.Forms.TextBox
        Me.TextBox95 = New System.Windows.Forms.TextBox
        Me.TextBox96 = New System.Windows.Forms.TextBox
        Me.TextBox97 = New System.Windows.Forms.TextBox
        Me.TextBox98 = New System.Windows.Forms.TextBox
        Me.TextBox99 = New System.Windows.Forms.TextBox
        Me.TextBox100 = New System.Windows.Forms.TextBox
        Me.TextBox101 = New System.Windows.Forms.TextBox
        Me.TextBox102 = New System.Windows.Forms.TextBox
        Me.TextBox103 = New System.Windows.Forms.TextBox
        Me.TextBox104 = New System.Windows.Forms.TextBox
        Me.TextBox105 = New System.Windows.Forms.TextBox
        Me.TextBox106 = New System.Windows.Forms.TextBox
        Me.TextBox107 = New System.Windows.Forms.TextBox
        Me.TextBox108 = New System.Windows.Forms.TextBox
        Me.TextBox109 = New System.Windows.Forms.TextBox
        Me.TextBox110 = New System.Windows.Forms.TextBox
        Me.TextBox111 = New System.Windows.Forms.TextBox
        Me.TextBox112 = New System.Windows.Forms.TextBox
        Me.TextBox113 = New System.Windows.Forms.TextBox
        Me.TextBox114 = New System.Windows.Forms.TextBox
        Me.TextBox115 = New System.Windows.Forms.TextBox
        Me.TextBox116 = New System.Windows.Forms.TextBox
        Me.TextBox117 = New System.Windows.Forms.TextBox
        Me.TextBox118 = New System.Windows.Forms.TextBox
        Me.TextBox119 = New System.Windows.Forms.TextBox
        Me.TextBox120 = New System.Windows.Forms.TextBox
        Me.TextBox121 = New System.Windows.Forms.TextBox
        Me.TextBox122 = New System.Windows.Forms.TextBox
        Me.TextBox123 = New System.Windows.Forms.TextBox
        Me.TextBox124 = New System.Windows.Forms.TextBox
        Me.TextBox125 = New System.Windows.Forms.TextBox
        Me.TextBox126 = New System.Windows.Forms.TextBox
        Me.TextBox127 = New System.Windows.Forms.TextBox
        Me.TextBox128 = New System.Windows.Forms.TextBox
        Me.TextBox129 = New System.Windows.Forms.TextBox
        Me.TextBox130 = New System.Windows.Forms.TextBox
        Me.TextBox131 = New System.Windows.Forms.TextBox
        Me.TextBox132 = New System.Windows.Forms.TextBox
        Me.TextBox133 = New System.Windows.Forms.TextBox
        Me.TextBox134 = New System.Windows.Forms.TextBox
        Me.TextBox135 = New System.Windows.Forms.TextBox
        Me.TextBox136 = New System.Windows.Forms.TextBox
        Me.TextBox137 = New System.Windows.Forms.TextBox
        Me.TextBox138 = New System.Windows.Forms.TextBox
        Me.TextBox139 = New System.Windows.Forms.TextBox
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Slabel0 = New System.Windows.Forms.Label
        Me.Slabel1 = New System.Windows.Forms.Label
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
        Me.TabControl1.Location = New System.Drawing.Point(11, 7)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(616, 506)
        Me.TabControl1.TabIndex = 2
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(608, 480)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Tag = "2"
        Me.TabPage1.Text = "Non Azzerabili"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label122)
        Me.GroupBox1.Controls.Add(Me.Label124)
        Me.GroupBox1.Controls.Add(Me.Label126)
        Me.GroupBox1.Controls.Add(Me.Label128)
        Me.GroupBox1.Controls.Add(Me.Label130)
        Me.GroupBox1.Controls.Add(Me.Label132)
        Me.GroupBox1.Controls.Add(Me.Label134)
        Me.GroupBox1.Controls.Add(Me.Label136)
        Me.GroupBox1.Controls.Add(Me.Label138)
        Me.GroupBox1.Controls.Add(Me.Label140)
        Me.GroupBox1.Controls.Add(Me.Label82)
        Me.GroupBox1.Controls.Add(Me.Label84)
        Me.GroupBox1.Controls.Add(Me.Label86)
        Me.GroupBox1.Controls.Add(Me.Label88)
        Me.GroupBox1.Controls.Add(Me.Label90)
        Me.GroupBox1.Controls.Add(Me.Label92)
        Me.GroupBox1.Controls.Add(Me.Label94)
        Me.GroupBox1.Controls.Add(Me.Label96)
        Me.GroupBox1.Controls.Add(Me.Label98)
        Me.GroupBox1.Controls.Add(Me.Label100)
        Me.GroupBox1.Controls.Add(Me.Label102)
        Me.GroupBox1.Controls.Add(Me.Label104)
        Me.GroupBox1.Controls.Add(Me.Label106)
        Me.GroupBox1.Controls.Add(Me.Label108)
        Me.GroupBox1.Controls.Add(Me.Label110)
        Me.GroupBox1.Controls.Add(Me.Label112)
        Me.GroupBox1.Controls.Add(Me.Label114)
        Me.GroupBox1.Controls.Add(Me.Label116)
        Me.GroupBox1.Controls.Add(Me.Label118)
        Me.GroupBox1.Controls.Add(Me.Label120)
        Me.GroupBox1.Controls.Add(Me.Label42)
        Me.GroupBox1.Controls.Add(Me.Label44)
        Me.GroupBox1.Controls.Add(Me.Label46)
        Me.GroupBox1.Controls.Add(Me.Label48)
        Me.GroupBox1.Controls.Add(Me.Label50)
        Me.GroupBox1.Controls.Add(Me.Label52)
        Me.GroupBox1.Controls.Add(Me.Label54)
        Me.GroupBox1.Controls.Add(Me.Label56)
        Me.GroupBox1.Controls.Add(Me.Label58)
        Me.GroupBox1.Controls.Add(Me.Label60)
        Me.GroupBox1.Controls.Add(Me.Label62)
        Me.GroupBox1.Controls.Add(Me.Label64)
        Me.GroupBox1.Controls.Add(Me.Label66)
        Me.GroupBox1.Controls.Add(Me.Label68)
        Me.GroupBox1.Controls.Add(Me.Label70)
        Me.GroupBox1.Controls.Add(Me.Label72)
        Me.GroupBox1.Controls.Add(Me.Label74)
        Me.GroupBox1.Controls.Add(Me.Label76)
        Me.GroupBox1.Controls.Add(Me.Label78)
        Me.GroupBox1.Controls.Add(Me.Label80)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label18)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label20)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label22)
        Me.GroupBox1.Controls.Add(Me.Label32)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.Label30)
        Me.GroupBox1.Controls.Add(Me.Label24)
        Me.GroupBox1.Controls.Add(Me.Label28)
        Me.GroupBox1.Controls.Add(Me.Label26)
        Me.GroupBox1.Controls.Add(Me.Label34)
        Me.GroupBox1.Controls.Add(Me.Label36)
        Me.GroupBox1.Controls.Add(Me.Label38)
        Me.GroupBox1.Controls.Add(Me.Label40)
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
        Me.GroupBox1.Location = New System.Drawing.Point(12, 9)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(585, 462)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        '
        'Label122
        '
        Me.Label122.AutoEllipsis = True
        Me.Label122.Location = New System.Drawing.Point(433, 299)
        Me.Label122.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(77, 13)
        Me.Label122.TabIndex = 1161
        Me.Label122.Tag = "4"
        Me.Label122.Text = "Settore"
        Me.Label122.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label124
        '
        Me.Label124.AutoEllipsis = True
        Me.Label124.Location = New System.Drawing.Point(433, 278)
        Me.Label124.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(77, 13)
        Me.Label124.TabIndex = 1160
        Me.Label124.Tag = "4"
        Me.Label124.Text = "Settore"
        Me.Label124.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label126
        '
        Me.Label126.AutoEllipsis = True
        Me.Label126.Location = New System.Drawing.Point(433, 257)
        Me.Label126.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(77, 13)
        Me.Label126.TabIndex = 1159
        Me.Label126.Tag = "4"
        Me.Label126.Text = "Settore"
        Me.Label126.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label128
        '
        Me.Label128.AutoEllipsis = True
        Me.Label128.Location = New System.Drawing.Point(433, 236)
        Me.Label128.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(77, 13)
        Me.Label128.TabIndex = 1158
        Me.Label128.Tag = "4"
        Me.Label128.Text = "Settore"
        Me.Label128.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label130
        '
        Me.Label130.AutoEllipsis = True
        Me.Label130.Location = New System.Drawing.Point(433, 215)
        Me.Label130.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(77, 13)
        Me.Label130.TabIndex = 1157
        Me.Label130.Tag = "4"
        Me.Label130.Text = "Settore"
        Me.Label130.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label132
        '
        Me.Label132.AutoEllipsis = True
        Me.Label132.Location = New System.Drawing.Point(433, 194)
        Me.Label132.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(77, 13)
        Me.Label132.TabIndex = 1156
        Me.Label132.Tag = "4"
        Me.Label132.Text = "Settore"
        Me.Label132.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label134
        '
        Me.Label134.AutoEllipsis = True
        Me.Label134.Location = New System.Drawing.Point(433, 173)
        Me.Label134.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(77, 13)
        Me.Label134.TabIndex = 1155
        Me.Label134.Tag = "4"
        Me.Label134.Text = "Settore"
        Me.Label134.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label136
        '
        Me.Label136.AutoEllipsis = True
        Me.Label136.Location = New System.Drawing.Point(433, 152)
        Me.Label136.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(77, 13)
        Me.Label136.TabIndex = 1154
        Me.Label136.Tag = "4"
        Me.Label136.Text = "Settore"
        Me.Label136.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label138
        '
        Me.Label138.AutoEllipsis = True
        Me.Label138.Location = New System.Drawing.Point(433, 131)
        Me.Label138.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(77, 13)
        Me.Label138.TabIndex = 1153
        Me.Label138.Tag = "4"
        Me.Label138.Text = "Settore"
        Me.Label138.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label140
        '
        Me.Label140.AutoEllipsis = True
        Me.Label140.Location = New System.Drawing.Point(433, 320)
        Me.Label140.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(77, 13)
        Me.Label140.TabIndex = 1162
        Me.Label140.Tag = "4"
        Me.Label140.Text = "Settore"
        Me.Label140.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label82
        '
        Me.Label82.AutoEllipsis = True
        Me.Label82.Location = New System.Drawing.Point(291, 412)
        Me.Label82.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(77, 13)
        Me.Label82.TabIndex = 1151
        Me.Label82.Tag = "4"
        Me.Label82.Text = "Settore"
        Me.Label82.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label84
        '
        Me.Label84.AutoEllipsis = True
        Me.Label84.Location = New System.Drawing.Point(291, 391)
        Me.Label84.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(77, 13)
        Me.Label84.TabIndex = 1150
        Me.Label84.Tag = "4"
        Me.Label84.Text = "Settore"
        Me.Label84.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label86
        '
        Me.Label86.AutoEllipsis = True
        Me.Label86.Location = New System.Drawing.Point(291, 370)
        Me.Label86.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(77, 13)
        Me.Label86.TabIndex = 1149
        Me.Label86.Tag = "4"
        Me.Label86.Text = "Settore"
        Me.Label86.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label88
        '
        Me.Label88.AutoEllipsis = True
        Me.Label88.Location = New System.Drawing.Point(291, 349)
        Me.Label88.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(77, 13)
        Me.Label88.TabIndex = 1148
        Me.Label88.Tag = "4"
        Me.Label88.Text = "Settore"
        Me.Label88.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label90
        '
        Me.Label90.AutoEllipsis = True
        Me.Label90.Location = New System.Drawing.Point(291, 328)
        Me.Label90.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(77, 13)
        Me.Label90.TabIndex = 1147
        Me.Label90.Tag = "4"
        Me.Label90.Text = "Settore"
        Me.Label90.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label92
        '
        Me.Label92.AutoEllipsis = True
        Me.Label92.Location = New System.Drawing.Point(291, 307)
        Me.Label92.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(77, 13)
        Me.Label92.TabIndex = 1146
        Me.Label92.Tag = "4"
        Me.Label92.Text = "Settore"
        Me.Label92.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label94
        '
        Me.Label94.AutoEllipsis = True
        Me.Label94.Location = New System.Drawing.Point(291, 286)
        Me.Label94.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(77, 13)
        Me.Label94.TabIndex = 1145
        Me.Label94.Tag = "4"
        Me.Label94.Text = "Settore"
        Me.Label94.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label96
        '
        Me.Label96.AutoEllipsis = True
        Me.Label96.Location = New System.Drawing.Point(291, 265)
        Me.Label96.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(77, 13)
        Me.Label96.TabIndex = 1144
        Me.Label96.Tag = "4"
        Me.Label96.Text = "Settore"
        Me.Label96.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label98
        '
        Me.Label98.AutoEllipsis = True
        Me.Label98.Location = New System.Drawing.Point(291, 244)
        Me.Label98.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(77, 13)
        Me.Label98.TabIndex = 1143
        Me.Label98.Tag = "4"
        Me.Label98.Text = "Settore"
        Me.Label98.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label100
        '
        Me.Label100.AutoEllipsis = True
        Me.Label100.Location = New System.Drawing.Point(291, 433)
        Me.Label100.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(77, 13)
        Me.Label100.TabIndex = 1152
        Me.Label100.Tag = "4"
        Me.Label100.Text = "Settore"
        Me.Label100.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label102
        '
        Me.Label102.AutoEllipsis = True
        Me.Label102.Location = New System.Drawing.Point(291, 187)
        Me.Label102.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(77, 13)
        Me.Label102.TabIndex = 1141
        Me.Label102.Tag = "4"
        Me.Label102.Text = "Settore"
        Me.Label102.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label104
        '
        Me.Label104.AutoEllipsis = True
        Me.Label104.Location = New System.Drawing.Point(291, 166)
        Me.Label104.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(77, 13)
        Me.Label104.TabIndex = 1140
        Me.Label104.Tag = "4"
        Me.Label104.Text = "Settore"
        Me.Label104.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label106
        '
        Me.Label106.AutoEllipsis = True
        Me.Label106.Location = New System.Drawing.Point(291, 145)
        Me.Label106.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(77, 13)
        Me.Label106.TabIndex = 1139
        Me.Label106.Tag = "4"
        Me.Label106.Text = "Settore"
        Me.Label106.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label108
        '
        Me.Label108.AutoEllipsis = True
        Me.Label108.Location = New System.Drawing.Point(291, 124)
        Me.Label108.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(77, 13)
        Me.Label108.TabIndex = 1138
        Me.Label108.Tag = "4"
        Me.Label108.Text = "Settore"
        Me.Label108.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label110
        '
        Me.Label110.AutoEllipsis = True
        Me.Label110.Location = New System.Drawing.Point(291, 103)
        Me.Label110.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(77, 13)
        Me.Label110.TabIndex = 1137
        Me.Label110.Tag = "4"
        Me.Label110.Text = "Settore"
        Me.Label110.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label112
        '
        Me.Label112.AutoEllipsis = True
        Me.Label112.Location = New System.Drawing.Point(291, 82)
        Me.Label112.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(77, 13)
        Me.Label112.TabIndex = 1136
        Me.Label112.Tag = "4"
        Me.Label112.Text = "Settore"
        Me.Label112.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label114
        '
        Me.Label114.AutoEllipsis = True
        Me.Label114.Location = New System.Drawing.Point(291, 61)
        Me.Label114.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(77, 13)
        Me.Label114.TabIndex = 1135
        Me.Label114.Tag = "4"
        Me.Label114.Text = "Settore"
        Me.Label114.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label116
        '
        Me.Label116.AutoEllipsis = True
        Me.Label116.Location = New System.Drawing.Point(291, 40)
        Me.Label116.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(77, 13)
        Me.Label116.TabIndex = 1134
        Me.Label116.Tag = "4"
        Me.Label116.Text = "Settore"
        Me.Label116.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label118
        '
        Me.Label118.AutoEllipsis = True
        Me.Label118.Location = New System.Drawing.Point(291, 19)
        Me.Label118.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(77, 13)
        Me.Label118.TabIndex = 1133
        Me.Label118.Tag = "4"
        Me.Label118.Text = "Settore"
        Me.Label118.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label120
        '
        Me.Label120.AutoEllipsis = True
        Me.Label120.Location = New System.Drawing.Point(291, 208)
        Me.Label120.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(77, 13)
        Me.Label120.TabIndex = 1142
        Me.Label120.Tag = "4"
        Me.Label120.Text = "Settore"
        Me.Label120.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label42
        '
        Me.Label42.AutoEllipsis = True
        Me.Label42.Location = New System.Drawing.Point(149, 208)
        Me.Label42.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(77, 13)
        Me.Label42.TabIndex = 1122
        Me.Label42.Tag = "4"
        Me.Label42.Text = "Settore"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label44
        '
        Me.Label44.AutoEllipsis = True
        Me.Label44.Location = New System.Drawing.Point(149, 19)
        Me.Label44.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(77, 13)
        Me.Label44.TabIndex = 1113
        Me.Label44.Tag = "4"
        Me.Label44.Text = "Settore"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label46
        '
        Me.Label46.AutoEllipsis = True
        Me.Label46.Location = New System.Drawing.Point(149, 40)
        Me.Label46.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(77, 13)
        Me.Label46.TabIndex = 1114
        Me.Label46.Tag = "4"
        Me.Label46.Text = "Settore"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label48
        '
        Me.Label48.AutoEllipsis = True
        Me.Label48.Location = New System.Drawing.Point(149, 61)
        Me.Label48.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(77, 13)
        Me.Label48.TabIndex = 1115
        Me.Label48.Tag = "4"
        Me.Label48.Text = "Settore"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label50
        '
        Me.Label50.AutoEllipsis = True
        Me.Label50.Location = New System.Drawing.Point(149, 82)
        Me.Label50.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(77, 13)
        Me.Label50.TabIndex = 1116
        Me.Label50.Tag = "4"
        Me.Label50.Text = "Settore"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label52
        '
        Me.Label52.AutoEllipsis = True
        Me.Label52.Location = New System.Drawing.Point(149, 103)
        Me.Label52.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(77, 13)
        Me.Label52.TabIndex = 1117
        Me.Label52.Tag = "4"
        Me.Label52.Text = "Settore"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label54
        '
        Me.Label54.AutoEllipsis = True
        Me.Label54.Location = New System.Drawing.Point(149, 124)
        Me.Label54.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(77, 13)
        Me.Label54.TabIndex = 1118
        Me.Label54.Tag = "4"
        Me.Label54.Text = "Settore"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label56
        '
        Me.Label56.AutoEllipsis = True
        Me.Label56.Location = New System.Drawing.Point(149, 145)
        Me.Label56.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(77, 13)
        Me.Label56.TabIndex = 1119
        Me.Label56.Tag = "4"
        Me.Label56.Text = "Settore"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label58
        '
        Me.Label58.AutoEllipsis = True
        Me.Label58.Location = New System.Drawing.Point(149, 166)
        Me.Label58.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(77, 13)
        Me.Label58.TabIndex = 1120
        Me.Label58.Tag = "4"
        Me.Label58.Text = "Settore"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label60
        '
        Me.Label60.AutoEllipsis = True
        Me.Label60.Location = New System.Drawing.Point(149, 187)
        Me.Label60.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(77, 13)
        Me.Label60.TabIndex = 1121
        Me.Label60.Tag = "4"
        Me.Label60.Text = "Settore"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label62
        '
        Me.Label62.AutoEllipsis = True
        Me.Label62.Location = New System.Drawing.Point(149, 412)
        Me.Label62.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(77, 13)
        Me.Label62.TabIndex = 1131
        Me.Label62.Tag = "4"
        Me.Label62.Text = "Settore"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label64
        '
        Me.Label64.AutoEllipsis = True
        Me.Label64.Location = New System.Drawing.Point(149, 391)
        Me.Label64.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(77, 13)
        Me.Label64.TabIndex = 1130
        Me.Label64.Tag = "4"
        Me.Label64.Text = "Settore"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label66
        '
        Me.Label66.AutoEllipsis = True
        Me.Label66.Location = New System.Drawing.Point(149, 370)
        Me.Label66.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(77, 13)
        Me.Label66.TabIndex = 1129
        Me.Label66.Tag = "4"
        Me.Label66.Text = "Settore"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label68
        '
        Me.Label68.AutoEllipsis = True
        Me.Label68.Location = New System.Drawing.Point(149, 349)
        Me.Label68.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(77, 13)
        Me.Label68.TabIndex = 1128
        Me.Label68.Tag = "4"
        Me.Label68.Text = "Settore"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label70
        '
        Me.Label70.AutoEllipsis = True
        Me.Label70.Location = New System.Drawing.Point(149, 328)
        Me.Label70.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(77, 13)
        Me.Label70.TabIndex = 1127
        Me.Label70.Tag = "4"
        Me.Label70.Text = "Settore"
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label72
        '
        Me.Label72.AutoEllipsis = True
        Me.Label72.Location = New System.Drawing.Point(149, 307)
        Me.Label72.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(77, 13)
        Me.Label72.TabIndex = 1126
        Me.Label72.Tag = "4"
        Me.Label72.Text = "Settore"
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label74
        '
        Me.Label74.AutoEllipsis = True
        Me.Label74.Location = New System.Drawing.Point(149, 286)
        Me.Label74.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(77, 13)
        Me.Label74.TabIndex = 1125
        Me.Label74.Tag = "4"
        Me.Label74.Text = "Settore"
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label76
        '
        Me.Label76.AutoEllipsis = True
        Me.Label76.Location = New System.Drawing.Point(149, 265)
        Me.Label76.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(77, 13)
        Me.Label76.TabIndex = 1124
        Me.Label76.Tag = "4"
        Me.Label76.Text = "Settore"
        Me.Label76.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label78
        '
        Me.Label78.AutoEllipsis = True
        Me.Label78.Location = New System.Drawing.Point(149, 244)
        Me.Label78.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(77, 13)
        Me.Label78.TabIndex = 1123
        Me.Label78.Tag = "4"
        Me.Label78.Text = "Settore"
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label80
        '
        Me.Label80.AutoEllipsis = True
        Me.Label80.Location = New System.Drawing.Point(149, 433)
        Me.Label80.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(77, 13)
        Me.Label80.TabIndex = 1132
        Me.Label80.Tag = "4"
        Me.Label80.Text = "Settore"
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.AutoEllipsis = True
        Me.Label14.Location = New System.Drawing.Point(7, 19)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(77, 13)
        Me.Label14.TabIndex = 1093
        Me.Label14.Tag = "4"
        Me.Label14.Text = "Settore"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.AutoEllipsis = True
        Me.Label2.Location = New System.Drawing.Point(7, 208)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(77, 13)
        Me.Label2.TabIndex = 1102
        Me.Label2.Tag = "4"
        Me.Label2.Text = "Settore"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.AutoEllipsis = True
        Me.Label4.Location = New System.Drawing.Point(7, 40)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(77, 13)
        Me.Label4.TabIndex = 1094
        Me.Label4.Tag = "4"
        Me.Label4.Text = "Settore"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Me.Label16.AutoEllipsis = True
        Me.Label16.Location = New System.Drawing.Point(7, 61)
        Me.Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(77, 13)
        Me.Label16.TabIndex = 1095
        Me.Label16.Tag = "4"
        Me.Label16.Text = "Settore"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.AutoEllipsis = True
        Me.Label6.Location = New System.Drawing.Point(7, 82)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(77, 13)
        Me.Label6.TabIndex = 1096
        Me.Label6.Tag = "4"
        Me.Label6.Text = "Settore"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label18
        '
        Me.Label18.AutoEllipsis = True
        Me.Label18.Location = New System.Drawing.Point(7, 103)
        Me.Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(77, 13)
        Me.Label18.TabIndex = 1097
        Me.Label18.Tag = "4"
        Me.Label18.Text = "Settore"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.AutoEllipsis = True
        Me.Label8.Location = New System.Drawing.Point(7, 124)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(77, 13)
        Me.Label8.TabIndex = 1098
        Me.Label8.Tag = "4"
        Me.Label8.Text = "Settore"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label20
        '
        Me.Label20.AutoEllipsis = True
        Me.Label20.Location = New System.Drawing.Point(7, 145)
        Me.Label20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(77, 13)
        Me.Label20.TabIndex = 1099
        Me.Label20.Tag = "4"
        Me.Label20.Text = "Settore"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.AutoEllipsis = True
        Me.Label10.Location = New System.Drawing.Point(7, 166)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(77, 13)
        Me.Label10.TabIndex = 1100
        Me.Label10.Tag = "4"
        Me.Label10.Text = "Settore"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label22
        '
        Me.Label22.AutoEllipsis = True
        Me.Label22.Location = New System.Drawing.Point(7, 187)
        Me.Label22.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(77, 13)
        Me.Label22.TabIndex = 1101
        Me.Label22.Tag = "4"
        Me.Label22.Text = "Settore"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label32
        '
        Me.Label32.AutoEllipsis = True
        Me.Label32.Location = New System.Drawing.Point(7, 433)
        Me.Label32.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(77, 13)
        Me.Label32.TabIndex = 1112
        Me.Label32.Tag = "4"
        Me.Label32.Text = "Settore"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.AutoEllipsis = True
        Me.Label12.Location = New System.Drawing.Point(7, 244)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(77, 13)
        Me.Label12.TabIndex = 1103
        Me.Label12.Tag = "4"
        Me.Label12.Text = "Settore"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label30
        '
        Me.Label30.AutoEllipsis = True
        Me.Label30.Location = New System.Drawing.Point(7, 265)
        Me.Label30.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(77, 13)
        Me.Label30.TabIndex = 1104
        Me.Label30.Tag = "4"
        Me.Label30.Text = "Settore"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label24
        '
        Me.Label24.AutoEllipsis = True
        Me.Label24.Location = New System.Drawing.Point(7, 286)
        Me.Label24.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(77, 13)
        Me.Label24.TabIndex = 1105
        Me.Label24.Tag = "4"
        Me.Label24.Text = "Settore"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label28
        '
        Me.Label28.AutoEllipsis = True
        Me.Label28.Location = New System.Drawing.Point(7, 307)
        Me.Label28.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(77, 13)
        Me.Label28.TabIndex = 1106
        Me.Label28.Tag = "4"
        Me.Label28.Text = "Settore"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label26
        '
        Me.Label26.AutoEllipsis = True
        Me.Label26.Location = New System.Drawing.Point(7, 328)
        Me.Label26.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(77, 13)
        Me.Label26.TabIndex = 1107
        Me.Label26.Tag = "4"
        Me.Label26.Text = "Settore"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label34
        '
        Me.Label34.AutoEllipsis = True
        Me.Label34.Location = New System.Drawing.Point(7, 349)
        Me.Label34.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(77, 13)
        Me.Label34.TabIndex = 1108
        Me.Label34.Tag = "4"
        Me.Label34.Text = "Settore"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label36
        '
        Me.Label36.AutoEllipsis = True
        Me.Label36.Location = New System.Drawing.Point(7, 370)
        Me.Label36.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(77, 13)
        Me.Label36.TabIndex = 1109
        Me.Label36.Tag = "4"
        Me.Label36.Text = "Settore"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label38
        '
        Me.Label38.AutoEllipsis = True
        Me.Label38.Location = New System.Drawing.Point(7, 391)
        Me.Label38.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(77, 13)
        Me.Label38.TabIndex = 1110
        Me.Label38.Tag = "4"
        Me.Label38.Text = "Settore"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label40
        '
        Me.Label40.AutoEllipsis = True
        Me.Label40.Location = New System.Drawing.Point(7, 412)
        Me.Label40.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(77, 13)
        Me.Label40.TabIndex = 1111
        Me.Label40.Tag = "4"
        Me.Label40.Text = "Settore"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox69
        '
        Me.TextBox69.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox69.Location = New System.Drawing.Point(511, 316)
        Me.TextBox69.Name = "TextBox69"
        Me.TextBox69.ReadOnly = True
        Me.TextBox69.Size = New System.Drawing.Size(61, 20)
        Me.TextBox69.TabIndex = 1092
        Me.TextBox69.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox68
        '
        Me.TextBox68.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox68.Location = New System.Drawing.Point(511, 295)
        Me.TextBox68.Name = "TextBox68"
        Me.TextBox68.ReadOnly = True
        Me.TextBox68.Size = New System.Drawing.Size(61, 20)
        Me.TextBox68.TabIndex = 1091
        Me.TextBox68.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox67
        '
        Me.TextBox67.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox67.Location = New System.Drawing.Point(511, 274)
        Me.TextBox67.Name = "TextBox67"
        Me.TextBox67.ReadOnly = True
        Me.TextBox67.Size = New System.Drawing.Size(61, 20)
        Me.TextBox67.TabIndex = 1090
        Me.TextBox67.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox66
        '
        Me.TextBox66.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox66.Location = New System.Drawing.Point(511, 253)
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.ReadOnly = True
        Me.TextBox66.Size = New System.Drawing.Size(61, 20)
        Me.TextBox66.TabIndex = 1089
        Me.TextBox66.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox65
        '
        Me.TextBox65.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox65.Location = New System.Drawing.Point(511, 232)
        Me.TextBox65.Name = "TextBox65"
        Me.TextBox65.ReadOnly = True
        Me.TextBox65.Size = New System.Drawing.Size(61, 20)
        Me.TextBox65.TabIndex = 1088
        Me.TextBox65.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox64
        '
        Me.TextBox64.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox64.Location = New System.Drawing.Point(511, 211)
        Me.TextBox64.Name = "TextBox64"
        Me.TextBox64.ReadOnly = True
        Me.TextBox64.Size = New System.Drawing.Size(61, 20)
        Me.TextBox64.TabIndex = 1087
        Me.TextBox64.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox63
        '
        Me.TextBox63.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox63.Location = New System.Drawing.Point(511, 190)
        Me.TextBox63.Name = "TextBox63"
        Me.TextBox63.ReadOnly = True
        Me.TextBox63.Size = New System.Drawing.Size(61, 20)
        Me.TextBox63.TabIndex = 1086
        Me.TextBox63.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox62
        '
        Me.TextBox62.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox62.Location = New System.Drawing.Point(511, 169)
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox62.ReadOnly = True
        Me.TextBox62.Size = New System.Drawing.Size(61, 20)
        Me.TextBox62.TabIndex = 1085
        Me.TextBox62.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox61
        '
        Me.TextBox61.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox61.Location = New System.Drawing.Point(511, 148)
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox61.ReadOnly = True
        Me.TextBox61.Size = New System.Drawing.Size(61, 20)
        Me.TextBox61.TabIndex = 1084
        Me.TextBox61.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox60
        '
        Me.TextBox60.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox60.Location = New System.Drawing.Point(511, 127)
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.ReadOnly = True
        Me.TextBox60.Size = New System.Drawing.Size(61, 20)
        Me.TextBox60.TabIndex = 1083
        Me.TextBox60.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox59
        '
        Me.TextBox59.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox59.Location = New System.Drawing.Point(369, 429)
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.ReadOnly = True
        Me.TextBox59.Size = New System.Drawing.Size(61, 20)
        Me.TextBox59.TabIndex = 1082
        Me.TextBox59.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox58
        '
        Me.TextBox58.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox58.Location = New System.Drawing.Point(369, 408)
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.ReadOnly = True
        Me.TextBox58.Size = New System.Drawing.Size(61, 20)
        Me.TextBox58.TabIndex = 1081
        Me.TextBox58.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox57
        '
        Me.TextBox57.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox57.Location = New System.Drawing.Point(369, 387)
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.ReadOnly = True
        Me.TextBox57.Size = New System.Drawing.Size(61, 20)
        Me.TextBox57.TabIndex = 1080
        Me.TextBox57.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox56
        '
        Me.TextBox56.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox56.Location = New System.Drawing.Point(369, 366)
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.ReadOnly = True
        Me.TextBox56.Size = New System.Drawing.Size(61, 20)
        Me.TextBox56.TabIndex = 1079
        Me.TextBox56.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox55
        '
        Me.TextBox55.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox55.Location = New System.Drawing.Point(369, 345)
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.ReadOnly = True
        Me.TextBox55.Size = New System.Drawing.Size(61, 20)
        Me.TextBox55.TabIndex = 1078
        Me.TextBox55.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox54
        '
        Me.TextBox54.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox54.Location = New System.Drawing.Point(369, 324)
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.ReadOnly = True
        Me.TextBox54.Size = New System.Drawing.Size(61, 20)
        Me.TextBox54.TabIndex = 1077
        Me.TextBox54.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox53
        '
        Me.TextBox53.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox53.Location = New System.Drawing.Point(369, 303)
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.ReadOnly = True
        Me.TextBox53.Size = New System.Drawing.Size(61, 20)
        Me.TextBox53.TabIndex = 1076
        Me.TextBox53.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox52
        '
        Me.TextBox52.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox52.Location = New System.Drawing.Point(369, 282)
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.ReadOnly = True
        Me.TextBox52.Size = New System.Drawing.Size(61, 20)
        Me.TextBox52.TabIndex = 1075
        Me.TextBox52.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox51
        '
        Me.TextBox51.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox51.Location = New System.Drawing.Point(369, 261)
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.ReadOnly = True
        Me.TextBox51.Size = New System.Drawing.Size(61, 20)
        Me.TextBox51.TabIndex = 1074
        Me.TextBox51.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox50
        '
        Me.TextBox50.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox50.Location = New System.Drawing.Point(369, 240)
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.ReadOnly = True
        Me.TextBox50.Size = New System.Drawing.Size(61, 20)
        Me.TextBox50.TabIndex = 1073
        Me.TextBox50.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox49
        '
        Me.TextBox49.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox49.Location = New System.Drawing.Point(369, 204)
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.ReadOnly = True
        Me.TextBox49.Size = New System.Drawing.Size(61, 20)
        Me.TextBox49.TabIndex = 1072
        Me.TextBox49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox48
        '
        Me.TextBox48.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox48.Location = New System.Drawing.Point(369, 183)
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.ReadOnly = True
        Me.TextBox48.Size = New System.Drawing.Size(61, 20)
        Me.TextBox48.TabIndex = 1071
        Me.TextBox48.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox47
        '
        Me.TextBox47.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox47.Location = New System.Drawing.Point(369, 162)
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.ReadOnly = True
        Me.TextBox47.Size = New System.Drawing.Size(61, 20)
        Me.TextBox47.TabIndex = 1070
        Me.TextBox47.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox46
        '
        Me.TextBox46.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox46.Location = New System.Drawing.Point(369, 141)
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.ReadOnly = True
        Me.TextBox46.Size = New System.Drawing.Size(61, 20)
        Me.TextBox46.TabIndex = 1069
        Me.TextBox46.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox45
        '
        Me.TextBox45.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox45.Location = New System.Drawing.Point(369, 120)
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.ReadOnly = True
        Me.TextBox45.Size = New System.Drawing.Size(61, 20)
        Me.TextBox45.TabIndex = 1068
        Me.TextBox45.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox44
        '
        Me.TextBox44.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox44.Location = New System.Drawing.Point(369, 99)
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.ReadOnly = True
        Me.TextBox44.Size = New System.Drawing.Size(61, 20)
        Me.TextBox44.TabIndex = 1067
        Me.TextBox44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox43
        '
        Me.TextBox43.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox43.Location = New System.Drawing.Point(369, 78)
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.ReadOnly = True
        Me.TextBox43.Size = New System.Drawing.Size(61, 20)
        Me.TextBox43.TabIndex = 1066
        Me.TextBox43.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox42
        '
        Me.TextBox42.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox42.Location = New System.Drawing.Point(369, 57)
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.ReadOnly = True
        Me.TextBox42.Size = New System.Drawing.Size(61, 20)
        Me.TextBox42.TabIndex = 1065
        Me.TextBox42.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox41
        '
        Me.TextBox41.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox41.Location = New System.Drawing.Point(369, 36)
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.ReadOnly = True
        Me.TextBox41.Size = New System.Drawing.Size(61, 20)
        Me.TextBox41.TabIndex = 1064
        Me.TextBox41.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox40
        '
        Me.TextBox40.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox40.Location = New System.Drawing.Point(369, 15)
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.ReadOnly = True
        Me.TextBox40.Size = New System.Drawing.Size(61, 20)
        Me.TextBox40.TabIndex = 1063
        Me.TextBox40.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox39
        '
        Me.TextBox39.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox39.Location = New System.Drawing.Point(227, 429)
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.ReadOnly = True
        Me.TextBox39.Size = New System.Drawing.Size(61, 20)
        Me.TextBox39.TabIndex = 1062
        Me.TextBox39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox38
        '
        Me.TextBox38.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox38.Location = New System.Drawing.Point(227, 408)
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.ReadOnly = True
        Me.TextBox38.Size = New System.Drawing.Size(61, 20)
        Me.TextBox38.TabIndex = 1061
        Me.TextBox38.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox37
        '
        Me.TextBox37.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox37.Location = New System.Drawing.Point(227, 387)
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.ReadOnly = True
        Me.TextBox37.Size = New System.Drawing.Size(61, 20)
        Me.TextBox37.TabIndex = 1060
        Me.TextBox37.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox36
        '
        Me.TextBox36.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox36.Location = New System.Drawing.Point(227, 366)
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.ReadOnly = True
        Me.TextBox36.Size = New System.Drawing.Size(61, 20)
        Me.TextBox36.TabIndex = 1059
        Me.TextBox36.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox35
        '
        Me.TextBox35.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox35.Location = New System.Drawing.Point(227, 345)
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.ReadOnly = True
        Me.TextBox35.Size = New System.Drawing.Size(61, 20)
        Me.TextBox35.TabIndex = 1058
        Me.TextBox35.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox34
        '
        Me.TextBox34.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox34.Location = New System.Drawing.Point(227, 324)
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.ReadOnly = True
        Me.TextBox34.Size = New System.Drawing.Size(61, 20)
        Me.TextBox34.TabIndex = 1057
        Me.TextBox34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox33
        '
        Me.TextBox33.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox33.Location = New System.Drawing.Point(227, 303)
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.ReadOnly = True
        Me.TextBox33.Size = New System.Drawing.Size(61, 20)
        Me.TextBox33.TabIndex = 1056
        Me.TextBox33.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox32
        '
        Me.TextBox32.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox32.Location = New System.Drawing.Point(227, 282)
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.ReadOnly = True
        Me.TextBox32.Size = New System.Drawing.Size(61, 20)
        Me.TextBox32.TabIndex = 1055
        Me.TextBox32.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox31
        '
        Me.TextBox31.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox31.Location = New System.Drawing.Point(227, 261)
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.ReadOnly = True
        Me.TextBox31.Size = New System.Drawing.Size(61, 20)
        Me.TextBox31.TabIndex = 1054
        Me.TextBox31.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox30
        '
        Me.TextBox30.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox30.Location = New System.Drawing.Point(227, 240)
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.ReadOnly = True
        Me.TextBox30.Size = New System.Drawing.Size(61, 20)
        Me.TextBox30.TabIndex = 1053
        Me.TextBox30.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox29
        '
        Me.TextBox29.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox29.Location = New System.Drawing.Point(227, 204)
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.ReadOnly = True
        Me.TextBox29.Size = New System.Drawing.Size(61, 20)
        Me.TextBox29.TabIndex = 1052
        Me.TextBox29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox28
        '
        Me.TextBox28.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox28.Location = New System.Drawing.Point(227, 183)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.ReadOnly = True
        Me.TextBox28.Size = New System.Drawing.Size(61, 20)
        Me.TextBox28.TabIndex = 1051
        Me.TextBox28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox27
        '
        Me.TextBox27.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox27.Location = New System.Drawing.Point(227, 162)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.ReadOnly = True
        Me.TextBox27.Size = New System.Drawing.Size(61, 20)
        Me.TextBox27.TabIndex = 1050
        Me.TextBox27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox26
        '
        Me.TextBox26.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox26.Location = New System.Drawing.Point(227, 141)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.ReadOnly = True
        Me.TextBox26.Size = New System.Drawing.Size(61, 20)
        Me.TextBox26.TabIndex = 1049
        Me.TextBox26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox25
        '
        Me.TextBox25.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox25.Location = New System.Drawing.Point(227, 120)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.ReadOnly = True
        Me.TextBox25.Size = New System.Drawing.Size(61, 20)
        Me.TextBox25.TabIndex = 1048
        Me.TextBox25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox24
        '
        Me.TextBox24.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox24.Location = New System.Drawing.Point(227, 99)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.ReadOnly = True
        Me.TextBox24.Size = New System.Drawing.Size(61, 20)
        Me.TextBox24.TabIndex = 1047
        Me.TextBox24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox23
        '
        Me.TextBox23.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox23.Location = New System.Drawing.Point(227, 78)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.ReadOnly = True
        Me.TextBox23.Size = New System.Drawing.Size(61, 20)
        Me.TextBox23.TabIndex = 1046
        Me.TextBox23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox22
        '
        Me.TextBox22.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox22.Location = New System.Drawing.Point(227, 57)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.ReadOnly = True
        Me.TextBox22.Size = New System.Drawing.Size(61, 20)
        Me.TextBox22.TabIndex = 1045
        Me.TextBox22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox21
        '
        Me.TextBox21.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox21.Location = New System.Drawing.Point(227, 36)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.ReadOnly = True
        Me.TextBox21.Size = New System.Drawing.Size(61, 20)
        Me.TextBox21.TabIndex = 1044
        Me.TextBox21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox20
        '
        Me.TextBox20.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox20.Location = New System.Drawing.Point(227, 15)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.ReadOnly = True
        Me.TextBox20.Size = New System.Drawing.Size(61, 20)
        Me.TextBox20.TabIndex = 1043
        Me.TextBox20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox19
        '
        Me.TextBox19.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox19.Location = New System.Drawing.Point(85, 429)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.ReadOnly = True
        Me.TextBox19.Size = New System.Drawing.Size(61, 20)
        Me.TextBox19.TabIndex = 1042
        Me.TextBox19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox18
        '
        Me.TextBox18.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox18.Location = New System.Drawing.Point(85, 408)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.ReadOnly = True
        Me.TextBox18.Size = New System.Drawing.Size(61, 20)
        Me.TextBox18.TabIndex = 1041
        Me.TextBox18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox17
        '
        Me.TextBox17.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox17.Location = New System.Drawing.Point(85, 387)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.ReadOnly = True
        Me.TextBox17.Size = New System.Drawing.Size(61, 20)
        Me.TextBox17.TabIndex = 1040
        Me.TextBox17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox16
        '
        Me.TextBox16.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox16.Location = New System.Drawing.Point(85, 366)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.ReadOnly = True
        Me.TextBox16.Size = New System.Drawing.Size(61, 20)
        Me.TextBox16.TabIndex = 1039
        Me.TextBox16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox15
        '
        Me.TextBox15.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox15.Location = New System.Drawing.Point(85, 345)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.ReadOnly = True
        Me.TextBox15.Size = New System.Drawing.Size(61, 20)
        Me.TextBox15.TabIndex = 1038
        Me.TextBox15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox14
        '
        Me.TextBox14.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox14.Location = New System.Drawing.Point(85, 324)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.ReadOnly = True
        Me.TextBox14.Size = New System.Drawing.Size(61, 20)
        Me.TextBox14.TabIndex = 1037
        Me.TextBox14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox13
        '
        Me.TextBox13.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox13.Location = New System.Drawing.Point(85, 303)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.ReadOnly = True
        Me.TextBox13.Size = New System.Drawing.Size(61, 20)
        Me.TextBox13.TabIndex = 1036
        Me.TextBox13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox12
        '
        Me.TextBox12.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox12.Location = New System.Drawing.Point(85, 282)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.ReadOnly = True
        Me.TextBox12.Size = New System.Drawing.Size(61, 20)
        Me.TextBox12.TabIndex = 1035
        Me.TextBox12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox11
        '
        Me.TextBox11.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox11.Location = New System.Drawing.Point(85, 261)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.ReadOnly = True
        Me.TextBox11.Size = New System.Drawing.Size(61, 20)
        Me.TextBox11.TabIndex = 1034
        Me.TextBox11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox10
        '
        Me.TextBox10.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox10.Location = New System.Drawing.Point(85, 240)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.ReadOnly = True
        Me.TextBox10.Size = New System.Drawing.Size(61, 20)
        Me.TextBox10.TabIndex = 1033
        Me.TextBox10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox9
        '
        Me.TextBox9.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox9.Location = New System.Drawing.Point(85, 204)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.ReadOnly = True
        Me.TextBox9.Size = New System.Drawing.Size(61, 20)
        Me.TextBox9.TabIndex = 1032
        Me.TextBox9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox8
        '
        Me.TextBox8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox8.Location = New System.Drawing.Point(85, 183)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.ReadOnly = True
        Me.TextBox8.Size = New System.Drawing.Size(61, 20)
        Me.TextBox8.TabIndex = 1031
        Me.TextBox8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox7
        '
        Me.TextBox7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox7.Location = New System.Drawing.Point(85, 162)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.ReadOnly = True
        Me.TextBox7.Size = New System.Drawing.Size(61, 20)
        Me.TextBox7.TabIndex = 1030
        Me.TextBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox6
        '
        Me.TextBox6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox6.Location = New System.Drawing.Point(85, 141)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.ReadOnly = True
        Me.TextBox6.Size = New System.Drawing.Size(61, 20)
        Me.TextBox6.TabIndex = 1029
        Me.TextBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox5
        '
        Me.TextBox5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox5.Location = New System.Drawing.Point(85, 120)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.ReadOnly = True
        Me.TextBox5.Size = New System.Drawing.Size(61, 20)
        Me.TextBox5.TabIndex = 1028
        Me.TextBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox4
        '
        Me.TextBox4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox4.Location = New System.Drawing.Point(85, 99)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.ReadOnly = True
        Me.TextBox4.Size = New System.Drawing.Size(61, 20)
        Me.TextBox4.TabIndex = 1027
        Me.TextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox3.Location = New System.Drawing.Point(85, 78)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.Size = New System.Drawing.Size(61, 20)
        Me.TextBox3.TabIndex = 1026
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox2.Location = New System.Drawing.Point(85, 57)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(61, 20)
        Me.TextBox2.TabIndex = 1025
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox1.Location = New System.Drawing.Point(85, 36)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(61, 20)
        Me.TextBox1.TabIndex = 1024
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox0
        '
        Me.TextBox0.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox0.Location = New System.Drawing.Point(85, 15)
        Me.TextBox0.Name = "TextBox0"
        Me.TextBox0.ReadOnly = True
        Me.TextBox0.Size = New System.Drawing.Size(61, 20)
        Me.TextBox0.TabIndex = 1023
        Me.TextBox0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.GroupBox2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(608, 480)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Tag = "3"
        Me.TabPage2.Text = "Azzerabili"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label121)
        Me.GroupBox2.Controls.Add(Me.Label123)
        Me.GroupBox2.Controls.Add(Me.Label125)
        Me.GroupBox2.Controls.Add(Me.Label127)
        Me.GroupBox2.Controls.Add(Me.Label129)
        Me.GroupBox2.Controls.Add(Me.Label131)
        Me.GroupBox2.Controls.Add(Me.Label133)
        Me.GroupBox2.Controls.Add(Me.Label135)
        Me.GroupBox2.Controls.Add(Me.Label137)
        Me.GroupBox2.Controls.Add(Me.Label139)
        Me.GroupBox2.Controls.Add(Me.Label81)
        Me.GroupBox2.Controls.Add(Me.Label83)
        Me.GroupBox2.Controls.Add(Me.Label85)
        Me.GroupBox2.Controls.Add(Me.Label87)
        Me.GroupBox2.Controls.Add(Me.Label89)
        Me.GroupBox2.Controls.Add(Me.Label91)
        Me.GroupBox2.Controls.Add(Me.Label93)
        Me.GroupBox2.Controls.Add(Me.Label95)
        Me.GroupBox2.Controls.Add(Me.Label97)
        Me.GroupBox2.Controls.Add(Me.Label99)
        Me.GroupBox2.Controls.Add(Me.Label101)
        Me.GroupBox2.Controls.Add(Me.Label103)
        Me.GroupBox2.Controls.Add(Me.Label105)
        Me.GroupBox2.Controls.Add(Me.Label107)
        Me.GroupBox2.Controls.Add(Me.Label109)
        Me.GroupBox2.Controls.Add(Me.Label111)
        Me.GroupBox2.Controls.Add(Me.Label113)
        Me.GroupBox2.Controls.Add(Me.Label115)
        Me.GroupBox2.Controls.Add(Me.Label117)
        Me.GroupBox2.Controls.Add(Me.Label119)
        Me.GroupBox2.Controls.Add(Me.Label41)
        Me.GroupBox2.Controls.Add(Me.Label43)
        Me.GroupBox2.Controls.Add(Me.Label45)
        Me.GroupBox2.Controls.Add(Me.Label47)
        Me.GroupBox2.Controls.Add(Me.Label49)
        Me.GroupBox2.Controls.Add(Me.Label51)
        Me.GroupBox2.Controls.Add(Me.Label53)
        Me.GroupBox2.Controls.Add(Me.Label55)
        Me.GroupBox2.Controls.Add(Me.Label57)
        Me.GroupBox2.Controls.Add(Me.Label59)
        Me.GroupBox2.Controls.Add(Me.Label61)
        Me.GroupBox2.Controls.Add(Me.Label63)
        Me.GroupBox2.Controls.Add(Me.Label65)
        Me.GroupBox2.Controls.Add(Me.Label67)
        Me.GroupBox2.Controls.Add(Me.Label69)
        Me.GroupBox2.Controls.Add(Me.Label71)
        Me.GroupBox2.Controls.Add(Me.Label73)
        Me.GroupBox2.Controls.Add(Me.Label75)
        Me.GroupBox2.Controls.Add(Me.Label77)
        Me.GroupBox2.Controls.Add(Me.Label79)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Controls.Add(Me.Label17)
        Me.GroupBox2.Controls.Add(Me.Label19)
        Me.GroupBox2.Controls.Add(Me.Label21)
        Me.GroupBox2.Controls.Add(Me.Label23)
        Me.GroupBox2.Controls.Add(Me.Label25)
        Me.GroupBox2.Controls.Add(Me.Label27)
        Me.GroupBox2.Controls.Add(Me.Label29)
        Me.GroupBox2.Controls.Add(Me.Label31)
        Me.GroupBox2.Controls.Add(Me.Label33)
        Me.GroupBox2.Controls.Add(Me.Label35)
        Me.GroupBox2.Controls.Add(Me.Label37)
        Me.GroupBox2.Controls.Add(Me.Label39)
        Me.GroupBox2.Controls.Add(Me.TextBox70)
        Me.GroupBox2.Controls.Add(Me.TextBox71)
        Me.GroupBox2.Controls.Add(Me.TextBox72)
        Me.GroupBox2.Controls.Add(Me.TextBox73)
        Me.GroupBox2.Controls.Add(Me.TextBox74)
        Me.GroupBox2.Controls.Add(Me.TextBox75)
        Me.GroupBox2.Controls.Add(Me.TextBox76)
        Me.GroupBox2.Controls.Add(Me.TextBox77)
        Me.GroupBox2.Controls.Add(Me.TextBox78)
        Me.GroupBox2.Controls.Add(Me.TextBox79)
        Me.GroupBox2.Controls.Add(Me.TextBox80)
        Me.GroupBox2.Controls.Add(Me.TextBox81)
        Me.GroupBox2.Controls.Add(Me.TextBox82)
        Me.GroupBox2.Controls.Add(Me.TextBox83)
        Me.GroupBox2.Controls.Add(Me.TextBox84)
        Me.GroupBox2.Controls.Add(Me.TextBox85)
        Me.GroupBox2.Controls.Add(Me.TextBox86)
        Me.GroupBox2.Controls.Add(Me.TextBox87)
        Me.GroupBox2.Controls.Add(Me.TextBox88)
        Me.GroupBox2.Controls.Add(Me.TextBox89)
        Me.GroupBox2.Controls.Add(Me.TextBox90)
        Me.GroupBox2.Controls.Add(Me.TextBox91)
        Me.GroupBox2.Controls.Add(Me.TextBox92)
        Me.GroupBox2.Controls.Add(Me.TextBox93)
        Me.GroupBox2.Controls.Add(Me.TextBox94)
        Me.GroupBox2.Controls.Add(Me.TextBox95)
        Me.GroupBox2.Controls.Add(Me.TextBox96)
        Me.GroupBox2.Controls.Add(Me.TextBox97)
        Me.GroupBox2.Controls.Add(Me.TextBox98)
        Me.GroupBox2.Controls.Add(Me.TextBox99)
        Me.GroupBox2.Controls.Add(Me.TextBox100)
        Me.GroupBox2.Controls.Add(Me.TextBox101)
        Me.GroupBox2.Controls.Add(Me.TextBox102)
        Me.GroupBox2.Controls.Add(Me.TextBox103)
        Me.GroupBox2.Controls.Add(Me.TextBox104)
        Me.GroupBox2.Controls.Add(Me.TextBox105)
        Me.GroupBox2.Controls.Add(Me.TextBox106)
        Me.GroupBox2.Controls.Add(Me.TextBox107)
        Me.GroupBox2.Controls.Add(Me.TextBox108)
        Me.GroupBox2.Controls.Add(Me.TextBox109)
        Me.GroupBox2.Controls.Add(Me.TextBox110)
        Me.GroupBox2.Controls.Add(Me.TextBox111)
        Me.GroupBox2.Controls.Add(Me.TextBox112)
        Me.GroupBox2.Controls.Add(Me.TextBox113)
        Me.GroupBox2.Controls.Add(Me.TextBox114)
        Me.GroupBox2.Controls.Add(Me.TextBox115)
        Me.GroupBox2.Controls.Add(Me.TextBox116)
        Me.GroupBox2.Controls.Add(Me.TextBox117)
        Me.GroupBox2.Controls.Add(Me.TextBox118)
        Me.GroupBox2.Controls.Add(Me.TextBox119)
        Me.GroupBox2.Controls.Add(Me.TextBox120)
        Me.GroupBox2.Controls.Add(Me.TextBox121)
        Me.GroupBox2.Controls.Add(Me.TextBox122)
        Me.GroupBox2.Controls.Add(Me.TextBox123)
        Me.GroupBox2.Controls.Add(Me.TextBox124)
        Me.GroupBox2.Controls.Add(Me.TextBox125)
        Me.GroupBox2.Controls.Add(Me.TextBox126)
        Me.GroupBox2.Controls.Add(Me.TextBox127)
        Me.GroupBox2.Controls.Add(Me.TextBox128)
        Me.GroupBox2.Controls.Add(Me.TextBox129)
        Me.GroupBox2.Controls.Add(Me.TextBox130)
        Me.GroupBox2.Controls.Add(Me.TextBox131)
        Me.GroupBox2.Controls.Add(Me.TextBox132)
        Me.GroupBox2.Controls.Add(Me.TextBox133)
        Me.GroupBox2.Controls.Add(Me.TextBox134)
        Me.GroupBox2.Controls.Add(Me.TextBox135)
        Me.GroupBox2.Controls.Add(Me.TextBox136)
        Me.GroupBox2.Controls.Add(Me.TextBox137)
        Me.GroupBox2.Controls.Add(Me.TextBox138)
        Me.GroupBox2.Controls.Add(Me.TextBox139)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 9)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(585, 462)
        Me.GroupBox2.TabIndex = 3
        Me.GroupBox2.TabStop = False
        '
        'Label121
        '
        Me.Label121.AutoEllipsis = True
        Me.Label121.Location = New System.Drawing.Point(433, 320)
        Me.Label121.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(77, 13)
        Me.Label121.TabIndex = 1182
        Me.Label121.Tag = "4"
        Me.Label121.Text = "Settore"
        Me.Label121.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label123
        '
        Me.Label123.AutoEllipsis = True
        Me.Label123.Location = New System.Drawing.Point(433, 131)
        Me.Label123.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(77, 13)
        Me.Label123.TabIndex = 1173
        Me.Label123.Tag = "4"
        Me.Label123.Text = "Settore"
        Me.Label123.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label125
        '
        Me.Label125.AutoEllipsis = True
        Me.Label125.Location = New System.Drawing.Point(433, 152)
        Me.Label125.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(77, 13)
        Me.Label125.TabIndex = 1174
        Me.Label125.Tag = "4"
        Me.Label125.Text = "Settore"
        Me.Label125.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label127
        '
        Me.Label127.AutoEllipsis = True
        Me.Label127.Location = New System.Drawing.Point(433, 173)
        Me.Label127.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(77, 13)
        Me.Label127.TabIndex = 1175
        Me.Label127.Tag = "4"
        Me.Label127.Text = "Settore"
        Me.Label127.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label129
        '
        Me.Label129.AutoEllipsis = True
        Me.Label129.Location = New System.Drawing.Point(433, 194)
        Me.Label129.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(77, 13)
        Me.Label129.TabIndex = 1176
        Me.Label129.Tag = "4"
        Me.Label129.Text = "Settore"
        Me.Label129.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label131
        '
        Me.Label131.AutoEllipsis = True
        Me.Label131.Location = New System.Drawing.Point(433, 215)
        Me.Label131.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(77, 13)
        Me.Label131.TabIndex = 1177
        Me.Label131.Tag = "4"
        Me.Label131.Text = "Settore"
        Me.Label131.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label133
        '
        Me.Label133.AutoEllipsis = True
        Me.Label133.Location = New System.Drawing.Point(433, 236)
        Me.Label133.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(77, 13)
        Me.Label133.TabIndex = 1178
        Me.Label133.Tag = "4"
        Me.Label133.Text = "Settore"
        Me.Label133.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label135
        '
        Me.Label135.AutoEllipsis = True
        Me.Label135.Location = New System.Drawing.Point(433, 257)
        Me.Label135.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(77, 13)
        Me.Label135.TabIndex = 1179
        Me.Label135.Tag = "4"
        Me.Label135.Text = "Settore"
        Me.Label135.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label137
        '
        Me.Label137.AutoEllipsis = True
        Me.Label137.Location = New System.Drawing.Point(433, 278)
        Me.Label137.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(77, 13)
        Me.Label137.TabIndex = 1180
        Me.Label137.Tag = "4"
        Me.Label137.Text = "Settore"
        Me.Label137.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label139
        '
        Me.Label139.AutoEllipsis = True
        Me.Label139.Location = New System.Drawing.Point(433, 299)
        Me.Label139.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(77, 13)
        Me.Label139.TabIndex = 1181
        Me.Label139.Tag = "4"
        Me.Label139.Text = "Settore"
        Me.Label139.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label81
        '
        Me.Label81.AutoEllipsis = True
        Me.Label81.Location = New System.Drawing.Point(291, 208)
        Me.Label81.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(77, 13)
        Me.Label81.TabIndex = 1162
        Me.Label81.Tag = "4"
        Me.Label81.Text = "Settore"
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label83
        '
        Me.Label83.AutoEllipsis = True
        Me.Label83.Location = New System.Drawing.Point(291, 19)
        Me.Label83.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(77, 13)
        Me.Label83.TabIndex = 1153
        Me.Label83.Tag = "4"
        Me.Label83.Text = "Settore"
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label85
        '
        Me.Label85.AutoEllipsis = True
        Me.Label85.Location = New System.Drawing.Point(291, 40)
        Me.Label85.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(77, 13)
        Me.Label85.TabIndex = 1154
        Me.Label85.Tag = "4"
        Me.Label85.Text = "Settore"
        Me.Label85.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label87
        '
        Me.Label87.AutoEllipsis = True
        Me.Label87.Location = New System.Drawing.Point(291, 61)
        Me.Label87.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(77, 13)
        Me.Label87.TabIndex = 1155
        Me.Label87.Tag = "4"
        Me.Label87.Text = "Settore"
        Me.Label87.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label89
        '
        Me.Label89.AutoEllipsis = True
        Me.Label89.Location = New System.Drawing.Point(291, 82)
        Me.Label89.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(77, 13)
        Me.Label89.TabIndex = 1156
        Me.Label89.Tag = "4"
        Me.Label89.Text = "Settore"
        Me.Label89.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label91
        '
        Me.Label91.AutoEllipsis = True
        Me.Label91.Location = New System.Drawing.Point(291, 103)
        Me.Label91.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(77, 13)
        Me.Label91.TabIndex = 1157
        Me.Label91.Tag = "4"
        Me.Label91.Text = "Settore"
        Me.Label91.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label93
        '
        Me.Label93.AutoEllipsis = True
        Me.Label93.Location = New System.Drawing.Point(291, 124)
        Me.Label93.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(77, 13)
        Me.Label93.TabIndex = 1158
        Me.Label93.Tag = "4"
        Me.Label93.Text = "Settore"
        Me.Label93.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label95
        '
        Me.Label95.AutoEllipsis = True
        Me.Label95.Location = New System.Drawing.Point(291, 145)
        Me.Label95.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(77, 13)
        Me.Label95.TabIndex = 1159
        Me.Label95.Tag = "4"
        Me.Label95.Text = "Settore"
        Me.Label95.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label97
        '
        Me.Label97.AutoEllipsis = True
        Me.Label97.Location = New System.Drawing.Point(291, 166)
        Me.Label97.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(77, 13)
        Me.Label97.TabIndex = 1160
        Me.Label97.Tag = "4"
        Me.Label97.Text = "Settore"
        Me.Label97.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label99
        '
        Me.Label99.AutoEllipsis = True
        Me.Label99.Location = New System.Drawing.Point(291, 187)
        Me.Label99.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(77, 13)
        Me.Label99.TabIndex = 1161
        Me.Label99.Tag = "4"
        Me.Label99.Text = "Settore"
        Me.Label99.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label101
        '
        Me.Label101.AutoEllipsis = True
        Me.Label101.Location = New System.Drawing.Point(291, 412)
        Me.Label101.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(77, 13)
        Me.Label101.TabIndex = 1171
        Me.Label101.Tag = "4"
        Me.Label101.Text = "Settore"
        Me.Label101.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label103
        '
        Me.Label103.AutoEllipsis = True
        Me.Label103.Location = New System.Drawing.Point(291, 391)
        Me.Label103.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(77, 13)
        Me.Label103.TabIndex = 1170
        Me.Label103.Tag = "4"
        Me.Label103.Text = "Settore"
        Me.Label103.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label105
        '
        Me.Label105.AutoEllipsis = True
        Me.Label105.Location = New System.Drawing.Point(291, 370)
        Me.Label105.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(77, 13)
        Me.Label105.TabIndex = 1169
        Me.Label105.Tag = "4"
        Me.Label105.Text = "Settore"
        Me.Label105.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label107
        '
        Me.Label107.AutoEllipsis = True
        Me.Label107.Location = New System.Drawing.Point(291, 349)
        Me.Label107.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(77, 13)
        Me.Label107.TabIndex = 1168
        Me.Label107.Tag = "4"
        Me.Label107.Text = "Settore"
        Me.Label107.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label109
        '
        Me.Label109.AutoEllipsis = True
        Me.Label109.Location = New System.Drawing.Point(291, 328)
        Me.Label109.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(77, 13)
        Me.Label109.TabIndex = 1167
        Me.Label109.Tag = "4"
        Me.Label109.Text = "Settore"
        Me.Label109.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label111
        '
        Me.Label111.AutoEllipsis = True
        Me.Label111.Location = New System.Drawing.Point(291, 307)
        Me.Label111.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(77, 13)
        Me.Label111.TabIndex = 1166
        Me.Label111.Tag = "4"
        Me.Label111.Text = "Settore"
        Me.Label111.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label113
        '
        Me.Label113.AutoEllipsis = True
        Me.Label113.Location = New System.Drawing.Point(291, 286)
        Me.Label113.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(77, 13)
        Me.Label113.TabIndex = 1165
        Me.Label113.Tag = "4"
        Me.Label113.Text = "Settore"
        Me.Label113.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label115
        '
        Me.Label115.AutoEllipsis = True
        Me.Label115.Location = New System.Drawing.Point(291, 265)
        Me.Label115.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(77, 13)
        Me.Label115.TabIndex = 1164
        Me.Label115.Tag = "4"
        Me.Label115.Text = "Settore"
        Me.Label115.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label117
        '
        Me.Label117.AutoEllipsis = True
        Me.Label117.Location = New System.Drawing.Point(291, 244)
        Me.Label117.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(77, 13)
        Me.Label117.TabIndex = 1163
        Me.Label117.Tag = "4"
        Me.Label117.Text = "Settore"
        Me.Label117.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label119
        '
        Me.Label119.AutoEllipsis = True
        Me.Label119.Location = New System.Drawing.Point(291, 433)
        Me.Label119.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(77, 13)
        Me.Label119.TabIndex = 1172
        Me.Label119.Tag = "4"
        Me.Label119.Text = "Settore"
        Me.Label119.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label41
        '
        Me.Label41.AutoEllipsis = True
        Me.Label41.Location = New System.Drawing.Point(149, 208)
        Me.Label41.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(77, 13)
        Me.Label41.TabIndex = 1142
        Me.Label41.Tag = "4"
        Me.Label41.Text = "Settore"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label43
        '
        Me.Label43.AutoEllipsis = True
        Me.Label43.Location = New System.Drawing.Point(149, 19)
        Me.Label43.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(77, 13)
        Me.Label43.TabIndex = 1133
        Me.Label43.Tag = "4"
        Me.Label43.Text = "Settore"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label45
        '
        Me.Label45.AutoEllipsis = True
        Me.Label45.Location = New System.Drawing.Point(149, 40)
        Me.Label45.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(77, 13)
        Me.Label45.TabIndex = 1134
        Me.Label45.Tag = "4"
        Me.Label45.Text = "Settore"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label47
        '
        Me.Label47.AutoEllipsis = True
        Me.Label47.Location = New System.Drawing.Point(149, 61)
        Me.Label47.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(77, 13)
        Me.Label47.TabIndex = 1135
        Me.Label47.Tag = "4"
        Me.Label47.Text = "Settore"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label49
        '
        Me.Label49.AutoEllipsis = True
        Me.Label49.Location = New System.Drawing.Point(149, 82)
        Me.Label49.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(77, 13)
        Me.Label49.TabIndex = 1136
        Me.Label49.Tag = "4"
        Me.Label49.Text = "Settore"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label51
        '
        Me.Label51.AutoEllipsis = True
        Me.Label51.Location = New System.Drawing.Point(149, 103)
        Me.Label51.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(77, 13)
        Me.Label51.TabIndex = 1137
        Me.Label51.Tag = "4"
        Me.Label51.Text = "Settore"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label53
        '
        Me.Label53.AutoEllipsis = True
        Me.Label53.Location = New System.Drawing.Point(149, 124)
        Me.Label53.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(77, 13)
        Me.Label53.TabIndex = 1138
        Me.Label53.Tag = "4"
        Me.Label53.Text = "Settore"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label55
        '
        Me.Label55.AutoEllipsis = True
        Me.Label55.Location = New System.Drawing.Point(149, 145)
        Me.Label55.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(77, 13)
        Me.Label55.TabIndex = 1139
        Me.Label55.Tag = "4"
        Me.Label55.Text = "Settore"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label57
        '
        Me.Label57.AutoEllipsis = True
        Me.Label57.Location = New System.Drawing.Point(149, 166)
        Me.Label57.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(77, 13)
        Me.Label57.TabIndex = 1140
        Me.Label57.Tag = "4"
        Me.Label57.Text = "Settore"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label59
        '
        Me.Label59.AutoEllipsis = True
        Me.Label59.Location = New System.Drawing.Point(149, 187)
        Me.Label59.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(77, 13)
        Me.Label59.TabIndex = 1141
        Me.Label59.Tag = "4"
        Me.Label59.Text = "Settore"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label61
        '
        Me.Label61.AutoEllipsis = True
        Me.Label61.Location = New System.Drawing.Point(149, 412)
        Me.Label61.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(77, 13)
        Me.Label61.TabIndex = 1151
        Me.Label61.Tag = "4"
        Me.Label61.Text = "Settore"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label63
        '
        Me.Label63.AutoEllipsis = True
        Me.Label63.Location = New System.Drawing.Point(149, 391)
        Me.Label63.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(77, 13)
        Me.Label63.TabIndex = 1150
        Me.Label63.Tag = "4"
        Me.Label63.Text = "Settore"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label65
        '
        Me.Label65.AutoEllipsis = True
        Me.Label65.Location = New System.Drawing.Point(149, 370)
        Me.Label65.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(77, 13)
        Me.Label65.TabIndex = 1149
        Me.Label65.Tag = "4"
        Me.Label65.Text = "Settore"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label67
        '
        Me.Label67.AutoEllipsis = True
        Me.Label67.Location = New System.Drawing.Point(149, 349)
        Me.Label67.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(77, 13)
        Me.Label67.TabIndex = 1148
        Me.Label67.Tag = "4"
        Me.Label67.Text = "Settore"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label69
        '
        Me.Label69.AutoEllipsis = True
        Me.Label69.Location = New System.Drawing.Point(149, 328)
        Me.Label69.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(77, 13)
        Me.Label69.TabIndex = 1147
        Me.Label69.Tag = "4"
        Me.Label69.Text = "Settore"
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label71
        '
        Me.Label71.AutoEllipsis = True
        Me.Label71.Location = New System.Drawing.Point(149, 307)
        Me.Label71.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(77, 13)
        Me.Label71.TabIndex = 1146
        Me.Label71.Tag = "4"
        Me.Label71.Text = "Settore"
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label73
        '
        Me.Label73.AutoEllipsis = True
        Me.Label73.Location = New System.Drawing.Point(149, 286)
        Me.Label73.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(77, 13)
        Me.Label73.TabIndex = 1145
        Me.Label73.Tag = "4"
        Me.Label73.Text = "Settore"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label75
        '
        Me.Label75.AutoEllipsis = True
        Me.Label75.Location = New System.Drawing.Point(149, 265)
        Me.Label75.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(77, 13)
        Me.Label75.TabIndex = 1144
        Me.Label75.Tag = "4"
        Me.Label75.Text = "Settore"
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label77
        '
        Me.Label77.AutoEllipsis = True
        Me.Label77.Location = New System.Drawing.Point(149, 244)
        Me.Label77.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(77, 13)
        Me.Label77.TabIndex = 1143
        Me.Label77.Tag = "4"
        Me.Label77.Text = "Settore"
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label79
        '
        Me.Label79.AutoEllipsis = True
        Me.Label79.Location = New System.Drawing.Point(149, 433)
        Me.Label79.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(77, 13)
        Me.Label79.TabIndex = 1152
        Me.Label79.Tag = "4"
        Me.Label79.Text = "Settore"
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.AutoEllipsis = True
        Me.Label1.Location = New System.Drawing.Point(7, 19)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(77, 13)
        Me.Label1.TabIndex = 1113
        Me.Label1.Tag = "4"
        Me.Label1.Text = "Settore"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.AutoEllipsis = True
        Me.Label3.Location = New System.Drawing.Point(7, 208)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(77, 13)
        Me.Label3.TabIndex = 1122
        Me.Label3.Tag = "4"
        Me.Label3.Text = "Settore"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.AutoEllipsis = True
        Me.Label5.Location = New System.Drawing.Point(7, 40)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(77, 13)
        Me.Label5.TabIndex = 1114
        Me.Label5.Tag = "4"
        Me.Label5.Text = "Settore"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.AutoEllipsis = True
        Me.Label7.Location = New System.Drawing.Point(7, 61)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(77, 13)
        Me.Label7.TabIndex = 1115
        Me.Label7.Tag = "4"
        Me.Label7.Text = "Settore"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.AutoEllipsis = True
        Me.Label9.Location = New System.Drawing.Point(7, 82)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(77, 13)
        Me.Label9.TabIndex = 1116
        Me.Label9.Tag = "4"
        Me.Label9.Text = "Settore"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.AutoEllipsis = True
        Me.Label11.Location = New System.Drawing.Point(7, 103)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(77, 13)
        Me.Label11.TabIndex = 1117
        Me.Label11.Tag = "4"
        Me.Label11.Text = "Settore"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.AutoEllipsis = True
        Me.Label13.Location = New System.Drawing.Point(7, 124)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(77, 13)
        Me.Label13.TabIndex = 1118
        Me.Label13.Tag = "4"
        Me.Label13.Text = "Settore"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.AutoEllipsis = True
        Me.Label15.Location = New System.Drawing.Point(7, 145)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(77, 13)
        Me.Label15.TabIndex = 1119
        Me.Label15.Tag = "4"
        Me.Label15.Text = "Settore"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label17
        '
        Me.Label17.AutoEllipsis = True
        Me.Label17.Location = New System.Drawing.Point(7, 166)
        Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(77, 13)
        Me.Label17.TabIndex = 1120
        Me.Label17.Tag = "4"
        Me.Label17.Text = "Settore"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label19
        '
        Me.Label19.AutoEllipsis = True
        Me.Label19.Location = New System.Drawing.Point(7, 187)
        Me.Label19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(77, 13)
        Me.Label19.TabIndex = 1121
        Me.Label19.Tag = "4"
        Me.Label19.Text = "Settore"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label21
        '
        Me.Label21.AutoEllipsis = True
        Me.Label21.Location = New System.Drawing.Point(7, 433)
        Me.Label21.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(77, 13)
        Me.Label21.TabIndex = 1132
        Me.Label21.Tag = "4"
        Me.Label21.Text = "Settore"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label23
        '
        Me.Label23.AutoEllipsis = True
        Me.Label23.Location = New System.Drawing.Point(7, 244)
        Me.Label23.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(77, 13)
        Me.Label23.TabIndex = 1123
        Me.Label23.Tag = "4"
        Me.Label23.Text = "Settore"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label25
        '
        Me.Label25.AutoEllipsis = True
        Me.Label25.Location = New System.Drawing.Point(7, 265)
        Me.Label25.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(77, 13)
        Me.Label25.TabIndex = 1124
        Me.Label25.Tag = "4"
        Me.Label25.Text = "Settore"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label27
        '
        Me.Label27.AutoEllipsis = True
        Me.Label27.Location = New System.Drawing.Point(7, 286)
        Me.Label27.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(77, 13)
        Me.Label27.TabIndex = 1125
        Me.Label27.Tag = "4"
        Me.Label27.Text = "Settore"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label29
        '
        Me.Label29.AutoEllipsis = True
        Me.Label29.Location = New System.Drawing.Point(7, 307)
        Me.Label29.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(77, 13)
        Me.Label29.TabIndex = 1126
        Me.Label29.Tag = "4"
        Me.Label29.Text = "Settore"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label31
        '
        Me.Label31.AutoEllipsis = True
        Me.Label31.Location = New System.Drawing.Point(7, 328)
        Me.Label31.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(77, 13)
        Me.Label31.TabIndex = 1127
        Me.Label31.Tag = "4"
        Me.Label31.Text = "Settore"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label33
        '
        Me.Label33.AutoEllipsis = True
        Me.Label33.Location = New System.Drawing.Point(7, 349)
        Me.Label33.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(77, 13)
        Me.Label33.TabIndex = 1128
        Me.Label33.Tag = "4"
        Me.Label33.Text = "Settore"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label35
        '
        Me.Label35.AutoEllipsis = True
        Me.Label35.Location = New System.Drawing.Point(7, 370)
        Me.Label35.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(77, 13)
        Me.Label35.TabIndex = 1129
        Me.Label35.Tag = "4"
        Me.Label35.Text = "Settore"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label37
        '
        Me.Label37.AutoEllipsis = True
        Me.Label37.Location = New System.Drawing.Point(7, 391)
        Me.Label37.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(77, 13)
        Me.Label37.TabIndex = 1130
        Me.Label37.Tag = "4"
        Me.Label37.Text = "Settore"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label39
        '
        Me.Label39.AutoEllipsis = True
        Me.Label39.Location = New System.Drawing.Point(7, 412)
        Me.Label39.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(77, 13)
        Me.Label39.TabIndex = 1131
        Me.Label39.Tag = "4"
        Me.Label39.Text = "Settore"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox70
        '
        Me.TextBox70.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox70.Location = New System.Drawing.Point(511, 316)
        Me.TextBox70.Name = "TextBox70"
        Me.TextBox70.ReadOnly = True
        Me.TextBox70.Size = New System.Drawing.Size(61, 20)
        Me.TextBox70.TabIndex = 1092
        Me.TextBox70.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox71
        '
        Me.TextBox71.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox71.Location = New System.Drawing.Point(511, 295)
        Me.TextBox71.Name = "TextBox71"
        Me.TextBox71.ReadOnly = True
        Me.TextBox71.Size = New System.Drawing.Size(61, 20)
        Me.TextBox71.TabIndex = 1091
        Me.TextBox71.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox72
        '
        Me.TextBox72.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox72.Location = New System.Drawing.Point(511, 274)
        Me.TextBox72.Name = "TextBox72"
        Me.TextBox72.ReadOnly = True
        Me.TextBox72.Size = New System.Drawing.Size(61, 20)
        Me.TextBox72.TabIndex = 1090
        Me.TextBox72.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox73
        '
        Me.TextBox73.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox73.Location = New System.Drawing.Point(511, 253)
        Me.TextBox73.Name = "TextBox73"
        Me.TextBox73.ReadOnly = True
        Me.TextBox73.Size = New System.Drawing.Size(61, 20)
        Me.TextBox73.TabIndex = 1089
        Me.TextBox73.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox74
        '
        Me.TextBox74.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox74.Location = New System.Drawing.Point(511, 232)
        Me.TextBox74.Name = "TextBox74"
        Me.TextBox74.ReadOnly = True
        Me.TextBox74.Size = New System.Drawing.Size(61, 20)
        Me.TextBox74.TabIndex = 1088
        Me.TextBox74.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox75
        '
        Me.TextBox75.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox75.Location = New System.Drawing.Point(511, 211)
        Me.TextBox75.Name = "TextBox75"
        Me.TextBox75.ReadOnly = True
        Me.TextBox75.Size = New System.Drawing.Size(61, 20)
        Me.TextBox75.TabIndex = 1087
        Me.TextBox75.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox76
        '
        Me.TextBox76.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox76.Location = New System.Drawing.Point(511, 190)
        Me.TextBox76.Name = "TextBox76"
        Me.TextBox76.ReadOnly = True
        Me.TextBox76.Size = New System.Drawing.Size(61, 20)
        Me.TextBox76.TabIndex = 1086
        Me.TextBox76.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox77
        '
        Me.TextBox77.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox77.Location = New System.Drawing.Point(511, 169)
        Me.TextBox77.Name = "TextBox77"
        Me.TextBox77.ReadOnly = True
        Me.TextBox77.Size = New System.Drawing.Size(61, 20)
        Me.TextBox77.TabIndex = 1085
        Me.TextBox77.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox78
        '
        Me.TextBox78.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox78.Location = New System.Drawing.Point(511, 148)
        Me.TextBox78.Name = "TextBox78"
        Me.TextBox78.ReadOnly = True
        Me.TextBox78.Size = New System.Drawing.Size(61, 20)
        Me.TextBox78.TabIndex = 1084
        Me.TextBox78.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox79
        '
        Me.TextBox79.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox79.Location = New System.Drawing.Point(511, 127)
        Me.TextBox79.Name = "TextBox79"
        Me.TextBox79.ReadOnly = True
        Me.TextBox79.Size = New System.Drawing.Size(61, 20)
        Me.TextBox79.TabIndex = 1083
        Me.TextBox79.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox80
        '
        Me.TextBox80.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox80.Location = New System.Drawing.Point(369, 429)
        Me.TextBox80.Name = "TextBox80"
        Me.TextBox80.ReadOnly = True
        Me.TextBox80.Size = New System.Drawing.Size(61, 20)
        Me.TextBox80.TabIndex = 1082
        Me.TextBox80.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox81
        '
        Me.TextBox81.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox81.Location = New System.Drawing.Point(369, 408)
        Me.TextBox81.Name = "TextBox81"
        Me.TextBox81.ReadOnly = True
        Me.TextBox81.Size = New System.Drawing.Size(61, 20)
        Me.TextBox81.TabIndex = 1081
        Me.TextBox81.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox82
        '
        Me.TextBox82.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox82.Location = New System.Drawing.Point(369, 387)
        Me.TextBox82.Name = "TextBox82"
        Me.TextBox82.ReadOnly = True
        Me.TextBox82.Size = New System.Drawing.Size(61, 20)
        Me.TextBox82.TabIndex = 1080
        Me.TextBox82.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox83
        '
        Me.TextBox83.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox83.Location = New System.Drawing.Point(369, 366)
        Me.TextBox83.Name = "TextBox83"
        Me.TextBox83.ReadOnly = True
        Me.TextBox83.Size = New System.Drawing.Size(61, 20)
        Me.TextBox83.TabIndex = 1079
        Me.TextBox83.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox84
        '
        Me.TextBox84.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox84.Location = New System.Drawing.Point(369, 345)
        Me.TextBox84.Name = "TextBox84"
        Me.TextBox84.ReadOnly = True
        Me.TextBox84.Size = New System.Drawing.Size(61, 20)
        Me.TextBox84.TabIndex = 1078
        Me.TextBox84.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox85
        '
        Me.TextBox85.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox85.Location = New System.Drawing.Point(369, 324)
        Me.TextBox85.Name = "TextBox85"
        Me.TextBox85.ReadOnly = True
        Me.TextBox85.Size = New System.Drawing.Size(61, 20)
        Me.TextBox85.TabIndex = 1077
        Me.TextBox85.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox86
        '
        Me.TextBox86.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox86.Location = New System.Drawing.Point(369, 303)
        Me.TextBox86.Name = "TextBox86"
        Me.TextBox86.ReadOnly = True
        Me.TextBox86.Size = New System.Drawing.Size(61, 20)
        Me.TextBox86.TabIndex = 1076
        Me.TextBox86.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox87
        '
        Me.TextBox87.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox87.Location = New System.Drawing.Point(369, 282)
        Me.TextBox87.Name = "TextBox87"
        Me.TextBox87.ReadOnly = True
        Me.TextBox87.Size = New System.Drawing.Size(61, 20)
        Me.TextBox87.TabIndex = 1075
        Me.TextBox87.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox88
        '
        Me.TextBox88.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox88.Location = New System.Drawing.Point(369, 261)
        Me.TextBox88.Name = "TextBox88"
        Me.TextBox88.ReadOnly = True
        Me.TextBox88.Size = New System.Drawing.Size(61, 20)
        Me.TextBox88.TabIndex = 1074
        Me.TextBox88.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox89
        '
        Me.TextBox89.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox89.Location = New System.Drawing.Point(369, 240)
        Me.TextBox89.Name = "TextBox89"
        Me.TextBox89.ReadOnly = True
        Me.TextBox89.Size = New System.Drawing.Size(61, 20)
        Me.TextBox89.TabIndex = 1073
        Me.TextBox89.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox90
        '
        Me.TextBox90.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox90.Location = New System.Drawing.Point(369, 204)
        Me.TextBox90.Name = "TextBox90"
        Me.TextBox90.ReadOnly = True
        Me.TextBox90.Size = New System.Drawing.Size(61, 20)
        Me.TextBox90.TabIndex = 1072
        Me.TextBox90.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox91
        '
        Me.TextBox91.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox91.Location = New System.Drawing.Point(369, 183)
        Me.TextBox91.Name = "TextBox91"
        Me.TextBox91.ReadOnly = True
        Me.TextBox91.Size = New System.Drawing.Size(61, 20)
        Me.TextBox91.TabIndex = 1071
        Me.TextBox91.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox92
        '
        Me.TextBox92.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox92.Location = New System.Drawing.Point(369, 162)
        Me.TextBox92.Name = "TextBox92"
        Me.TextBox92.ReadOnly = True
        Me.TextBox92.Size = New System.Drawing.Size(61, 20)
        Me.TextBox92.TabIndex = 1070
        Me.TextBox92.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox93
        '
        Me.TextBox93.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox93.Location = New System.Drawing.Point(369, 141)
        Me.TextBox93.Name = "TextBox93"
        Me.TextBox93.ReadOnly = True
        Me.TextBox93.Size = New System.Drawing.Size(61, 20)
        Me.TextBox93.TabIndex = 1069
        Me.TextBox93.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox94
        '
        Me.TextBox94.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox94.Location = New System.Drawing.Point(369, 120)
        Me.TextBox94.Name = "TextBox94"
        Me.TextBox94.ReadOnly = True
        Me.TextBox94.Size = New System.Drawing.Size(61, 20)
        Me.TextBox94.TabIndex = 1068
        Me.TextBox94.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox95
        '
        Me.TextBox95.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox95.Location = New System.Drawing.Point(369, 99)
        Me.TextBox95.Name = "TextBox95"
        Me.TextBox95.ReadOnly = True
        Me.TextBox95.Size = New System.Drawing.Size(61, 20)
        Me.TextBox95.TabIndex = 1067
        Me.TextBox95.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox96
        '
        Me.TextBox96.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox96.Location = New System.Drawing.Point(369, 78)
        Me.TextBox96.Name = "TextBox96"
        Me.TextBox96.ReadOnly = True
        Me.TextBox96.Size = New System.Drawing.Size(61, 20)
        Me.TextBox96.TabIndex = 1066
        Me.TextBox96.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox97
        '
        Me.TextBox97.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox97.Location = New System.Drawing.Point(369, 57)
        Me.TextBox97.Name = "TextBox97"
        Me.TextBox97.ReadOnly = True
        Me.TextBox97.Size = New System.Drawing.Size(61, 20)
        Me.TextBox97.TabIndex = 1065
        Me.TextBox97.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox98
        '
        Me.TextBox98.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox98.Location = New System.Drawing.Point(369, 36)
        Me.TextBox98.Name = "TextBox98"
        Me.TextBox98.ReadOnly = True
        Me.TextBox98.Size = New System.Drawing.Size(61, 20)
        Me.TextBox98.TabIndex = 1064
        Me.TextBox98.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox99
        '
        Me.TextBox99.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox99.Location = New System.Drawing.Point(369, 15)
        Me.TextBox99.Name = "TextBox99"
        Me.TextBox99.ReadOnly = True
        Me.TextBox99.Size = New System.Drawing.Size(61, 20)
        Me.TextBox99.TabIndex = 1063
        Me.TextBox99.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox100
        '
        Me.TextBox100.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox100.Location = New System.Drawing.Point(227, 429)
        Me.TextBox100.Name = "TextBox100"
        Me.TextBox100.ReadOnly = True
        Me.TextBox100.Size = New System.Drawing.Size(61, 20)
        Me.TextBox100.TabIndex = 1062
        Me.TextBox100.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox101
        '
        Me.TextBox101.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox101.Location = New System.Drawing.Point(227, 408)
        Me.TextBox101.Name = "TextBox101"
        Me.TextBox101.ReadOnly = True
        Me.TextBox101.Size = New System.Drawing.Size(61, 20)
        Me.TextBox101.TabIndex = 1061
        Me.TextBox101.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox102
        '
        Me.TextBox102.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox102.Location = New System.Drawing.Point(227, 387)
        Me.TextBox102.Name = "TextBox102"
        Me.TextBox102.ReadOnly = True
        Me.TextBox102.Size = New System.Drawing.Size(61, 20)
        Me.TextBox102.TabIndex = 1060
        Me.TextBox102.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox103
        '
        Me.TextBox103.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox103.Location = New System.Drawing.Point(227, 366)
        Me.TextBox103.Name = "TextBox103"
        Me.TextBox103.ReadOnly = True
        Me.TextBox103.Size = New System.Drawing.Size(61, 20)
        Me.TextBox103.TabIndex = 1059
        Me.TextBox103.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox104
        '
        Me.TextBox104.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox104.Location = New System.Drawing.Point(227, 345)
        Me.TextBox104.Name = "TextBox104"
        Me.TextBox104.ReadOnly = True
        Me.TextBox104.Size = New System.Drawing.Size(61, 20)
        Me.TextBox104.TabIndex = 1058
        Me.TextBox104.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox105
        '
        Me.TextBox105.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox105.Location = New System.Drawing.Point(227, 324)
        Me.TextBox105.Name = "TextBox105"
        Me.TextBox105.ReadOnly = True
        Me.TextBox105.Size = New System.Drawing.Size(61, 20)
        Me.TextBox105.TabIndex = 1057
        Me.TextBox105.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox106
        '
        Me.TextBox106.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox106.Location = New System.Drawing.Point(227, 303)
        Me.TextBox106.Name = "TextBox106"
        Me.TextBox106.ReadOnly = True
        Me.TextBox106.Size = New System.Drawing.Size(61, 20)
        Me.TextBox106.TabIndex = 1056
        Me.TextBox106.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox107
        '
        Me.TextBox107.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox107.Location = New System.Drawing.Point(227, 282)
        Me.TextBox107.Name = "TextBox107"
        Me.TextBox107.ReadOnly = True
        Me.TextBox107.Size = New System.Drawing.Size(61, 20)
        Me.TextBox107.TabIndex = 1055
        Me.TextBox107.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox108
        '
        Me.TextBox108.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox108.Location = New System.Drawing.Point(227, 261)
        Me.TextBox108.Name = "TextBox108"
        Me.TextBox108.ReadOnly = True
        Me.TextBox108.Size = New System.Drawing.Size(61, 20)
        Me.TextBox108.TabIndex = 1054
        Me.TextBox108.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox109
        '
        Me.TextBox109.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox109.Location = New System.Drawing.Point(227, 240)
        Me.TextBox109.Name = "TextBox109"
        Me.TextBox109.ReadOnly = True
        Me.TextBox109.Size = New System.Drawing.Size(61, 20)
        Me.TextBox109.TabIndex = 1053
        Me.TextBox109.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox110
        '
        Me.TextBox110.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox110.Location = New System.Drawing.Point(227, 204)
        Me.TextBox110.Name = "TextBox110"
        Me.TextBox110.ReadOnly = True
        Me.TextBox110.Size = New System.Drawing.Size(61, 20)
        Me.TextBox110.TabIndex = 1052
        Me.TextBox110.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox111
        '
        Me.TextBox111.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox111.Location = New System.Drawing.Point(227, 183)
        Me.TextBox111.Name = "TextBox111"
        Me.TextBox111.ReadOnly = True
        Me.TextBox111.Size = New System.Drawing.Size(61, 20)
        Me.TextBox111.TabIndex = 1051
        Me.TextBox111.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox112
        '
        Me.TextBox112.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox112.Location = New System.Drawing.Point(227, 162)
        Me.TextBox112.Name = "TextBox112"
        Me.TextBox112.ReadOnly = True
        Me.TextBox112.Size = New System.Drawing.Size(61, 20)
        Me.TextBox112.TabIndex = 1050
        Me.TextBox112.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox113
        '
        Me.TextBox113.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox113.Location = New System.Drawing.Point(227, 141)
        Me.TextBox113.Name = "TextBox113"
        Me.TextBox113.ReadOnly = True
        Me.TextBox113.Size = New System.Drawing.Size(61, 20)
        Me.TextBox113.TabIndex = 1049
        Me.TextBox113.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox114
        '
        Me.TextBox114.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox114.Location = New System.Drawing.Point(227, 120)
        Me.TextBox114.Name = "TextBox114"
        Me.TextBox114.ReadOnly = True
        Me.TextBox114.Size = New System.Drawing.Size(61, 20)
        Me.TextBox114.TabIndex = 1048
        Me.TextBox114.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox115
        '
        Me.TextBox115.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox115.Location = New System.Drawing.Point(227, 99)
        Me.TextBox115.Name = "TextBox115"
        Me.TextBox115.ReadOnly = True
        Me.TextBox115.Size = New System.Drawing.Size(61, 20)
        Me.TextBox115.TabIndex = 1047
        Me.TextBox115.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox116
        '
        Me.TextBox116.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox116.Location = New System.Drawing.Point(227, 78)
        Me.TextBox116.Name = "TextBox116"
        Me.TextBox116.ReadOnly = True
        Me.TextBox116.Size = New System.Drawing.Size(61, 20)
        Me.TextBox116.TabIndex = 1046
        Me.TextBox116.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox117
        '
        Me.TextBox117.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox117.Location = New System.Drawing.Point(227, 57)
        Me.TextBox117.Name = "TextBox117"
        Me.TextBox117.ReadOnly = True
        Me.TextBox117.Size = New System.Drawing.Size(61, 20)
        Me.TextBox117.TabIndex = 1045
        Me.TextBox117.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox118
        '
        Me.TextBox118.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox118.Location = New System.Drawing.Point(227, 36)
        Me.TextBox118.Name = "TextBox118"
        Me.TextBox118.ReadOnly = True
        Me.TextBox118.Size = New System.Drawing.Size(61, 20)
        Me.TextBox118.TabIndex = 1044
        Me.TextBox118.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox119
        '
        Me.TextBox119.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox119.Location = New System.Drawing.Point(227, 15)
        Me.TextBox119.Name = "TextBox119"
        Me.TextBox119.ReadOnly = True
        Me.TextBox119.Size = New System.Drawing.Size(61, 20)
        Me.TextBox119.TabIndex = 1043
        Me.TextBox119.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox120
        '
        Me.TextBox120.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox120.Location = New System.Drawing.Point(85, 429)
        Me.TextBox120.Name = "TextBox120"
        Me.TextBox120.ReadOnly = True
        Me.TextBox120.Size = New System.Drawing.Size(61, 20)
        Me.TextBox120.TabIndex = 1042
        Me.TextBox120.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox121
        '
        Me.TextBox121.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox121.Location = New System.Drawing.Point(85, 408)
        Me.TextBox121.Name = "TextBox121"
        Me.TextBox121.ReadOnly = True
        Me.TextBox121.Size = New System.Drawing.Size(61, 20)
        Me.TextBox121.TabIndex = 1041
        Me.TextBox121.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox122
        '
        Me.TextBox122.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox122.Location = New System.Drawing.Point(85, 387)
        Me.TextBox122.Name = "TextBox122"
        Me.TextBox122.ReadOnly = True
        Me.TextBox122.Size = New System.Drawing.Size(61, 20)
        Me.TextBox122.TabIndex = 1040
        Me.TextBox122.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox123
        '
        Me.TextBox123.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox123.Location = New System.Drawing.Point(85, 366)
        Me.TextBox123.Name = "TextBox123"
        Me.TextBox123.ReadOnly = True
        Me.TextBox123.Size = New System.Drawing.Size(61, 20)
        Me.TextBox123.TabIndex = 1039
        Me.TextBox123.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox124
        '
        Me.TextBox124.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox124.Location = New System.Drawing.Point(85, 345)
        Me.TextBox124.Name = "TextBox124"
        Me.TextBox124.ReadOnly = True
        Me.TextBox124.Size = New System.Drawing.Size(61, 20)
        Me.TextBox124.TabIndex = 1038
        Me.TextBox124.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox125
        '
        Me.TextBox125.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox125.Location = New System.Drawing.Point(85, 324)
        Me.TextBox125.Name = "TextBox125"
        Me.TextBox125.ReadOnly = True
        Me.TextBox125.Size = New System.Drawing.Size(61, 20)
        Me.TextBox125.TabIndex = 1037
        Me.TextBox125.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox126
        '
        Me.TextBox126.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox126.Location = New System.Drawing.Point(85, 303)
        Me.TextBox126.Name = "TextBox126"
        Me.TextBox126.ReadOnly = True
        Me.TextBox126.Size = New System.Drawing.Size(61, 20)
        Me.TextBox126.TabIndex = 1036
        Me.TextBox126.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox127
        '
        Me.TextBox127.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox127.Location = New System.Drawing.Point(85, 282)
        Me.TextBox127.Name = "TextBox127"
        Me.TextBox127.ReadOnly = True
        Me.TextBox127.Size = New System.Drawing.Size(61, 20)
        Me.TextBox127.TabIndex = 1035
        Me.TextBox127.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox128
        '
        Me.TextBox128.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox128.Location = New System.Drawing.Point(85, 261)
        Me.TextBox128.Name = "TextBox128"
        Me.TextBox128.ReadOnly = True
        Me.TextBox128.Size = New System.Drawing.Size(61, 20)
        Me.TextBox128.TabIndex = 1034
        Me.TextBox128.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox129
        '
        Me.TextBox129.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox129.Location = New System.Drawing.Point(85, 240)
        Me.TextBox129.Name = "TextBox129"
        Me.TextBox129.ReadOnly = True
        Me.TextBox129.Size = New System.Drawing.Size(61, 20)
        Me.TextBox129.TabIndex = 1033
        Me.TextBox129.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox130
        '
        Me.TextBox130.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox130.Location = New System.Drawing.Point(85, 204)
        Me.TextBox130.Name = "TextBox130"
        Me.TextBox130.ReadOnly = True
        Me.TextBox130.Size = New System.Drawing.Size(61, 20)
        Me.TextBox130.TabIndex = 1032
        Me.TextBox130.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox131
        '
        Me.TextBox131.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox131.Location = New System.Drawing.Point(85, 183)
        Me.TextBox131.Name = "TextBox131"
        Me.TextBox131.ReadOnly = True
        Me.TextBox131.Size = New System.Drawing.Size(61, 20)
        Me.TextBox131.TabIndex = 1031
        Me.TextBox131.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox132
        '
        Me.TextBox132.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox132.Location = New System.Drawing.Point(85, 162)
        Me.TextBox132.Name = "TextBox132"
        Me.TextBox132.ReadOnly = True
        Me.TextBox132.Size = New System.Drawing.Size(61, 20)
        Me.TextBox132.TabIndex = 1030
        Me.TextBox132.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox133
        '
        Me.TextBox133.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox133.Location = New System.Drawing.Point(85, 141)
        Me.TextBox133.Name = "TextBox133"
        Me.TextBox133.ReadOnly = True
        Me.TextBox133.Size = New System.Drawing.Size(61, 20)
        Me.TextBox133.TabIndex = 1029
        Me.TextBox133.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox134
        '
        Me.TextBox134.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox134.Location = New System.Drawing.Point(85, 120)
        Me.TextBox134.Name = "TextBox134"
        Me.TextBox134.ReadOnly = True
        Me.TextBox134.Size = New System.Drawing.Size(61, 20)
        Me.TextBox134.TabIndex = 1028
        Me.TextBox134.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox135
        '
        Me.TextBox135.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox135.Location = New System.Drawing.Point(85, 99)
        Me.TextBox135.Name = "TextBox135"
        Me.TextBox135.ReadOnly = True
        Me.TextBox135.Size = New System.Drawing.Size(61, 20)
        Me.TextBox135.TabIndex = 1027
        Me.TextBox135.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox136
        '
        Me.TextBox136.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox136.Location = New System.Drawing.Point(85, 78)
        Me.TextBox136.Name = "TextBox136"
        Me.TextBox136.ReadOnly = True
        Me.TextBox136.Size = New System.Drawing.Size(61, 20)
        Me.TextBox136.TabIndex = 1026
        Me.TextBox136.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox137
        '
        Me.TextBox137.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox137.Location = New System.Drawing.Point(85, 57)
        Me.TextBox137.Name = "TextBox137"
        Me.TextBox137.ReadOnly = True
        Me.TextBox137.Size = New System.Drawing.Size(61, 20)
        Me.TextBox137.TabIndex = 1025
        Me.TextBox137.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox138
        '
        Me.TextBox138.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox138.Location = New System.Drawing.Point(85, 36)
        Me.TextBox138.Name = "TextBox138"
        Me.TextBox138.ReadOnly = True
        Me.TextBox138.Size = New System.Drawing.Size(61, 20)
        Me.TextBox138.TabIndex = 1024
        Me.TextBox138.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox139
        '
        Me.TextBox139.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox139.Location = New System.Drawing.Point(85, 15)
        Me.TextBox139.Name = "TextBox139"
        Me.TextBox139.ReadOnly = True
        Me.TextBox139.Size = New System.Drawing.Size(61, 20)
        Me.TextBox139.TabIndex = 1023
        Me.TextBox139.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Slabel0
        '
        Me.Slabel0.BackColor = System.Drawing.Color.Red
        Me.Slabel0.Location = New System.Drawing.Point(11, 511)
        Me.Slabel0.Name = "Slabel0"
        Me.Slabel0.Size = New System.Drawing.Size(61, 10)
        Me.Slabel0.TabIndex = 1190
        Me.Slabel0.Visible = False
        '
        'Slabel1
        '
        Me.Slabel1.BackColor = System.Drawing.Color.Red
        Me.Slabel1.Location = New System.Drawing.Point(83, 511)
        Me.Slabel1.Name = "Slabel1"
        Me.Slabel1.Size = New System.Drawing.Size(61, 10)
        Me.Slabel1.TabIndex = 1191
        Me.Slabel1.Visible = False
        '
        'FrmGratisSpirali
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.ClientSize = New System.Drawing.Size(637, 521)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Slabel0)
        Me.Controls.Add(Me.Slabel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "FrmGratisSpirali"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = "1"
        Me.Text = "Gratis Vega"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label122 As System.Windows.Forms.Label
    Friend WithEvents Label124 As System.Windows.Forms.Label
    Friend WithEvents Label126 As System.Windows.Forms.Label
    Friend WithEvents Label128 As System.Windows.Forms.Label
    Friend WithEvents Label130 As System.Windows.Forms.Label
    Friend WithEvents Label132 As System.Windows.Forms.Label
    Friend WithEvents Label134 As System.Windows.Forms.Label
    Friend WithEvents Label136 As System.Windows.Forms.Label
    Friend WithEvents Label138 As System.Windows.Forms.Label
    Friend WithEvents Label140 As System.Windows.Forms.Label
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents Label104 As System.Windows.Forms.Label
    Friend WithEvents Label106 As System.Windows.Forms.Label
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents Label116 As System.Windows.Forms.Label
    Friend WithEvents Label118 As System.Windows.Forms.Label
    Friend WithEvents Label120 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents TextBox69 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox68 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox67 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox66 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox65 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox64 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox63 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox62 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox61 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox60 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox59 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox58 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox57 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox56 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox55 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox54 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox53 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox52 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox51 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox50 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox49 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox48 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox47 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox46 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox45 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox44 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox43 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox42 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox41 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox40 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox39 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox38 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox37 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox36 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox35 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox34 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox33 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox32 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox31 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox30 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox29 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox28 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox27 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox26 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox25 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox24 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox23 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox22 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox0 As System.Windows.Forms.TextBox
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label121 As System.Windows.Forms.Label
    Friend WithEvents Label123 As System.Windows.Forms.Label
    Friend WithEvents Label125 As System.Windows.Forms.Label
    Friend WithEvents Label127 As System.Windows.Forms.Label
    Friend WithEvents Label129 As System.Windows.Forms.Label
    Friend WithEvents Label131 As System.Windows.Forms.Label
    Friend WithEvents Label133 As System.Windows.Forms.Label
    Friend WithEvents Label135 As System.Windows.Forms.Label
    Friend WithEvents Label137 As System.Windows.Forms.Label
    Friend WithEvents Label139 As System.Windows.Forms.Label
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents Label107 As System.Windows.Forms.Label
    Friend WithEvents Label109 As System.Windows.Forms.Label
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents Label115 As System.Windows.Forms.Label
    Friend WithEvents Label117 As System.Windows.Forms.Label
    Friend WithEvents Label119 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents TextBox70 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox71 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox72 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox73 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox74 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox75 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox76 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox77 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox78 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox79 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox80 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox81 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox82 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox83 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox84 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox85 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox86 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox87 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox88 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox89 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox90 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox91 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox92 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox93 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox94 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox95 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox96 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox97 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox98 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox99 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox100 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox101 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox102 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox103 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox104 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox105 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox106 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox107 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox108 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox109 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox110 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox111 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox112 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox113 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox114 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox115 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox116 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox117 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox118 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox119 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox120 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox121 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox122 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox123 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox124 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox125 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox126 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox127 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox128 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox129 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox130 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox131 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox132 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox133 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox134 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox135 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox136 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox137 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox138 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox139 As System.Windows.Forms.TextBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Public WithEvents Slabel0 As System.Windows.Forms.Label
    Public WithEvents Slabel1 As System.Windows.Forms.Label
End Class
