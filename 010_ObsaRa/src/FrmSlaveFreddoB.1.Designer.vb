Partial Class FrmSlaveFreddoB
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    ' Creates every control that the class declares and places what Parts 2 to 8 leave unplaced (the
    ' tab control, the first page and its parameter groups), then calls the parts in order.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.FullCtr66 = New ObsaRa.FullCtr
        Me.Label27 = New System.Windows.Forms.Label
        Me.FullCtr65 = New ObsaRa.FullCtr
        Me.Label28 = New System.Windows.Forms.Label
        Me.FullCtr64 = New ObsaRa.FullCtr
        Me.Label29 = New System.Windows.Forms.Label
        Me.FullCtr63 = New ObsaRa.FullCtr
        Me.Label30 = New System.Windows.Forms.Label
        Me.FullCtr62 = New ObsaRa.FullCtr
        Me.Label31 = New System.Windows.Forms.Label
        Me.FullCtr61 = New ObsaRa.FullCtr
        Me.Label32 = New System.Windows.Forms.Label
        Me.FullCtr60 = New ObsaRa.FullCtr
        Me.Label22 = New System.Windows.Forms.Label
        Me.FullCtr79 = New ObsaRa.FullCtr
        Me.Label21 = New System.Windows.Forms.Label
        Me.FullCtr78 = New ObsaRa.FullCtr
        Me.Label20 = New System.Windows.Forms.Label
        Me.FullCtr77 = New ObsaRa.FullCtr
        Me.Label19 = New System.Windows.Forms.Label
        Me.FullCtr76 = New ObsaRa.FullCtr
        Me.Label18 = New System.Windows.Forms.Label
        Me.FullCtr75 = New ObsaRa.FullCtr
        Me.Label17 = New System.Windows.Forms.Label
        Me.FullCtr74 = New ObsaRa.FullCtr
        Me.Label16 = New System.Windows.Forms.Label
        Me.FullCtr73 = New ObsaRa.FullCtr
        Me.Label15 = New System.Windows.Forms.Label
        Me.FullCtr72 = New ObsaRa.FullCtr
        Me.FullCtr71 = New ObsaRa.FullCtr
        Me.Label13 = New System.Windows.Forms.Label
        Me.FullCtr70 = New ObsaRa.FullCtr
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.Label151 = New System.Windows.Forms.Label
        Me.FullCtr70s = New ObsaRa.FullCtr
        Me.Label152 = New System.Windows.Forms.Label
        Me.FullCtr71s = New ObsaRa.FullCtr
        Me.Label150 = New System.Windows.Forms.Label
        Me.FullCtr72s = New ObsaRa.FullCtr
        Me.Label149 = New System.Windows.Forms.Label
        Me.FullCtr73s = New ObsaRa.FullCtr
        Me.Label148 = New System.Windows.Forms.Label
        Me.FullCtr74s = New ObsaRa.FullCtr
        Me.Label147 = New System.Windows.Forms.Label
        Me.FullCtr75s = New ObsaRa.FullCtr
        Me.Label146 = New System.Windows.Forms.Label
        Me.FullCtr76s = New ObsaRa.FullCtr
        Me.Label145 = New System.Windows.Forms.Label
        Me.FullCtr77s = New ObsaRa.FullCtr
        Me.Label144 = New System.Windows.Forms.Label
        Me.FullCtr78s = New ObsaRa.FullCtr
        Me.Label143 = New System.Windows.Forms.Label
        Me.FullCtr79s = New ObsaRa.FullCtr
        Me.Label142 = New System.Windows.Forms.Label
        Me.FullCtr60s = New ObsaRa.FullCtr
        Me.Label141 = New System.Windows.Forms.Label
        Me.FullCtr61s = New ObsaRa.FullCtr
        Me.Label140 = New System.Windows.Forms.Label
        Me.FullCtr62s = New ObsaRa.FullCtr
        Me.Label139 = New System.Windows.Forms.Label
        Me.FullCtr63s = New ObsaRa.FullCtr
        Me.Label138 = New System.Windows.Forms.Label
        Me.FullCtr64s = New ObsaRa.FullCtr
        Me.Label137 = New System.Windows.Forms.Label
        Me.FullCtr65s = New ObsaRa.FullCtr
        Me.Label136 = New System.Windows.Forms.Label
        Me.FullCtr66s = New ObsaRa.FullCtr
        Me.Label135 = New System.Windows.Forms.Label
        Me.FullCtr67s = New ObsaRa.FullCtr
        Me.Label134 = New System.Windows.Forms.Label
        Me.FullCtr68s = New ObsaRa.FullCtr
        Me.Label133 = New System.Windows.Forms.Label
        Me.FullCtr69s = New ObsaRa.FullCtr
        Me.Label132 = New System.Windows.Forms.Label
        Me.FullCtr50s = New ObsaRa.FullCtr
        Me.Label131 = New System.Windows.Forms.Label
        Me.FullCtr51s = New ObsaRa.FullCtr
        Me.Label130 = New System.Windows.Forms.Label
        Me.FullCtr52s = New ObsaRa.FullCtr
        Me.Label129 = New System.Windows.Forms.Label
        Me.Label88 = New System.Windows.Forms.Label
        Me.FullCtr15s = New ObsaRa.FullCtr
        Me.Label87 = New System.Windows.Forms.Label
        Me.FullCtr14s = New ObsaRa.FullCtr
        Me.Label86 = New System.Windows.Forms.Label
        Me.FullCtr13s = New ObsaRa.FullCtr
        Me.Label85 = New System.Windows.Forms.Label
        Me.FullCtr12s = New ObsaRa.FullCtr
        Me.Label84 = New System.Windows.Forms.Label
        Me.FullCtr11s = New ObsaRa.FullCtr
        Me.Label83 = New System.Windows.Forms.Label
        Me.FullCtr10s = New ObsaRa.FullCtr
        Me.Button1 = New System.Windows.Forms.Button
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.CheckBox12 = New System.Windows.Forms.CheckBox
        Me.Label157 = New System.Windows.Forms.Label
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.CheckBox11 = New System.Windows.Forms.CheckBox
        Me.Label153 = New System.Windows.Forms.Label
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.Label155 = New System.Windows.Forms.Label
        Me.Label156 = New System.Windows.Forms.Label
        Me.FullCtr10E = New ObsaRa.FullCtr
        Me.Label154 = New System.Windows.Forms.Label
        Me.FullCtr11E = New ObsaRa.FullCtr
        Me.Label158 = New System.Windows.Forms.Label
        Me.FullCtr12E = New ObsaRa.FullCtr
        Me.Label159 = New System.Windows.Forms.Label
        Me.FullCtr13E = New ObsaRa.FullCtr
        Me.Label160 = New System.Windows.Forms.Label
        Me.FullCtr14E = New ObsaRa.FullCtr
        Me.Label161 = New System.Windows.Forms.Label
        Me.FullCtr15E = New ObsaRa.FullCtr
        Me.Label162 = New System.Windows.Forms.Label
        Me.FullCtr16E = New ObsaRa.FullCtr
        Me.Label163 = New System.Windows.Forms.Label
        Me.FullCtr17E = New ObsaRa.FullCtr
        Me.Label164 = New System.Windows.Forms.Label
        Me.FullCtr18E = New ObsaRa.FullCtr
        Me.Label165 = New System.Windows.Forms.Label
        Me.FullCtr19E = New ObsaRa.FullCtr
        Me.Label166 = New System.Windows.Forms.Label
        Me.FullCtr29E = New ObsaRa.FullCtr
        Me.Label167 = New System.Windows.Forms.Label
        Me.FullCtr28E = New ObsaRa.FullCtr
        Me.Label168 = New System.Windows.Forms.Label
        Me.FullCtr27E = New ObsaRa.FullCtr
        Me.Label169 = New System.Windows.Forms.Label
        Me.FullCtr26E = New ObsaRa.FullCtr
        Me.Label170 = New System.Windows.Forms.Label
        Me.FullCtr25E = New ObsaRa.FullCtr
        Me.Label171 = New System.Windows.Forms.Label
        Me.FullCtr24E = New ObsaRa.FullCtr
        Me.Label172 = New System.Windows.Forms.Label
        Me.FullCtr23E = New ObsaRa.FullCtr
        Me.Label173 = New System.Windows.Forms.Label
        Me.FullCtr22E = New ObsaRa.FullCtr
        Me.Label174 = New System.Windows.Forms.Label
        Me.FullCtr21E = New ObsaRa.FullCtr
        Me.Label175 = New System.Windows.Forms.Label
        Me.FullCtr20E = New ObsaRa.FullCtr
        Me.Label176 = New System.Windows.Forms.Label
        Me.FullCtr39E = New ObsaRa.FullCtr
        Me.Label177 = New System.Windows.Forms.Label
        Me.FullCtr38E = New ObsaRa.FullCtr
        Me.Label178 = New System.Windows.Forms.Label
        Me.FullCtr37E = New ObsaRa.FullCtr
        Me.Label179 = New System.Windows.Forms.Label
        Me.FullCtr36E = New ObsaRa.FullCtr
        Me.Label180 = New System.Windows.Forms.Label
        Me.FullCtr35E = New ObsaRa.FullCtr
        Me.Label181 = New System.Windows.Forms.Label
        Me.FullCtr34E = New ObsaRa.FullCtr
        Me.Label182 = New System.Windows.Forms.Label
        Me.FullCtr33E = New ObsaRa.FullCtr
        Me.Label183 = New System.Windows.Forms.Label
        Me.FullCtr32E = New ObsaRa.FullCtr
        Me.Label184 = New System.Windows.Forms.Label
        Me.FullCtr31E = New ObsaRa.FullCtr
        Me.Label185 = New System.Windows.Forms.Label
        Me.FullCtr30E = New ObsaRa.FullCtr
        Me.Label186 = New System.Windows.Forms.Label
        Me.FullCtr49E = New ObsaRa.FullCtr
        Me.Label187 = New System.Windows.Forms.Label
        Me.FullCtr48E = New ObsaRa.FullCtr
        Me.Label188 = New System.Windows.Forms.Label
        Me.FullCtr47E = New ObsaRa.FullCtr
        Me.Label189 = New System.Windows.Forms.Label
        Me.FullCtr46E = New ObsaRa.FullCtr
        Me.Label190 = New System.Windows.Forms.Label
        Me.FullCtr45E = New ObsaRa.FullCtr
        Me.Label191 = New System.Windows.Forms.Label
        Me.FullCtr44E = New ObsaRa.FullCtr
        Me.Label192 = New System.Windows.Forms.Label
        Me.FullCtr43E = New ObsaRa.FullCtr
        Me.Label193 = New System.Windows.Forms.Label
        Me.FullCtr42E = New ObsaRa.FullCtr
        Me.Label194 = New System.Windows.Forms.Label
        Me.FullCtr41E = New ObsaRa.FullCtr
        Me.Label195 = New System.Windows.Forms.Label
        Me.FullCtr40E = New ObsaRa.FullCtr
        Me.Label196 = New System.Windows.Forms.Label
        Me.FullCtr59E = New ObsaRa.FullCtr
        Me.Label197 = New System.Windows.Forms.Label
        Me.FullCtr58E = New ObsaRa.FullCtr
        Me.Label198 = New System.Windows.Forms.Label
        Me.FullCtr57E = New ObsaRa.FullCtr
        Me.Label199 = New System.Windows.Forms.Label
        Me.FullCtr56E = New ObsaRa.FullCtr
        Me.Label200 = New System.Windows.Forms.Label
        Me.FullCtr55E = New ObsaRa.FullCtr
        Me.Label201 = New System.Windows.Forms.Label
        Me.FullCtr54E = New ObsaRa.FullCtr
        Me.Label202 = New System.Windows.Forms.Label
        Me.FullCtr53E = New ObsaRa.FullCtr
        Me.Label203 = New System.Windows.Forms.Label
        Me.FullCtr52E = New ObsaRa.FullCtr
        Me.Label204 = New System.Windows.Forms.Label
        Me.FullCtr51E = New ObsaRa.FullCtr
        Me.Label205 = New System.Windows.Forms.Label
        Me.FullCtr50E = New ObsaRa.FullCtr
        Me.Label206 = New System.Windows.Forms.Label
        Me.FullCtr69E = New ObsaRa.FullCtr
        Me.Label207 = New System.Windows.Forms.Label
        Me.FullCtr68E = New ObsaRa.FullCtr
        Me.Label208 = New System.Windows.Forms.Label
        Me.FullCtr67E = New ObsaRa.FullCtr
        Me.Label209 = New System.Windows.Forms.Label
        Me.FullCtr66E = New ObsaRa.FullCtr
        Me.Label210 = New System.Windows.Forms.Label
        Me.FullCtr65E = New ObsaRa.FullCtr
        Me.Label211 = New System.Windows.Forms.Label
        Me.FullCtr64E = New ObsaRa.FullCtr
        Me.Label212 = New System.Windows.Forms.Label
        Me.FullCtr63E = New ObsaRa.FullCtr
        Me.Label213 = New System.Windows.Forms.Label
        Me.FullCtr62E = New ObsaRa.FullCtr
        Me.Label214 = New System.Windows.Forms.Label
        Me.FullCtr61E = New ObsaRa.FullCtr
        Me.Label215 = New System.Windows.Forms.Label
        Me.FullCtr60E = New ObsaRa.FullCtr
        Me.Label216 = New System.Windows.Forms.Label
        Me.FullCtr79E = New ObsaRa.FullCtr
        Me.Label217 = New System.Windows.Forms.Label
        Me.FullCtr78E = New ObsaRa.FullCtr
        Me.Label218 = New System.Windows.Forms.Label
        Me.FullCtr77E = New ObsaRa.FullCtr
        Me.Label219 = New System.Windows.Forms.Label
        Me.FullCtr76E = New ObsaRa.FullCtr
        Me.Label220 = New System.Windows.Forms.Label
        Me.FullCtr75E = New ObsaRa.FullCtr
        Me.Label221 = New System.Windows.Forms.Label
        Me.FullCtr74E = New ObsaRa.FullCtr
        Me.Label222 = New System.Windows.Forms.Label
        Me.FullCtr73E = New ObsaRa.FullCtr
        Me.Label223 = New System.Windows.Forms.Label
        Me.FullCtr72E = New ObsaRa.FullCtr
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label4_0 = New System.Windows.Forms.Label
        Me.Label4_1 = New System.Windows.Forms.Label
        Me.Label4_2 = New System.Windows.Forms.Label
        Me.FullCtr8 = New ObsaRa.FullCtr
        Me.Label4_3 = New System.Windows.Forms.Label
        Me.FullCtr3 = New ObsaRa.FullCtr
        Me.Label4_4 = New System.Windows.Forms.Label
        Me.FullCtr9 = New ObsaRa.FullCtr
        Me.Label4_5 = New System.Windows.Forms.Label
        Me.FullCtr7 = New ObsaRa.FullCtr
        Me.Label4_6 = New System.Windows.Forms.Label
        Me.FullCtr6 = New ObsaRa.FullCtr
        Me.Label3 = New System.Windows.Forms.Label
        Me.FullCtr5 = New ObsaRa.FullCtr
        Me.Label2 = New System.Windows.Forms.Label
        Me.FullCtr4 = New ObsaRa.FullCtr
        Me.FullCtr1 = New ObsaRa.FullCtr
        Me.FullCtr2 = New ObsaRa.FullCtr
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.CheckBox10 = New System.Windows.Forms.CheckBox
        Me.CheckBox9 = New System.Windows.Forms.CheckBox
        Me.CheckBox8 = New System.Windows.Forms.CheckBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.CheckBox7 = New System.Windows.Forms.CheckBox
        Me.CheckBox6 = New System.Windows.Forms.CheckBox
        Me.CheckBox5 = New System.Windows.Forms.CheckBox
        Me.CheckBox4 = New System.Windows.Forms.CheckBox
        Me.CheckBox3 = New System.Windows.Forms.CheckBox
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label73 = New System.Windows.Forms.Label
        Me.FullCtr10 = New ObsaRa.FullCtr
        Me.Label74 = New System.Windows.Forms.Label
        Me.FullCtr11 = New ObsaRa.FullCtr
        Me.Label75 = New System.Windows.Forms.Label
        Me.FullCtr12 = New ObsaRa.FullCtr
        Me.Label76 = New System.Windows.Forms.Label
        Me.FullCtr13 = New ObsaRa.FullCtr
        Me.Label77 = New System.Windows.Forms.Label
        Me.FullCtr14 = New ObsaRa.FullCtr
        Me.Label78 = New System.Windows.Forms.Label
        Me.FullCtr15 = New ObsaRa.FullCtr
        Me.Label79 = New System.Windows.Forms.Label
        Me.FullCtr16 = New ObsaRa.FullCtr
        Me.Label80 = New System.Windows.Forms.Label
        Me.FullCtr17 = New ObsaRa.FullCtr
        Me.Label81 = New System.Windows.Forms.Label
        Me.FullCtr18 = New ObsaRa.FullCtr
        Me.Label82 = New System.Windows.Forms.Label
        Me.FullCtr19 = New ObsaRa.FullCtr
        Me.Label63 = New System.Windows.Forms.Label
        Me.FullCtr29 = New ObsaRa.FullCtr
        Me.Label64 = New System.Windows.Forms.Label
        Me.FullCtr28 = New ObsaRa.FullCtr
        Me.Label65 = New System.Windows.Forms.Label
        Me.FullCtr27 = New ObsaRa.FullCtr
        Me.Label66 = New System.Windows.Forms.Label
        Me.FullCtr26 = New ObsaRa.FullCtr
        Me.Label67 = New System.Windows.Forms.Label
        Me.FullCtr25 = New ObsaRa.FullCtr
        Me.Label68 = New System.Windows.Forms.Label
        Me.FullCtr24 = New ObsaRa.FullCtr
        Me.Label69 = New System.Windows.Forms.Label
        Me.FullCtr23 = New ObsaRa.FullCtr
        Me.Label70 = New System.Windows.Forms.Label
        Me.FullCtr22 = New ObsaRa.FullCtr
        Me.Label71 = New System.Windows.Forms.Label
        Me.FullCtr21 = New ObsaRa.FullCtr
        Me.Label72 = New System.Windows.Forms.Label
        Me.FullCtr20 = New ObsaRa.FullCtr
        Me.Label53 = New System.Windows.Forms.Label
        Me.FullCtr39 = New ObsaRa.FullCtr
        Me.Label54 = New System.Windows.Forms.Label
        Me.FullCtr38 = New ObsaRa.FullCtr
        Me.Label55 = New System.Windows.Forms.Label
        Me.FullCtr37 = New ObsaRa.FullCtr
        Me.Label56 = New System.Windows.Forms.Label
        Me.FullCtr36 = New ObsaRa.FullCtr
        Me.Label57 = New System.Windows.Forms.Label
        Me.FullCtr35 = New ObsaRa.FullCtr
        Me.Label58 = New System.Windows.Forms.Label
        Me.FullCtr34 = New ObsaRa.FullCtr
        Me.Label59 = New System.Windows.Forms.Label
        Me.FullCtr33 = New ObsaRa.FullCtr
        Me.Label60 = New System.Windows.Forms.Label
        Me.FullCtr32 = New ObsaRa.FullCtr
        Me.Label61 = New System.Windows.Forms.Label
        Me.FullCtr31 = New ObsaRa.FullCtr
        Me.Label62 = New System.Windows.Forms.Label
        Me.FullCtr30 = New ObsaRa.FullCtr
        Me.Label43 = New System.Windows.Forms.Label
        Me.FullCtr49 = New ObsaRa.FullCtr
        Me.Label44 = New System.Windows.Forms.Label
        Me.FullCtr48 = New ObsaRa.FullCtr
        Me.Label45 = New System.Windows.Forms.Label
        Me.FullCtr47 = New ObsaRa.FullCtr
        Me.Label46 = New System.Windows.Forms.Label
        Me.FullCtr46 = New ObsaRa.FullCtr
        Me.Label47 = New System.Windows.Forms.Label
        Me.FullCtr45 = New ObsaRa.FullCtr
        Me.Label48 = New System.Windows.Forms.Label
        Me.FullCtr44 = New ObsaRa.FullCtr
        Me.Label49 = New System.Windows.Forms.Label
        Me.FullCtr43 = New ObsaRa.FullCtr
        Me.Label50 = New System.Windows.Forms.Label
        Me.FullCtr42 = New ObsaRa.FullCtr
        Me.Label51 = New System.Windows.Forms.Label
        Me.FullCtr41 = New ObsaRa.FullCtr
        Me.Label52 = New System.Windows.Forms.Label
        Me.FullCtr40 = New ObsaRa.FullCtr
        Me.Label33 = New System.Windows.Forms.Label
        Me.FullCtr59 = New ObsaRa.FullCtr
        Me.Label34 = New System.Windows.Forms.Label
        Me.FullCtr58 = New ObsaRa.FullCtr
        Me.Label35 = New System.Windows.Forms.Label
        Me.FullCtr57 = New ObsaRa.FullCtr
        Me.Label36 = New System.Windows.Forms.Label
        Me.FullCtr56 = New ObsaRa.FullCtr
        Me.Label37 = New System.Windows.Forms.Label
        Me.FullCtr55 = New ObsaRa.FullCtr
        Me.Label38 = New System.Windows.Forms.Label
        Me.FullCtr54 = New ObsaRa.FullCtr
        Me.Label39 = New System.Windows.Forms.Label
        Me.FullCtr53 = New ObsaRa.FullCtr
        Me.Label40 = New System.Windows.Forms.Label
        Me.FullCtr52 = New ObsaRa.FullCtr
        Me.Label41 = New System.Windows.Forms.Label
        Me.FullCtr51 = New ObsaRa.FullCtr
        Me.Label42 = New System.Windows.Forms.Label
        Me.FullCtr50 = New ObsaRa.FullCtr
        Me.Label23 = New System.Windows.Forms.Label
        Me.FullCtr69 = New ObsaRa.FullCtr
        Me.Label24 = New System.Windows.Forms.Label
        Me.FullCtr68 = New ObsaRa.FullCtr
        Me.Label25 = New System.Windows.Forms.Label
        Me.FullCtr67 = New ObsaRa.FullCtr
        Me.Label26 = New System.Windows.Forms.Label
        Me.FullCtr71E = New FullCtr
        Me.Label224 = New System.Windows.Forms.Label
        Me.FullCtr70E = New FullCtr
        Me.Label226 = New System.Windows.Forms.Label
        Me.Label225 = New System.Windows.Forms.Label
        Me.FullCtr81s = New FullCtr
        Me.FullCtr80s = New FullCtr
        Me.FullCtr80 = New FullCtr
        Me.Label227 = New System.Windows.Forms.Label
        Me.FullCtr81 = New FullCtr
        Me.Label228 = New System.Windows.Forms.Label
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.RadioButton4 = New System.Windows.Forms.RadioButton
        Me.RadioButton5 = New System.Windows.Forms.RadioButton
        Me.RadioButton6 = New System.Windows.Forms.RadioButton
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.RadioButton3 = New System.Windows.Forms.RadioButton
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.CheckBox14 = New System.Windows.Forms.CheckBox
        Me.Label229 = New System.Windows.Forms.Label
        Me.CheckBox13 = New System.Windows.Forms.CheckBox
        Me.Label230 = New System.Windows.Forms.Label
        Me.RadioButton7 = New System.Windows.Forms.RadioButton
        Me.FullCtr82 = New FullCtr
        Me.Label231 = New System.Windows.Forms.Label
        Me.FullCtr83 = New FullCtr
        Me.Label232 = New System.Windows.Forms.Label
        Me.FullCtr53s = New ObsaRa.FullCtr
        Me.Label128 = New System.Windows.Forms.Label
        Me.FullCtr54s = New ObsaRa.FullCtr
        Me.Label127 = New System.Windows.Forms.Label
        Me.FullCtr55s = New ObsaRa.FullCtr
        Me.Label126 = New System.Windows.Forms.Label
        Me.FullCtr56s = New ObsaRa.FullCtr
        Me.Label125 = New System.Windows.Forms.Label
        Me.FullCtr57s = New ObsaRa.FullCtr
        Me.Label124 = New System.Windows.Forms.Label
        Me.FullCtr58s = New ObsaRa.FullCtr
        Me.Label123 = New System.Windows.Forms.Label
        Me.FullCtr59s = New ObsaRa.FullCtr
        Me.Label122 = New System.Windows.Forms.Label
        Me.FullCtr40s = New ObsaRa.FullCtr
        Me.Label121 = New System.Windows.Forms.Label
        Me.FullCtr41s = New ObsaRa.FullCtr
        Me.Label120 = New System.Windows.Forms.Label
        Me.FullCtr42s = New ObsaRa.FullCtr
        Me.Label119 = New System.Windows.Forms.Label
        Me.FullCtr43s = New ObsaRa.FullCtr
        Me.Label118 = New System.Windows.Forms.Label
        Me.FullCtr44s = New ObsaRa.FullCtr
        Me.Label117 = New System.Windows.Forms.Label
        Me.FullCtr45s = New ObsaRa.FullCtr
        Me.Label116 = New System.Windows.Forms.Label
        Me.FullCtr46s = New ObsaRa.FullCtr
        Me.Label115 = New System.Windows.Forms.Label
        Me.FullCtr47s = New ObsaRa.FullCtr
        Me.Label114 = New System.Windows.Forms.Label
        Me.FullCtr48s = New ObsaRa.FullCtr
        Me.Label113 = New System.Windows.Forms.Label
        Me.FullCtr49s = New ObsaRa.FullCtr
        Me.Label112 = New System.Windows.Forms.Label
        Me.FullCtr30s = New ObsaRa.FullCtr
        Me.Label111 = New System.Windows.Forms.Label
        Me.FullCtr31s = New ObsaRa.FullCtr
        Me.Label110 = New System.Windows.Forms.Label
        Me.FullCtr32s = New ObsaRa.FullCtr
        Me.Label109 = New System.Windows.Forms.Label
        Me.FullCtr33s = New ObsaRa.FullCtr
        Me.Label108 = New System.Windows.Forms.Label
        Me.FullCtr34s = New ObsaRa.FullCtr
        Me.Label107 = New System.Windows.Forms.Label
        Me.FullCtr35s = New ObsaRa.FullCtr
        Me.Label106 = New System.Windows.Forms.Label
        Me.FullCtr36s = New ObsaRa.FullCtr
        Me.Label105 = New System.Windows.Forms.Label
        Me.FullCtr37s = New ObsaRa.FullCtr
        Me.Label104 = New System.Windows.Forms.Label
        Me.FullCtr38s = New ObsaRa.FullCtr
        Me.Label103 = New System.Windows.Forms.Label
        Me.FullCtr39s = New ObsaRa.FullCtr
        Me.Label102 = New System.Windows.Forms.Label
        Me.FullCtr20s = New ObsaRa.FullCtr
        Me.Label101 = New System.Windows.Forms.Label
        Me.FullCtr21s = New ObsaRa.FullCtr
        Me.Label100 = New System.Windows.Forms.Label
        Me.FullCtr22s = New ObsaRa.FullCtr
        Me.Label99 = New System.Windows.Forms.Label
        Me.FullCtr23s = New ObsaRa.FullCtr
        Me.Label98 = New System.Windows.Forms.Label
        Me.FullCtr24s = New ObsaRa.FullCtr
        Me.Label97 = New System.Windows.Forms.Label
        Me.FullCtr25s = New ObsaRa.FullCtr
        Me.Label96 = New System.Windows.Forms.Label
        Me.FullCtr26s = New ObsaRa.FullCtr
        Me.Label95 = New System.Windows.Forms.Label
        Me.FullCtr27s = New ObsaRa.FullCtr
        Me.Label94 = New System.Windows.Forms.Label
        Me.FullCtr28s = New ObsaRa.FullCtr
        Me.Label93 = New System.Windows.Forms.Label
        Me.FullCtr29s = New ObsaRa.FullCtr
        Me.Label92 = New System.Windows.Forms.Label
        Me.FullCtr19s = New ObsaRa.FullCtr
        Me.Label91 = New System.Windows.Forms.Label
        Me.FullCtr18s = New ObsaRa.FullCtr
        Me.Label90 = New System.Windows.Forms.Label
        Me.FullCtr17s = New ObsaRa.FullCtr
        Me.Label89 = New System.Windows.Forms.Label
        Me.FullCtr16s = New ObsaRa.FullCtr
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Location = New System.Drawing.Point(8, 8)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(707, 492)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Controls.Add(Me.GroupBox3)
        Me.TabPage1.Controls.Add(Me.GroupBox4)
        Me.TabPage1.Controls.Add(Me.GroupBox8)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(699, 466)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Parametri"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label4_0)
        Me.GroupBox2.Controls.Add(Me.FullCtr1)
        Me.GroupBox2.Controls.Add(Me.Label4_1)
        Me.GroupBox2.Controls.Add(Me.FullCtr2)
        Me.GroupBox2.Controls.Add(Me.Label4_2)
        Me.GroupBox2.Controls.Add(Me.FullCtr3)
        Me.GroupBox2.Controls.Add(Me.Label4_3)
        Me.GroupBox2.Controls.Add(Me.FullCtr4)
        Me.GroupBox2.Controls.Add(Me.Label4_4)
        Me.GroupBox2.Controls.Add(Me.FullCtr5)
        Me.GroupBox2.Controls.Add(Me.Label4_5)
        Me.GroupBox2.Controls.Add(Me.FullCtr6)
        Me.GroupBox2.Controls.Add(Me.Label4_6)
        Me.GroupBox2.Controls.Add(Me.FullCtr7)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.FullCtr8)
        Me.GroupBox2.Controls.Add(Me.Label232)
        Me.GroupBox2.Controls.Add(Me.FullCtr82)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.FullCtr9)
        Me.GroupBox2.Controls.Add(Me.Label231)
        Me.GroupBox2.Controls.Add(Me.FullCtr83)
        Me.GroupBox2.Controls.Add(Me.Label227)
        Me.GroupBox2.Controls.Add(Me.FullCtr80)
        Me.GroupBox2.Controls.Add(Me.Label228)
        Me.GroupBox2.Controls.Add(Me.FullCtr81)
        Me.GroupBox2.Location = New System.Drawing.Point(314, 20)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(370, 310)
        Me.GroupBox2.TabIndex = 264
        Me.GroupBox2.TabStop = False
        '
        'Label4_0
        '
        Me.Label4_0.Location = New System.Drawing.Point(16, 18)
        Me.Label4_0.Name = "Label4_0"
        Me.Label4_0.Size = New System.Drawing.Size(194, 13)
        Me.Label4_0.Text = "Parametro 3"
        Me.Label4_0.Tag = "8"
        '
        'FullCtr1
        '
        Me.FullCtr1.Location = New System.Drawing.Point(221, 16)
        Me.FullCtr1.Name = "FullCtr1"
        Me.FullCtr1.Size = New System.Drawing.Size(59, 20)
        '
        'Label4_1
        '
        Me.Label4_1.Location = New System.Drawing.Point(16, 40)
        Me.Label4_1.Name = "Label4_1"
        Me.Label4_1.Size = New System.Drawing.Size(194, 13)
        Me.Label4_1.Text = "Parametro 4"
        Me.Label4_1.Tag = "9"
        '
        'FullCtr2
        '
        Me.FullCtr2.Location = New System.Drawing.Point(221, 38)
        Me.FullCtr2.Name = "FullCtr2"
        Me.FullCtr2.Size = New System.Drawing.Size(59, 20)
        '
        'Label4_2
        '
        Me.Label4_2.Location = New System.Drawing.Point(16, 62)
        Me.Label4_2.Name = "Label4_2"
        Me.Label4_2.Size = New System.Drawing.Size(194, 13)
        Me.Label4_2.Text = "Parametro 5"
        Me.Label4_2.Tag = "10"
        '
        'FullCtr3
        '
        Me.FullCtr3.Location = New System.Drawing.Point(221, 60)
        Me.FullCtr3.Name = "FullCtr3"
        Me.FullCtr3.Size = New System.Drawing.Size(59, 20)
        '
        'Label4_3
        '
        Me.Label4_3.Location = New System.Drawing.Point(16, 84)
        Me.Label4_3.Name = "Label4_3"
        Me.Label4_3.Size = New System.Drawing.Size(194, 13)
        Me.Label4_3.Text = "Parametro 6"
        Me.Label4_3.Tag = "11"
        '
        'FullCtr4
        '
        Me.FullCtr4.Location = New System.Drawing.Point(221, 82)
        Me.FullCtr4.Name = "FullCtr4"
        Me.FullCtr4.Size = New System.Drawing.Size(59, 20)
        '
        'Label4_4
        '
        Me.Label4_4.Location = New System.Drawing.Point(16, 106)
        Me.Label4_4.Name = "Label4_4"
        Me.Label4_4.Size = New System.Drawing.Size(194, 13)
        Me.Label4_4.Text = "Parametro 7"
        Me.Label4_4.Tag = "12"
        '
        'FullCtr5
        '
        Me.FullCtr5.Location = New System.Drawing.Point(221, 104)
        Me.FullCtr5.Name = "FullCtr5"
        Me.FullCtr5.Size = New System.Drawing.Size(59, 20)
        '
        'Label4_5
        '
        Me.Label4_5.Location = New System.Drawing.Point(16, 128)
        Me.Label4_5.Name = "Label4_5"
        Me.Label4_5.Size = New System.Drawing.Size(194, 13)
        Me.Label4_5.Text = "Parametro 8"
        Me.Label4_5.Tag = "13"
        '
        'FullCtr6
        '
        Me.FullCtr6.Location = New System.Drawing.Point(221, 126)
        Me.FullCtr6.Name = "FullCtr6"
        Me.FullCtr6.Size = New System.Drawing.Size(59, 20)
        '
        'Label4_6
        '
        Me.Label4_6.Location = New System.Drawing.Point(16, 150)
        Me.Label4_6.Name = "Label4_6"
        Me.Label4_6.Size = New System.Drawing.Size(194, 13)
        Me.Label4_6.Text = "Parametro 9"
        Me.Label4_6.Tag = "14"
        '
        'FullCtr7
        '
        Me.FullCtr7.Location = New System.Drawing.Point(221, 148)
        Me.FullCtr7.Name = "FullCtr7"
        Me.FullCtr7.Size = New System.Drawing.Size(59, 20)
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(16, 172)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(194, 13)
        Me.Label3.Text = "Parametro 10"
        Me.Label3.Tag = "15"
        '
        'FullCtr8
        '
        Me.FullCtr8.Location = New System.Drawing.Point(221, 170)
        Me.FullCtr8.Name = "FullCtr8"
        Me.FullCtr8.Size = New System.Drawing.Size(59, 20)
        '
        'Label232
        '
        Me.Label232.Location = New System.Drawing.Point(16, 194)
        Me.Label232.Name = "Label232"
        Me.Label232.Size = New System.Drawing.Size(194, 13)
        Me.Label232.Text = "Set C inferiore"
        '
        'FullCtr82
        '
        Me.FullCtr82.Location = New System.Drawing.Point(221, 192)
        Me.FullCtr82.Name = "FullCtr82"
        Me.FullCtr82.Size = New System.Drawing.Size(59, 20)
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(16, 216)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(194, 13)
        Me.Label2.Text = "Parametro 12"
        Me.Label2.Tag = "16"
        '
        'FullCtr9
        '
        Me.FullCtr9.Location = New System.Drawing.Point(221, 214)
        Me.FullCtr9.Name = "FullCtr9"
        Me.FullCtr9.Size = New System.Drawing.Size(59, 20)
        '
        'Label231
        '
        Me.Label231.Location = New System.Drawing.Point(16, 238)
        Me.Label231.Name = "Label231"
        Me.Label231.Size = New System.Drawing.Size(194, 13)
        Me.Label231.Text = "Set PB inferiore"
        '
        'FullCtr83
        '
        Me.FullCtr83.Location = New System.Drawing.Point(221, 236)
        Me.FullCtr83.Name = "FullCtr83"
        Me.FullCtr83.Size = New System.Drawing.Size(59, 20)
        '
        'Label227
        '
        Me.Label227.Location = New System.Drawing.Point(16, 260)
        Me.Label227.Name = "Label227"
        Me.Label227.Size = New System.Drawing.Size(194, 13)
        Me.Label227.Text = "Parametro 220"
        '
        'FullCtr80
        '
        Me.FullCtr80.Location = New System.Drawing.Point(221, 258)
        Me.FullCtr80.Name = "FullCtr80"
        Me.FullCtr80.Size = New System.Drawing.Size(59, 20)
        '
        'Label228
        '
        Me.Label228.Location = New System.Drawing.Point(16, 282)
        Me.Label228.Name = "Label228"
        Me.Label228.Size = New System.Drawing.Size(194, 13)
        Me.Label228.Text = "Parametro 221"
        '
        'FullCtr81
        '
        Me.FullCtr81.Location = New System.Drawing.Point(221, 280)
        Me.FullCtr81.Name = "FullCtr81"
        Me.FullCtr81.Size = New System.Drawing.Size(59, 20)
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.RadioButton6)
        Me.GroupBox8.Controls.Add(Me.RadioButton5)
        Me.GroupBox8.Controls.Add(Me.RadioButton4)
        Me.GroupBox8.Controls.Add(Me.RadioButton7)
        Me.GroupBox8.Location = New System.Drawing.Point(478, 338)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(206, 102)
        Me.GroupBox8.TabIndex = 265
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Tipo vista"
        '
        'RadioButton6
        '
        Me.RadioButton6.AutoSize = True
        Me.RadioButton6.Location = New System.Drawing.Point(19, 18)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(60, 17)
        Me.RadioButton6.TabIndex = 0
        Me.RadioButton6.Text = "Vista 0"
        Me.RadioButton6.UseVisualStyleBackColor = True
        '
        'RadioButton5
        '
        Me.RadioButton5.AutoSize = True
        Me.RadioButton5.Location = New System.Drawing.Point(19, 37)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(60, 17)
        Me.RadioButton5.TabIndex = 1
        Me.RadioButton5.Text = "Vista 1"
        Me.RadioButton5.UseVisualStyleBackColor = True
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.Location = New System.Drawing.Point(19, 56)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(60, 17)
        Me.RadioButton4.TabIndex = 2
        Me.RadioButton4.Text = "Vista 2"
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'RadioButton7
        '
        Me.RadioButton7.AutoSize = True
        Me.RadioButton7.Location = New System.Drawing.Point(19, 75)
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.Size = New System.Drawing.Size(60, 17)
        Me.RadioButton7.TabIndex = 3
        Me.RadioButton7.Text = "Vista 3"
        Me.RadioButton7.UseVisualStyleBackColor = True
        CType(Me.FullCtr66, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr65, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr64, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr63, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr62, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr61, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr79, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr78, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr77, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr76, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr75, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr74, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr73, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr72, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr71, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr70, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr70s, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr71s, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr72s, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr73s, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr74s, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr75s, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr76s, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr77s, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr78s, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr79s, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr60s, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr61s, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr62s, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr63s, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr64s, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr65s, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr66s, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr67s, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr68s, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr69s, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr50s, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr51s, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr52s, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr15s, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr14s, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr13s, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr12s, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr11s, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr10s, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr10E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr11E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr12E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr13E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr14E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr15E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr16E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr17E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr18E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr19E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr29E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr28E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr27E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr26E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr25E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr24E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr23E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr22E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr21E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr20E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr39E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr38E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr37E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr36E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr35E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr34E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr33E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr32E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr31E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr30E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr49E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr48E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr47E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr46E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr45E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr44E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr43E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr42E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr41E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr40E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr59E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr58E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr57E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr56E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr55E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr54E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr53E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr52E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr51E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr50E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr69E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr68E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr67E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr66E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr65E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr64E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr63E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr62E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr61E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr60E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr79E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr78E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr77E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr76E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr75E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr74E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr73E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr72E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr59, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr58, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr57, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr69, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr68, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr67, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr71E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr70E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr81s, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr80s, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr80, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr81, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr82, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr83, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr53s, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr54s, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr55s, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr56s, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr57s, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr58s, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr59s, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr40s, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr41s, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr42s, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr43s, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr44s, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr45s, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr46s, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr47s, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr48s, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr49s, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr30s, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr31s, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr32s, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr33s, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr34s, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr35s, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr36s, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr37s, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr38s, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr39s, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr20s, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr21s, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr22s, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr23s, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr24s, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr25s, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr26s, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr27s, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr28s, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr29s, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr19s, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr18s, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr17s, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr16s, System.ComponentModel.ISupportInitialize).BeginInit()
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
        InitializeComponentPart8()
    End Sub
End Class
