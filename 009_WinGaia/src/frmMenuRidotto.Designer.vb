<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMenuRidotto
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
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.CheckBox87 = New System.Windows.Forms.CheckBox
        Me.CheckBox88 = New System.Windows.Forms.CheckBox
        Me.CheckBox89 = New System.Windows.Forms.CheckBox
        Me.CheckBox90 = New System.Windows.Forms.CheckBox
        Me.CheckBox91 = New System.Windows.Forms.CheckBox
        Me.CheckBox92 = New System.Windows.Forms.CheckBox
        Me.CheckBox93 = New System.Windows.Forms.CheckBox
        Me.CheckBox94 = New System.Windows.Forms.CheckBox
        Me.CheckBox95 = New System.Windows.Forms.CheckBox
        Me.CheckBox96 = New System.Windows.Forms.CheckBox
        Me.CheckBox97 = New System.Windows.Forms.CheckBox
        Me.CheckBox98 = New System.Windows.Forms.CheckBox
        Me.CheckBox99 = New System.Windows.Forms.CheckBox
        Me.CheckBox100 = New System.Windows.Forms.CheckBox
        Me.CheckBox101 = New System.Windows.Forms.CheckBox
        Me.CheckBox102 = New System.Windows.Forms.CheckBox
        Me.CheckBox103 = New System.Windows.Forms.CheckBox
        Me.CheckBox104 = New System.Windows.Forms.CheckBox
        Me.CheckBox105 = New System.Windows.Forms.CheckBox
        Me.CheckBox106 = New System.Windows.Forms.CheckBox
        Me.CheckBox107 = New System.Windows.Forms.CheckBox
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.CheckBox108 = New System.Windows.Forms.CheckBox
        Me.CheckBox109 = New System.Windows.Forms.CheckBox
        Me.CheckBox110 = New System.Windows.Forms.CheckBox
        Me.CheckBox111 = New System.Windows.Forms.CheckBox
        Me.CheckBox112 = New System.Windows.Forms.CheckBox
        Me.CheckBox113 = New System.Windows.Forms.CheckBox
        Me.CheckBox114 = New System.Windows.Forms.CheckBox
        Me.CheckBox115 = New System.Windows.Forms.CheckBox
        Me.CheckBox116 = New System.Windows.Forms.CheckBox
        Me.CheckBox117 = New System.Windows.Forms.CheckBox
        Me.CheckBox118 = New System.Windows.Forms.CheckBox
        Me.CheckBox119 = New System.Windows.Forms.CheckBox
        Me.CheckBox120 = New System.Windows.Forms.CheckBox
        Me.CheckBox121 = New System.Windows.Forms.CheckBox
        Me.CheckBox122 = New System.Windows.Forms.CheckBox
        Me.CheckBox123 = New System.Windows.Forms.CheckBox
        Me.CheckBox124 = New System.Windows.Forms.CheckBox
        Me.CheckBox125 = New System.Windows.Forms.CheckBox
        Me.CheckBox126 = New System.Windows.Forms.CheckBox
        Me.CheckBox127 = New System.Windows.Forms.CheckBox
        Me.CheckBox128 = New System.Windows.Forms.CheckBox
        Me.CheckBox129 = New System.Windows.Forms.CheckBox
        Me.CheckBox130 = New System.Windows.Forms.CheckBox
        Me.CheckBox131 = New System.Windows.Forms.CheckBox
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.CheckBox132 = New System.Windows.Forms.CheckBox
        Me.CheckBox133 = New System.Windows.Forms.CheckBox
        Me.CheckBox134 = New System.Windows.Forms.CheckBox
        Me.CheckBox135 = New System.Windows.Forms.CheckBox
        Me.CheckBox136 = New System.Windows.Forms.CheckBox
        Me.CheckBox137 = New System.Windows.Forms.CheckBox
        Me.CheckBox138 = New System.Windows.Forms.CheckBox
        Me.CheckBox139 = New System.Windows.Forms.CheckBox
        Me.CheckBox140 = New System.Windows.Forms.CheckBox
        Me.CheckBox141 = New System.Windows.Forms.CheckBox
        Me.CheckBox142 = New System.Windows.Forms.CheckBox
        Me.CheckBox143 = New System.Windows.Forms.CheckBox
        Me.CheckBox144 = New System.Windows.Forms.CheckBox
        Me.CheckBox145 = New System.Windows.Forms.CheckBox
        Me.CheckBox146 = New System.Windows.Forms.CheckBox
        Me.CheckBox147 = New System.Windows.Forms.CheckBox
        Me.CheckBox148 = New System.Windows.Forms.CheckBox
        Me.CheckBox149 = New System.Windows.Forms.CheckBox
        Me.CheckBox150 = New System.Windows.Forms.CheckBox
        Me.CheckBox151 = New System.Windows.Forms.CheckBox
        Me.CheckBox152 = New System.Windows.Forms.CheckBox
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.CheckBox153 = New System.Windows.Forms.CheckBox
        Me.CheckBox154 = New System.Windows.Forms.CheckBox
        Me.CheckBox155 = New System.Windows.Forms.CheckBox
        Me.CheckBox156 = New System.Windows.Forms.CheckBox
        Me.CheckBox157 = New System.Windows.Forms.CheckBox
        Me.CheckBox158 = New System.Windows.Forms.CheckBox
        Me.CheckBox159 = New System.Windows.Forms.CheckBox
        Me.CheckBox160 = New System.Windows.Forms.CheckBox
        Me.CheckBox161 = New System.Windows.Forms.CheckBox
        Me.CheckBox162 = New System.Windows.Forms.CheckBox
        Me.CheckBox163 = New System.Windows.Forms.CheckBox
        Me.CheckBox164 = New System.Windows.Forms.CheckBox
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Slabel0 = New System.Windows.Forms.Label
        Me.Slabel1 = New System.Windows.Forms.Label
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Enabled = False
        Me.TabControl1.Location = New System.Drawing.Point(10, 6)
        Me.TabControl1.Multiline = True
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(873, 570)
        Me.TabControl1.SizeMode = System.Windows.Forms.TabSizeMode.FillToRight
        Me.TabControl1.TabIndex = 1
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(865, 544)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Tag = "2"
        Me.TabPage1.Text = "Menu"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.CheckBox87)
        Me.GroupBox1.Controls.Add(Me.CheckBox88)
        Me.GroupBox1.Controls.Add(Me.CheckBox89)
        Me.GroupBox1.Controls.Add(Me.CheckBox90)
        Me.GroupBox1.Controls.Add(Me.CheckBox91)
        Me.GroupBox1.Controls.Add(Me.CheckBox92)
        Me.GroupBox1.Controls.Add(Me.CheckBox93)
        Me.GroupBox1.Controls.Add(Me.CheckBox94)
        Me.GroupBox1.Controls.Add(Me.CheckBox95)
        Me.GroupBox1.Controls.Add(Me.CheckBox96)
        Me.GroupBox1.Controls.Add(Me.CheckBox97)
        Me.GroupBox1.Controls.Add(Me.CheckBox98)
        Me.GroupBox1.Controls.Add(Me.CheckBox99)
        Me.GroupBox1.Controls.Add(Me.CheckBox100)
        Me.GroupBox1.Controls.Add(Me.CheckBox101)
        Me.GroupBox1.Controls.Add(Me.CheckBox102)
        Me.GroupBox1.Controls.Add(Me.CheckBox103)
        Me.GroupBox1.Controls.Add(Me.CheckBox104)
        Me.GroupBox1.Controls.Add(Me.CheckBox105)
        Me.GroupBox1.Controls.Add(Me.CheckBox106)
        Me.GroupBox1.Controls.Add(Me.CheckBox107)
        Me.GroupBox1.Location = New System.Drawing.Point(66, 55)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(643, 399)
        Me.GroupBox1.TabIndex = 108
        Me.GroupBox1.TabStop = False
        '
        'CheckBox87
        '
        Me.CheckBox87.AutoSize = True
        Me.CheckBox87.Location = New System.Drawing.Point(22, 22)
        Me.CheckBox87.Name = "CheckBox87"
        Me.CheckBox87.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox87.TabIndex = 0
        Me.CheckBox87.Tag = "6"
        Me.CheckBox87.Text = "Scelta Menu"
        Me.CheckBox87.UseVisualStyleBackColor = True
        '
        'CheckBox88
        '
        Me.CheckBox88.AutoSize = True
        Me.CheckBox88.Location = New System.Drawing.Point(22, 45)
        Me.CheckBox88.Name = "CheckBox88"
        Me.CheckBox88.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox88.TabIndex = 1
        Me.CheckBox88.Tag = "7"
        Me.CheckBox88.Text = "Configurazione Slave"
        Me.CheckBox88.UseVisualStyleBackColor = True
        '
        'CheckBox89
        '
        Me.CheckBox89.AutoSize = True
        Me.CheckBox89.Location = New System.Drawing.Point(22, 68)
        Me.CheckBox89.Name = "CheckBox89"
        Me.CheckBox89.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox89.TabIndex = 2
        Me.CheckBox89.Tag = "8"
        Me.CheckBox89.Text = "Opzioni"
        Me.CheckBox89.UseVisualStyleBackColor = True
        '
        'CheckBox90
        '
        Me.CheckBox90.AutoSize = True
        Me.CheckBox90.Location = New System.Drawing.Point(22, 91)
        Me.CheckBox90.Name = "CheckBox90"
        Me.CheckBox90.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox90.TabIndex = 3
        Me.CheckBox90.Tag = "9"
        Me.CheckBox90.Text = "Temperatura"
        Me.CheckBox90.UseVisualStyleBackColor = True
        '
        'CheckBox91
        '
        Me.CheckBox91.AutoSize = True
        Me.CheckBox91.Location = New System.Drawing.Point(22, 114)
        Me.CheckBox91.Name = "CheckBox91"
        Me.CheckBox91.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox91.TabIndex = 4
        Me.CheckBox91.Tag = "10"
        Me.CheckBox91.Text = "Tempi e Soglie"
        Me.CheckBox91.UseVisualStyleBackColor = True
        '
        'CheckBox92
        '
        Me.CheckBox92.AutoSize = True
        Me.CheckBox92.Location = New System.Drawing.Point(22, 137)
        Me.CheckBox92.Name = "CheckBox92"
        Me.CheckBox92.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox92.TabIndex = 5
        Me.CheckBox92.Tag = "11"
        Me.CheckBox92.Text = "Preselezioni"
        Me.CheckBox92.UseVisualStyleBackColor = True
        '
        'CheckBox93
        '
        Me.CheckBox93.AutoSize = True
        Me.CheckBox93.Location = New System.Drawing.Point(22, 160)
        Me.CheckBox93.Name = "CheckBox93"
        Me.CheckBox93.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox93.TabIndex = 6
        Me.CheckBox93.Tag = "12"
        Me.CheckBox93.Text = "Dosi"
        Me.CheckBox93.UseVisualStyleBackColor = True
        '
        'CheckBox94
        '
        Me.CheckBox94.AutoSize = True
        Me.CheckBox94.Location = New System.Drawing.Point(22, 183)
        Me.CheckBox94.Name = "CheckBox94"
        Me.CheckBox94.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox94.TabIndex = 7
        Me.CheckBox94.Tag = "13"
        Me.CheckBox94.Text = "Extra Tempo Spirali"
        Me.CheckBox94.UseVisualStyleBackColor = True
        '
        'CheckBox95
        '
        Me.CheckBox95.AutoSize = True
        Me.CheckBox95.Location = New System.Drawing.Point(22, 206)
        Me.CheckBox95.Name = "CheckBox95"
        Me.CheckBox95.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox95.TabIndex = 8
        Me.CheckBox95.Tag = "14"
        Me.CheckBox95.Text = "Sequenza Spirali"
        Me.CheckBox95.UseVisualStyleBackColor = True
        '
        'CheckBox96
        '
        Me.CheckBox96.AutoSize = True
        Me.CheckBox96.Location = New System.Drawing.Point(22, 229)
        Me.CheckBox96.Name = "CheckBox96"
        Me.CheckBox96.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox96.TabIndex = 9
        Me.CheckBox96.Tag = "15"
        Me.CheckBox96.Text = "Item Number"
        Me.CheckBox96.UseVisualStyleBackColor = True
        '
        'CheckBox97
        '
        Me.CheckBox97.AutoSize = True
        Me.CheckBox97.Location = New System.Drawing.Point(22, 252)
        Me.CheckBox97.Name = "CheckBox97"
        Me.CheckBox97.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox97.TabIndex = 10
        Me.CheckBox97.Tag = "16"
        Me.CheckBox97.Text = "Sistemi Pagamento"
        Me.CheckBox97.UseVisualStyleBackColor = True
        '
        'CheckBox98
        '
        Me.CheckBox98.AutoSize = True
        Me.CheckBox98.Location = New System.Drawing.Point(22, 275)
        Me.CheckBox98.Name = "CheckBox98"
        Me.CheckBox98.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox98.TabIndex = 11
        Me.CheckBox98.Tag = "17"
        Me.CheckBox98.Text = "Prezzi"
        Me.CheckBox98.UseVisualStyleBackColor = True
        '
        'CheckBox99
        '
        Me.CheckBox99.AutoSize = True
        Me.CheckBox99.Location = New System.Drawing.Point(331, 22)
        Me.CheckBox99.Name = "CheckBox99"
        Me.CheckBox99.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox99.TabIndex = 12
        Me.CheckBox99.Tag = "18"
        Me.CheckBox99.Text = "Associazione Prezzi"
        Me.CheckBox99.UseVisualStyleBackColor = True
        '
        'CheckBox100
        '
        Me.CheckBox100.AutoSize = True
        Me.CheckBox100.Location = New System.Drawing.Point(331, 45)
        Me.CheckBox100.Name = "CheckBox100"
        Me.CheckBox100.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox100.TabIndex = 13
        Me.CheckBox100.Tag = "19"
        Me.CheckBox100.Text = "Sconti"
        Me.CheckBox100.UseVisualStyleBackColor = True
        '
        'CheckBox101
        '
        Me.CheckBox101.AutoSize = True
        Me.CheckBox101.Location = New System.Drawing.Point(331, 68)
        Me.CheckBox101.Name = "CheckBox101"
        Me.CheckBox101.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox101.TabIndex = 14
        Me.CheckBox101.Tag = "20"
        Me.CheckBox101.Text = "Prevendite"
        Me.CheckBox101.UseVisualStyleBackColor = True
        '
        'CheckBox102
        '
        Me.CheckBox102.AutoSize = True
        Me.CheckBox102.Location = New System.Drawing.Point(331, 91)
        Me.CheckBox102.Name = "CheckBox102"
        Me.CheckBox102.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox102.TabIndex = 15
        Me.CheckBox102.Tag = "21"
        Me.CheckBox102.Text = "Azione Preventiva"
        Me.CheckBox102.UseVisualStyleBackColor = True
        '
        'CheckBox103
        '
        Me.CheckBox103.AutoSize = True
        Me.CheckBox103.Location = New System.Drawing.Point(331, 114)
        Me.CheckBox103.Name = "CheckBox103"
        Me.CheckBox103.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox103.TabIndex = 16
        Me.CheckBox103.Tag = "22"
        Me.CheckBox103.Text = "Decontatori"
        Me.CheckBox103.UseVisualStyleBackColor = True
        '
        'CheckBox104
        '
        Me.CheckBox104.AutoSize = True
        Me.CheckBox104.Location = New System.Drawing.Point(331, 137)
        Me.CheckBox104.Name = "CheckBox104"
        Me.CheckBox104.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox104.TabIndex = 17
        Me.CheckBox104.Tag = "23"
        Me.CheckBox104.Text = "Orologio"
        Me.CheckBox104.UseVisualStyleBackColor = True
        '
        'CheckBox105
        '
        Me.CheckBox105.AutoSize = True
        Me.CheckBox105.Location = New System.Drawing.Point(331, 160)
        Me.CheckBox105.Name = "CheckBox105"
        Me.CheckBox105.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox105.TabIndex = 18
        Me.CheckBox105.Tag = "24"
        Me.CheckBox105.Text = "Connessione Remota"
        Me.CheckBox105.UseVisualStyleBackColor = True
        '
        'CheckBox106
        '
        Me.CheckBox106.AutoSize = True
        Me.CheckBox106.Location = New System.Drawing.Point(331, 183)
        Me.CheckBox106.Name = "CheckBox106"
        Me.CheckBox106.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox106.TabIndex = 19
        Me.CheckBox106.Tag = "25"
        Me.CheckBox106.Text = "Dati Default"
        Me.CheckBox106.UseVisualStyleBackColor = True
        '
        'CheckBox107
        '
        Me.CheckBox107.AutoSize = True
        Me.CheckBox107.Location = New System.Drawing.Point(331, 206)
        Me.CheckBox107.Name = "CheckBox107"
        Me.CheckBox107.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox107.TabIndex = 20
        Me.CheckBox107.Tag = "26"
        Me.CheckBox107.Text = "Promozioni"
        Me.CheckBox107.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.GroupBox2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(865, 544)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Tag = "3"
        Me.TabPage2.Text = "Dosi"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.CheckBox108)
        Me.GroupBox2.Controls.Add(Me.CheckBox109)
        Me.GroupBox2.Controls.Add(Me.CheckBox110)
        Me.GroupBox2.Controls.Add(Me.CheckBox111)
        Me.GroupBox2.Controls.Add(Me.CheckBox112)
        Me.GroupBox2.Controls.Add(Me.CheckBox113)
        Me.GroupBox2.Controls.Add(Me.CheckBox114)
        Me.GroupBox2.Controls.Add(Me.CheckBox115)
        Me.GroupBox2.Controls.Add(Me.CheckBox116)
        Me.GroupBox2.Controls.Add(Me.CheckBox117)
        Me.GroupBox2.Controls.Add(Me.CheckBox118)
        Me.GroupBox2.Controls.Add(Me.CheckBox119)
        Me.GroupBox2.Controls.Add(Me.CheckBox120)
        Me.GroupBox2.Controls.Add(Me.CheckBox121)
        Me.GroupBox2.Controls.Add(Me.CheckBox122)
        Me.GroupBox2.Controls.Add(Me.CheckBox123)
        Me.GroupBox2.Controls.Add(Me.CheckBox124)
        Me.GroupBox2.Controls.Add(Me.CheckBox125)
        Me.GroupBox2.Controls.Add(Me.CheckBox126)
        Me.GroupBox2.Controls.Add(Me.CheckBox127)
        Me.GroupBox2.Controls.Add(Me.CheckBox128)
        Me.GroupBox2.Controls.Add(Me.CheckBox129)
        Me.GroupBox2.Controls.Add(Me.CheckBox130)
        Me.GroupBox2.Controls.Add(Me.CheckBox131)
        Me.GroupBox2.Location = New System.Drawing.Point(66, 55)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(643, 399)
        Me.GroupBox2.TabIndex = 109
        Me.GroupBox2.TabStop = False
        '
        'CheckBox108
        '
        Me.CheckBox108.AutoSize = True
        Me.CheckBox108.Location = New System.Drawing.Point(22, 22)
        Me.CheckBox108.Name = "CheckBox108"
        Me.CheckBox108.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox108.TabIndex = 0
        Me.CheckBox108.Tag = "27"
        Me.CheckBox108.Text = "Dosi Bevanda 1"
        Me.CheckBox108.UseVisualStyleBackColor = True
        '
        'CheckBox109
        '
        Me.CheckBox109.AutoSize = True
        Me.CheckBox109.Location = New System.Drawing.Point(22, 45)
        Me.CheckBox109.Name = "CheckBox109"
        Me.CheckBox109.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox109.TabIndex = 1
        Me.CheckBox109.Tag = "28"
        Me.CheckBox109.Text = "Dosi Bevanda 2"
        Me.CheckBox109.UseVisualStyleBackColor = True
        '
        'CheckBox110
        '
        Me.CheckBox110.AutoSize = True
        Me.CheckBox110.Location = New System.Drawing.Point(22, 68)
        Me.CheckBox110.Name = "CheckBox110"
        Me.CheckBox110.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox110.TabIndex = 2
        Me.CheckBox110.Tag = "29"
        Me.CheckBox110.Text = "Dosi Bevanda 3"
        Me.CheckBox110.UseVisualStyleBackColor = True
        '
        'CheckBox111
        '
        Me.CheckBox111.AutoSize = True
        Me.CheckBox111.Location = New System.Drawing.Point(22, 91)
        Me.CheckBox111.Name = "CheckBox111"
        Me.CheckBox111.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox111.TabIndex = 3
        Me.CheckBox111.Tag = "30"
        Me.CheckBox111.Text = "Dosi Bevanda 4"
        Me.CheckBox111.UseVisualStyleBackColor = True
        '
        'CheckBox112
        '
        Me.CheckBox112.AutoSize = True
        Me.CheckBox112.Location = New System.Drawing.Point(22, 114)
        Me.CheckBox112.Name = "CheckBox112"
        Me.CheckBox112.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox112.TabIndex = 4
        Me.CheckBox112.Tag = "31"
        Me.CheckBox112.Text = "Dosi Bevanda 5"
        Me.CheckBox112.UseVisualStyleBackColor = True
        '
        'CheckBox113
        '
        Me.CheckBox113.AutoSize = True
        Me.CheckBox113.Location = New System.Drawing.Point(22, 137)
        Me.CheckBox113.Name = "CheckBox113"
        Me.CheckBox113.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox113.TabIndex = 5
        Me.CheckBox113.Tag = "32"
        Me.CheckBox113.Text = "Dosi Bevanda 6"
        Me.CheckBox113.UseVisualStyleBackColor = True
        '
        'CheckBox114
        '
        Me.CheckBox114.AutoSize = True
        Me.CheckBox114.Location = New System.Drawing.Point(22, 160)
        Me.CheckBox114.Name = "CheckBox114"
        Me.CheckBox114.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox114.TabIndex = 6
        Me.CheckBox114.Tag = "33"
        Me.CheckBox114.Text = "Dosi Bevanda 7"
        Me.CheckBox114.UseVisualStyleBackColor = True
        '
        'CheckBox115
        '
        Me.CheckBox115.AutoSize = True
        Me.CheckBox115.Location = New System.Drawing.Point(22, 183)
        Me.CheckBox115.Name = "CheckBox115"
        Me.CheckBox115.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox115.TabIndex = 7
        Me.CheckBox115.Tag = "34"
        Me.CheckBox115.Text = "Dosi Bevanda 8"
        Me.CheckBox115.UseVisualStyleBackColor = True
        '
        'CheckBox116
        '
        Me.CheckBox116.AutoSize = True
        Me.CheckBox116.Location = New System.Drawing.Point(22, 206)
        Me.CheckBox116.Name = "CheckBox116"
        Me.CheckBox116.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox116.TabIndex = 8
        Me.CheckBox116.Tag = "35"
        Me.CheckBox116.Text = "Dosi Bevanda 9"
        Me.CheckBox116.UseVisualStyleBackColor = True
        '
        'CheckBox117
        '
        Me.CheckBox117.AutoSize = True
        Me.CheckBox117.Location = New System.Drawing.Point(22, 229)
        Me.CheckBox117.Name = "CheckBox117"
        Me.CheckBox117.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox117.TabIndex = 9
        Me.CheckBox117.Tag = "36"
        Me.CheckBox117.Text = "Dosi Bevanda 10"
        Me.CheckBox117.UseVisualStyleBackColor = True
        '
        'CheckBox118
        '
        Me.CheckBox118.AutoSize = True
        Me.CheckBox118.Location = New System.Drawing.Point(22, 252)
        Me.CheckBox118.Name = "CheckBox118"
        Me.CheckBox118.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox118.TabIndex = 10
        Me.CheckBox118.Tag = "37"
        Me.CheckBox118.Text = "Dosi Bevanda 11"
        Me.CheckBox118.UseVisualStyleBackColor = True
        '
        'CheckBox119
        '
        Me.CheckBox119.AutoSize = True
        Me.CheckBox119.Location = New System.Drawing.Point(22, 275)
        Me.CheckBox119.Name = "CheckBox119"
        Me.CheckBox119.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox119.TabIndex = 11
        Me.CheckBox119.Tag = "38"
        Me.CheckBox119.Text = "Dosi Bevanda 12"
        Me.CheckBox119.UseVisualStyleBackColor = True
        '
        'CheckBox120
        '
        Me.CheckBox120.AutoSize = True
        Me.CheckBox120.Location = New System.Drawing.Point(331, 22)
        Me.CheckBox120.Name = "CheckBox120"
        Me.CheckBox120.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox120.TabIndex = 12
        Me.CheckBox120.Tag = "39"
        Me.CheckBox120.Text = "Dosi Bevanda 13"
        Me.CheckBox120.UseVisualStyleBackColor = True
        '
        'CheckBox121
        '
        Me.CheckBox121.AutoSize = True
        Me.CheckBox121.Location = New System.Drawing.Point(331, 45)
        Me.CheckBox121.Name = "CheckBox121"
        Me.CheckBox121.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox121.TabIndex = 13
        Me.CheckBox121.Tag = "40"
        Me.CheckBox121.Text = "Dosi Bevanda 14"
        Me.CheckBox121.UseVisualStyleBackColor = True
        '
        'CheckBox122
        '
        Me.CheckBox122.AutoSize = True
        Me.CheckBox122.Location = New System.Drawing.Point(331, 68)
        Me.CheckBox122.Name = "CheckBox122"
        Me.CheckBox122.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox122.TabIndex = 14
        Me.CheckBox122.Tag = "41"
        Me.CheckBox122.Text = "Dosi Bevanda 15"
        Me.CheckBox122.UseVisualStyleBackColor = True
        '
        'CheckBox123
        '
        Me.CheckBox123.AutoSize = True
        Me.CheckBox123.Location = New System.Drawing.Point(331, 91)
        Me.CheckBox123.Name = "CheckBox123"
        Me.CheckBox123.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox123.TabIndex = 15
        Me.CheckBox123.Tag = "42"
        Me.CheckBox123.Text = "Dosi Bevanda 16"
        Me.CheckBox123.UseVisualStyleBackColor = True
        '
        'CheckBox124
        '
        Me.CheckBox124.AutoSize = True
        Me.CheckBox124.Location = New System.Drawing.Point(331, 114)
        Me.CheckBox124.Name = "CheckBox124"
        Me.CheckBox124.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox124.TabIndex = 16
        Me.CheckBox124.Tag = "43"
        Me.CheckBox124.Text = "Dosi Bevanda 17"
        Me.CheckBox124.UseVisualStyleBackColor = True
        '
        'CheckBox125
        '
        Me.CheckBox125.AutoSize = True
        Me.CheckBox125.Location = New System.Drawing.Point(331, 137)
        Me.CheckBox125.Name = "CheckBox125"
        Me.CheckBox125.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox125.TabIndex = 17
        Me.CheckBox125.Tag = "44"
        Me.CheckBox125.Text = "Dosi Bevanda 18"
        Me.CheckBox125.UseVisualStyleBackColor = True
        '
        'CheckBox126
        '
        Me.CheckBox126.AutoSize = True
        Me.CheckBox126.Location = New System.Drawing.Point(331, 160)
        Me.CheckBox126.Name = "CheckBox126"
        Me.CheckBox126.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox126.TabIndex = 18
        Me.CheckBox126.Tag = "45"
        Me.CheckBox126.Text = "Dosi Bevanda 19"
        Me.CheckBox126.UseVisualStyleBackColor = True
        '
        'CheckBox127
        '
        Me.CheckBox127.AutoSize = True
        Me.CheckBox127.Location = New System.Drawing.Point(331, 183)
        Me.CheckBox127.Name = "CheckBox127"
        Me.CheckBox127.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox127.TabIndex = 19
        Me.CheckBox127.Tag = "46"
        Me.CheckBox127.Text = "Dosi Bevanda 20"
        Me.CheckBox127.UseVisualStyleBackColor = True
        '
        'CheckBox128
        '
        Me.CheckBox128.AutoSize = True
        Me.CheckBox128.Location = New System.Drawing.Point(331, 206)
        Me.CheckBox128.Name = "CheckBox128"
        Me.CheckBox128.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox128.TabIndex = 20
        Me.CheckBox128.Tag = "47"
        Me.CheckBox128.Text = "Dosi Bevanda 21"
        Me.CheckBox128.UseVisualStyleBackColor = True
        '
        'CheckBox129
        '
        Me.CheckBox129.AutoSize = True
        Me.CheckBox129.Location = New System.Drawing.Point(331, 229)
        Me.CheckBox129.Name = "CheckBox129"
        Me.CheckBox129.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox129.TabIndex = 21
        Me.CheckBox129.Tag = "48"
        Me.CheckBox129.Text = "Dosi Bevanda 22"
        Me.CheckBox129.UseVisualStyleBackColor = True
        '
        'CheckBox130
        '
        Me.CheckBox130.AutoSize = True
        Me.CheckBox130.Location = New System.Drawing.Point(331, 252)
        Me.CheckBox130.Name = "CheckBox130"
        Me.CheckBox130.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox130.TabIndex = 22
        Me.CheckBox130.Tag = "49"
        Me.CheckBox130.Text = "Dosi Bevanda 23"
        Me.CheckBox130.UseVisualStyleBackColor = True
        '
        'CheckBox131
        '
        Me.CheckBox131.AutoSize = True
        Me.CheckBox131.Location = New System.Drawing.Point(331, 275)
        Me.CheckBox131.Name = "CheckBox131"
        Me.CheckBox131.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox131.TabIndex = 23
        Me.CheckBox131.Tag = "50"
        Me.CheckBox131.Text = "Dosi Bevanda 24"
        Me.CheckBox131.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.GroupBox3)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(865, 544)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Tag = "4"
        Me.TabPage3.Text = "Vendite"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.CheckBox132)
        Me.GroupBox3.Controls.Add(Me.CheckBox133)
        Me.GroupBox3.Controls.Add(Me.CheckBox134)
        Me.GroupBox3.Controls.Add(Me.CheckBox135)
        Me.GroupBox3.Controls.Add(Me.CheckBox136)
        Me.GroupBox3.Controls.Add(Me.CheckBox137)
        Me.GroupBox3.Controls.Add(Me.CheckBox138)
        Me.GroupBox3.Controls.Add(Me.CheckBox139)
        Me.GroupBox3.Controls.Add(Me.CheckBox140)
        Me.GroupBox3.Controls.Add(Me.CheckBox141)
        Me.GroupBox3.Controls.Add(Me.CheckBox142)
        Me.GroupBox3.Controls.Add(Me.CheckBox143)
        Me.GroupBox3.Controls.Add(Me.CheckBox144)
        Me.GroupBox3.Controls.Add(Me.CheckBox145)
        Me.GroupBox3.Controls.Add(Me.CheckBox146)
        Me.GroupBox3.Controls.Add(Me.CheckBox147)
        Me.GroupBox3.Controls.Add(Me.CheckBox148)
        Me.GroupBox3.Controls.Add(Me.CheckBox149)
        Me.GroupBox3.Controls.Add(Me.CheckBox150)
        Me.GroupBox3.Controls.Add(Me.CheckBox151)
        Me.GroupBox3.Controls.Add(Me.CheckBox152)
        Me.GroupBox3.Location = New System.Drawing.Point(66, 55)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(643, 399)
        Me.GroupBox3.TabIndex = 110
        Me.GroupBox3.TabStop = False
        '
        'CheckBox132
        '
        Me.CheckBox132.AutoSize = True
        Me.CheckBox132.Location = New System.Drawing.Point(22, 22)
        Me.CheckBox132.Name = "CheckBox132"
        Me.CheckBox132.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox132.TabIndex = 0
        Me.CheckBox132.Tag = "51"
        Me.CheckBox132.Text = "Programmazione Gruppi"
        Me.CheckBox132.UseVisualStyleBackColor = True
        '
        'CheckBox133
        '
        Me.CheckBox133.AutoSize = True
        Me.CheckBox133.Location = New System.Drawing.Point(22, 45)
        Me.CheckBox133.Name = "CheckBox133"
        Me.CheckBox133.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox133.TabIndex = 1
        Me.CheckBox133.Tag = "52"
        Me.CheckBox133.Text = "Sistemi di Pagamento"
        Me.CheckBox133.UseVisualStyleBackColor = True
        '
        'CheckBox134
        '
        Me.CheckBox134.AutoSize = True
        Me.CheckBox134.Location = New System.Drawing.Point(22, 68)
        Me.CheckBox134.Name = "CheckBox134"
        Me.CheckBox134.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox134.TabIndex = 2
        Me.CheckBox134.Tag = "53"
        Me.CheckBox134.Text = "Linea Abilitazioni Monete"
        Me.CheckBox134.UseVisualStyleBackColor = True
        '
        'CheckBox135
        '
        Me.CheckBox135.AutoSize = True
        Me.CheckBox135.Location = New System.Drawing.Point(22, 91)
        Me.CheckBox135.Name = "CheckBox135"
        Me.CheckBox135.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox135.TabIndex = 3
        Me.CheckBox135.Tag = "54"
        Me.CheckBox135.Text = "Linea Abilitazioni Banconote"
        Me.CheckBox135.UseVisualStyleBackColor = True
        '
        'CheckBox136
        '
        Me.CheckBox136.AutoSize = True
        Me.CheckBox136.Location = New System.Drawing.Point(22, 114)
        Me.CheckBox136.Name = "CheckBox136"
        Me.CheckBox136.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox136.TabIndex = 4
        Me.CheckBox136.Tag = "55"
        Me.CheckBox136.Text = "Accendi/Spegni"
        Me.CheckBox136.UseVisualStyleBackColor = True
        '
        'CheckBox137
        '
        Me.CheckBox137.AutoSize = True
        Me.CheckBox137.Location = New System.Drawing.Point(22, 137)
        Me.CheckBox137.Name = "CheckBox137"
        Me.CheckBox137.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox137.TabIndex = 5
        Me.CheckBox137.Tag = "56"
        Me.CheckBox137.Text = "Lavaggi"
        Me.CheckBox137.UseVisualStyleBackColor = True
        '
        'CheckBox138
        '
        Me.CheckBox138.AutoSize = True
        Me.CheckBox138.Location = New System.Drawing.Point(22, 160)
        Me.CheckBox138.Name = "CheckBox138"
        Me.CheckBox138.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox138.TabIndex = 6
        Me.CheckBox138.Tag = "57"
        Me.CheckBox138.Text = "Incasso Caldo"
        Me.CheckBox138.UseVisualStyleBackColor = True
        '
        'CheckBox139
        '
        Me.CheckBox139.AutoSize = True
        Me.CheckBox139.Location = New System.Drawing.Point(22, 183)
        Me.CheckBox139.Name = "CheckBox139"
        Me.CheckBox139.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox139.TabIndex = 7
        Me.CheckBox139.Tag = "58"
        Me.CheckBox139.Text = "Incasso Snack"
        Me.CheckBox139.UseVisualStyleBackColor = True
        '
        'CheckBox140
        '
        Me.CheckBox140.AutoSize = True
        Me.CheckBox140.Location = New System.Drawing.Point(22, 206)
        Me.CheckBox140.Name = "CheckBox140"
        Me.CheckBox140.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox140.TabIndex = 8
        Me.CheckBox140.Tag = "59"
        Me.CheckBox140.Text = "Incasso Totale"
        Me.CheckBox140.UseVisualStyleBackColor = True
        '
        'CheckBox141
        '
        Me.CheckBox141.AutoSize = True
        Me.CheckBox141.Location = New System.Drawing.Point(22, 229)
        Me.CheckBox141.Name = "CheckBox141"
        Me.CheckBox141.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox141.TabIndex = 9
        Me.CheckBox141.Tag = "60"
        Me.CheckBox141.Text = "Sconto"
        Me.CheckBox141.UseVisualStyleBackColor = True
        '
        'CheckBox142
        '
        Me.CheckBox142.AutoSize = True
        Me.CheckBox142.Location = New System.Drawing.Point(22, 252)
        Me.CheckBox142.Name = "CheckBox142"
        Me.CheckBox142.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox142.TabIndex = 10
        Me.CheckBox142.Tag = "61"
        Me.CheckBox142.Text = "Overpay"
        Me.CheckBox142.UseVisualStyleBackColor = True
        '
        'CheckBox143
        '
        Me.CheckBox143.AutoSize = True
        Me.CheckBox143.Location = New System.Drawing.Point(22, 275)
        Me.CheckBox143.Name = "CheckBox143"
        Me.CheckBox143.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox143.TabIndex = 11
        Me.CheckBox143.Tag = "62"
        Me.CheckBox143.Text = "Battute Totali"
        Me.CheckBox143.UseVisualStyleBackColor = True
        '
        'CheckBox144
        '
        Me.CheckBox144.AutoSize = True
        Me.CheckBox144.Location = New System.Drawing.Point(331, 22)
        Me.CheckBox144.Name = "CheckBox144"
        Me.CheckBox144.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox144.TabIndex = 12
        Me.CheckBox144.Tag = "63"
        Me.CheckBox144.Text = "Battute Pagate"
        Me.CheckBox144.UseVisualStyleBackColor = True
        '
        'CheckBox145
        '
        Me.CheckBox145.AutoSize = True
        Me.CheckBox145.Location = New System.Drawing.Point(331, 45)
        Me.CheckBox145.Name = "CheckBox145"
        Me.CheckBox145.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox145.TabIndex = 13
        Me.CheckBox145.Tag = "64"
        Me.CheckBox145.Text = "Battute G"
        Me.CheckBox145.UseVisualStyleBackColor = True
        '
        'CheckBox146
        '
        Me.CheckBox146.AutoSize = True
        Me.CheckBox146.Location = New System.Drawing.Point(331, 68)
        Me.CheckBox146.Name = "CheckBox146"
        Me.CheckBox146.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox146.TabIndex = 14
        Me.CheckBox146.Tag = "65"
        Me.CheckBox146.Text = "Battute B"
        Me.CheckBox146.UseVisualStyleBackColor = True
        '
        'CheckBox147
        '
        Me.CheckBox147.AutoSize = True
        Me.CheckBox147.Location = New System.Drawing.Point(331, 91)
        Me.CheckBox147.Name = "CheckBox147"
        Me.CheckBox147.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox147.TabIndex = 15
        Me.CheckBox147.Tag = "66"
        Me.CheckBox147.Text = "Battute P"
        Me.CheckBox147.UseVisualStyleBackColor = True
        '
        'CheckBox148
        '
        Me.CheckBox148.AutoSize = True
        Me.CheckBox148.Location = New System.Drawing.Point(331, 114)
        Me.CheckBox148.Name = "CheckBox148"
        Me.CheckBox148.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox148.TabIndex = 16
        Me.CheckBox148.Tag = "67"
        Me.CheckBox148.Text = "Preselezioni"
        Me.CheckBox148.UseVisualStyleBackColor = True
        '
        'CheckBox149
        '
        Me.CheckBox149.AutoSize = True
        Me.CheckBox149.Location = New System.Drawing.Point(331, 137)
        Me.CheckBox149.Name = "CheckBox149"
        Me.CheckBox149.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox149.TabIndex = 17
        Me.CheckBox149.Tag = "68"
        Me.CheckBox149.Text = "Monete"
        Me.CheckBox149.UseVisualStyleBackColor = True
        '
        'CheckBox150
        '
        Me.CheckBox150.AutoSize = True
        Me.CheckBox150.Location = New System.Drawing.Point(331, 160)
        Me.CheckBox150.Name = "CheckBox150"
        Me.CheckBox150.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox150.TabIndex = 18
        Me.CheckBox150.Tag = "69"
        Me.CheckBox150.Text = "Banconote"
        Me.CheckBox150.UseVisualStyleBackColor = True
        '
        'CheckBox151
        '
        Me.CheckBox151.AutoSize = True
        Me.CheckBox151.Location = New System.Drawing.Point(331, 183)
        Me.CheckBox151.Name = "CheckBox151"
        Me.CheckBox151.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox151.TabIndex = 19
        Me.CheckBox151.Tag = "70"
        Me.CheckBox151.Text = "Codice Vendite"
        Me.CheckBox151.UseVisualStyleBackColor = True
        '
        'CheckBox152
        '
        Me.CheckBox152.AutoSize = True
        Me.CheckBox152.Location = New System.Drawing.Point(331, 206)
        Me.CheckBox152.Name = "CheckBox152"
        Me.CheckBox152.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox152.TabIndex = 20
        Me.CheckBox152.Tag = "71"
        Me.CheckBox152.Text = "Audit Gettoni"
        Me.CheckBox152.UseVisualStyleBackColor = True
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.GroupBox4)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(865, 544)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Tag = "5"
        Me.TabPage4.Text = "Preselezioni"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.CheckBox153)
        Me.GroupBox4.Controls.Add(Me.CheckBox154)
        Me.GroupBox4.Controls.Add(Me.CheckBox155)
        Me.GroupBox4.Controls.Add(Me.CheckBox156)
        Me.GroupBox4.Controls.Add(Me.CheckBox157)
        Me.GroupBox4.Controls.Add(Me.CheckBox158)
        Me.GroupBox4.Controls.Add(Me.CheckBox159)
        Me.GroupBox4.Controls.Add(Me.CheckBox160)
        Me.GroupBox4.Controls.Add(Me.CheckBox161)
        Me.GroupBox4.Controls.Add(Me.CheckBox162)
        Me.GroupBox4.Controls.Add(Me.CheckBox163)
        Me.GroupBox4.Controls.Add(Me.CheckBox164)
        Me.GroupBox4.Location = New System.Drawing.Point(66, 55)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(643, 399)
        Me.GroupBox4.TabIndex = 111
        Me.GroupBox4.TabStop = False
        '
        'CheckBox153
        '
        Me.CheckBox153.AutoSize = True
        Me.CheckBox153.Location = New System.Drawing.Point(22, 22)
        Me.CheckBox153.Name = "CheckBox153"
        Me.CheckBox153.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox153.TabIndex = 0
        Me.CheckBox153.Tag = "72"
        Me.CheckBox153.Text = "Preselezione 1"
        Me.CheckBox153.UseVisualStyleBackColor = True
        '
        'CheckBox154
        '
        Me.CheckBox154.AutoSize = True
        Me.CheckBox154.Location = New System.Drawing.Point(22, 45)
        Me.CheckBox154.Name = "CheckBox154"
        Me.CheckBox154.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox154.TabIndex = 1
        Me.CheckBox154.Tag = "73"
        Me.CheckBox154.Text = "Preselezione 2"
        Me.CheckBox154.UseVisualStyleBackColor = True
        '
        'CheckBox155
        '
        Me.CheckBox155.AutoSize = True
        Me.CheckBox155.Location = New System.Drawing.Point(22, 68)
        Me.CheckBox155.Name = "CheckBox155"
        Me.CheckBox155.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox155.TabIndex = 2
        Me.CheckBox155.Tag = "74"
        Me.CheckBox155.Text = "Preselezione 3"
        Me.CheckBox155.UseVisualStyleBackColor = True
        '
        'CheckBox156
        '
        Me.CheckBox156.AutoSize = True
        Me.CheckBox156.Location = New System.Drawing.Point(22, 91)
        Me.CheckBox156.Name = "CheckBox156"
        Me.CheckBox156.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox156.TabIndex = 3
        Me.CheckBox156.Tag = "75"
        Me.CheckBox156.Text = "Preselezione 4"
        Me.CheckBox156.UseVisualStyleBackColor = True
        '
        'CheckBox157
        '
        Me.CheckBox157.AutoSize = True
        Me.CheckBox157.Location = New System.Drawing.Point(22, 114)
        Me.CheckBox157.Name = "CheckBox157"
        Me.CheckBox157.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox157.TabIndex = 4
        Me.CheckBox157.Tag = "76"
        Me.CheckBox157.Text = "Preselezione 5"
        Me.CheckBox157.UseVisualStyleBackColor = True
        '
        'CheckBox158
        '
        Me.CheckBox158.AutoSize = True
        Me.CheckBox158.Location = New System.Drawing.Point(22, 137)
        Me.CheckBox158.Name = "CheckBox158"
        Me.CheckBox158.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox158.TabIndex = 5
        Me.CheckBox158.Tag = "77"
        Me.CheckBox158.Text = "Preselezione 6"
        Me.CheckBox158.UseVisualStyleBackColor = True
        '
        'CheckBox159
        '
        Me.CheckBox159.AutoSize = True
        Me.CheckBox159.Location = New System.Drawing.Point(22, 160)
        Me.CheckBox159.Name = "CheckBox159"
        Me.CheckBox159.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox159.TabIndex = 6
        Me.CheckBox159.Tag = "78"
        Me.CheckBox159.Text = "Preselezione 7"
        Me.CheckBox159.UseVisualStyleBackColor = True
        '
        'CheckBox160
        '
        Me.CheckBox160.AutoSize = True
        Me.CheckBox160.Location = New System.Drawing.Point(22, 183)
        Me.CheckBox160.Name = "CheckBox160"
        Me.CheckBox160.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox160.TabIndex = 7
        Me.CheckBox160.Tag = "79"
        Me.CheckBox160.Text = "Preselezione 8"
        Me.CheckBox160.UseVisualStyleBackColor = True
        '
        'CheckBox161
        '
        Me.CheckBox161.AutoSize = True
        Me.CheckBox161.Location = New System.Drawing.Point(22, 206)
        Me.CheckBox161.Name = "CheckBox161"
        Me.CheckBox161.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox161.TabIndex = 8
        Me.CheckBox161.Tag = "80"
        Me.CheckBox161.Text = "Preselezione 9"
        Me.CheckBox161.UseVisualStyleBackColor = True
        '
        'CheckBox162
        '
        Me.CheckBox162.AutoSize = True
        Me.CheckBox162.Location = New System.Drawing.Point(22, 229)
        Me.CheckBox162.Name = "CheckBox162"
        Me.CheckBox162.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox162.TabIndex = 9
        Me.CheckBox162.Tag = "81"
        Me.CheckBox162.Text = "Preselezione 10"
        Me.CheckBox162.UseVisualStyleBackColor = True
        '
        'CheckBox163
        '
        Me.CheckBox163.AutoSize = True
        Me.CheckBox163.Location = New System.Drawing.Point(22, 252)
        Me.CheckBox163.Name = "CheckBox163"
        Me.CheckBox163.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox163.TabIndex = 10
        Me.CheckBox163.Tag = "82"
        Me.CheckBox163.Text = "Preselezione 11"
        Me.CheckBox163.UseVisualStyleBackColor = True
        '
        'CheckBox164
        '
        Me.CheckBox164.AutoSize = True
        Me.CheckBox164.Location = New System.Drawing.Point(22, 275)
        Me.CheckBox164.Name = "CheckBox164"
        Me.CheckBox164.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox164.TabIndex = 11
        Me.CheckBox164.Tag = "83"
        Me.CheckBox164.Text = "Preselezione 12"
        Me.CheckBox164.UseVisualStyleBackColor = True
        '
        'Timer1
        '
        Me.Timer1.Interval = 500
        '
        'Slabel0
        '
        Me.Slabel0.BackColor = System.Drawing.Color.Red
        Me.Slabel0.Location = New System.Drawing.Point(10, 578)
        Me.Slabel0.Name = "Slabel0"
        Me.Slabel0.Size = New System.Drawing.Size(61, 5)
        Me.Slabel0.TabIndex = 2
        Me.Slabel0.Visible = False
        '
        'Slabel1
        '
        Me.Slabel1.BackColor = System.Drawing.Color.Red
        Me.Slabel1.Location = New System.Drawing.Point(80, 578)
        Me.Slabel1.Name = "Slabel1"
        Me.Slabel1.Size = New System.Drawing.Size(61, 5)
        Me.Slabel1.TabIndex = 3
        Me.Slabel1.Visible = False
        '
        'frmMenuRidotto
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(893, 583)
        Me.Controls.Add(Me.Slabel1)
        Me.Controls.Add(Me.Slabel0)
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "frmMenuRidotto"
        Me.Tag = "1"
        Me.Text = "Menu ridotto"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox87 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox88 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox89 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox90 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox91 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox92 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox93 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox94 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox95 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox96 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox97 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox98 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox99 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox100 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox101 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox102 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox103 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox104 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox105 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox106 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox107 As System.Windows.Forms.CheckBox
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox108 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox109 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox110 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox111 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox112 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox113 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox114 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox115 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox116 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox117 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox118 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox119 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox120 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox121 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox122 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox123 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox124 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox125 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox126 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox127 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox128 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox129 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox130 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox131 As System.Windows.Forms.CheckBox
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox132 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox133 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox134 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox135 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox136 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox137 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox138 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox139 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox140 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox141 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox142 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox143 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox144 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox145 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox146 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox147 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox148 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox149 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox150 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox151 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox152 As System.Windows.Forms.CheckBox
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox153 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox154 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox155 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox156 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox157 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox158 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox159 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox160 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox161 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox162 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox163 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox164 As System.Windows.Forms.CheckBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Public WithEvents Slabel0 As System.Windows.Forms.Label
    Public WithEvents Slabel1 As System.Windows.Forms.Label
End Class
