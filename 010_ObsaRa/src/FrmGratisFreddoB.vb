' Declares the fields of a two-tab Windows Forms window, in two matching blocks that each begin
' with a tab page and a group box and hold seventy labels and seventy text boxes, followed by a
' timer, two label and text box pairs, and two list fields. The Charting import brings chart types
' into scope for this part of the class. Every control field is Friend WithEvents, so other parts
' of the class can bind handlers with Handles clauses and code in the same assembly can reach the
' controls by name.
Imports System.Windows.Forms.DataVisualization.Charting

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmGratisFreddoB
    Inherits System.Windows.Forms.Form

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Being WithEvents, this field is backed by a property. Assigning a new control to it moves
    ''' any Handles-clause handlers from the old instance to the new one, which also holds for every
    ''' control field below.
    ''' </summary>
    Friend WithEvents TabControl1 As TabControl
    ''' <summary>
    ''' Opens the first declaration block, which uses even label numbers and text boxes 0 to 69.
    ''' TabPage2 opens the matching second block.
    ''' </summary>
    Friend WithEvents TabPage1 As TabPage
    ''' <summary>
    ''' The group box declared right after each tab page leads that tab's block. GroupBox2 plays the
    ''' same part in the second block.
    ''' </summary>
    Friend WithEvents GroupBox1 As GroupBox
    ''' <summary>
    ''' The first block declares every even label from Label2 to Label140, seventy in all, in runs
    ''' of 122 to 140, 82 to 120, 42 to 80 and then 2 to 40 in mixed order. The second block repeats
    ''' these runs with the odd number just below each one.
    ''' </summary>
    Friend WithEvents Label122 As Label
    Friend WithEvents Label124 As Label
    Friend WithEvents Label126 As Label
    Friend WithEvents Label128 As Label
    Friend WithEvents Label130 As Label
    Friend WithEvents Label132 As Label
    Friend WithEvents Label134 As Label
    Friend WithEvents Label136 As Label
    Friend WithEvents Label138 As Label
    Friend WithEvents Label140 As Label
    ''' <summary>
    ''' These twenty even labels, 82 to 120, match the odd labels 81 to 119 declared in the same
    ''' position in the second block.
    ''' </summary>
    Friend WithEvents Label82 As Label
    Friend WithEvents Label84 As Label
    Friend WithEvents Label86 As Label
    Friend WithEvents Label88 As Label
    Friend WithEvents Label90 As Label
    Friend WithEvents Label92 As Label
    Friend WithEvents Label94 As Label
    Friend WithEvents Label96 As Label
    Friend WithEvents Label98 As Label
    Friend WithEvents Label100 As Label
    Friend WithEvents Label102 As Label
    Friend WithEvents Label104 As Label
    Friend WithEvents Label106 As Label
    Friend WithEvents Label108 As Label
    Friend WithEvents Label110 As Label
    Friend WithEvents Label112 As Label
    Friend WithEvents Label114 As Label
    Friend WithEvents Label116 As Label
    Friend WithEvents Label118 As Label
    Friend WithEvents Label120 As Label
    ''' <summary>
    ''' The run of Label42 to Label80 matches Label41 to Label79 in the second block. For example,
    ''' Label60 here pairs with Label59 there.
    ''' </summary>
    Friend WithEvents Label42 As Label
    Friend WithEvents Label44 As Label
    Friend WithEvents Label46 As Label
    Friend WithEvents Label48 As Label
    Friend WithEvents Label50 As Label
    Friend WithEvents Label52 As Label
    Friend WithEvents Label54 As Label
    Friend WithEvents Label56 As Label
    Friend WithEvents Label58 As Label
    Friend WithEvents Label60 As Label
    Friend WithEvents Label62 As Label
    Friend WithEvents Label64 As Label
    Friend WithEvents Label66 As Label
    Friend WithEvents Label68 As Label
    Friend WithEvents Label70 As Label
    Friend WithEvents Label72 As Label
    Friend WithEvents Label74 As Label
    Friend WithEvents Label76 As Label
    Friend WithEvents Label78 As Label
    Friend WithEvents Label80 As Label
    ''' <summary>
    ''' Unlike the runs above, the last twenty even labels, 2 to 40, are declared in mixed order,
    ''' such as 14, 2, 4, 16. The odd labels 1 to 39 in the second block are in plain ascending
    ''' order instead.
    ''' </summary>
    Friend WithEvents Label14 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label16 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label18 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Label20 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Label22 As Label
    Friend WithEvents Label32 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents Label30 As Label
    Friend WithEvents Label24 As Label
    Friend WithEvents Label28 As Label
    Friend WithEvents Label26 As Label
    Friend WithEvents Label34 As Label
    Friend WithEvents Label36 As Label
    Friend WithEvents Label38 As Label
    Friend WithEvents Label40 As Label
    ''' <summary>
    ''' The first block declares seventy text boxes, from TextBox69 down to TextBox0. The second
    ''' block declares TextBox70 up to TextBox139, so each name there is the matching first-block
    ''' number plus 70. For example, TextBox0 pairs with TextBox70 and TextBox69 with TextBox139.
    ''' </summary>
    Friend WithEvents TextBox69 As TextBox
    Friend WithEvents TextBox68 As TextBox
    Friend WithEvents TextBox67 As TextBox
    Friend WithEvents TextBox66 As TextBox
    Friend WithEvents TextBox65 As TextBox
    Friend WithEvents TextBox64 As TextBox
    Friend WithEvents TextBox63 As TextBox
    Friend WithEvents TextBox62 As TextBox
    Friend WithEvents TextBox61 As TextBox
    Friend WithEvents TextBox60 As TextBox
    Friend WithEvents TextBox59 As TextBox
    Friend WithEvents TextBox58 As TextBox
    Friend WithEvents TextBox57 As TextBox
    Friend WithEvents TextBox56 As TextBox
    Friend WithEvents TextBox55 As TextBox
    Friend WithEvents TextBox54 As TextBox
    Friend WithEvents TextBox53 As TextBox
    Friend WithEvents TextBox52 As TextBox
    Friend WithEvents TextBox51 As TextBox
    Friend WithEvents TextBox50 As TextBox
    Friend WithEvents TextBox49 As TextBox
    Friend WithEvents TextBox48 As TextBox
    Friend WithEvents TextBox47 As TextBox
    Friend WithEvents TextBox46 As TextBox
    Friend WithEvents TextBox45 As TextBox
    Friend WithEvents TextBox44 As TextBox
    Friend WithEvents TextBox43 As TextBox
    Friend WithEvents TextBox42 As TextBox
    Friend WithEvents TextBox41 As TextBox
    Friend WithEvents TextBox40 As TextBox
    Friend WithEvents TextBox39 As TextBox
    Friend WithEvents TextBox38 As TextBox
    Friend WithEvents TextBox37 As TextBox
    Friend WithEvents TextBox36 As TextBox
    Friend WithEvents TextBox35 As TextBox
    Friend WithEvents TextBox34 As TextBox
    Friend WithEvents TextBox33 As TextBox
    Friend WithEvents TextBox32 As TextBox
    Friend WithEvents TextBox31 As TextBox
    Friend WithEvents TextBox30 As TextBox
    Friend WithEvents TextBox29 As TextBox
    Friend WithEvents TextBox28 As TextBox
    Friend WithEvents TextBox27 As TextBox
    Friend WithEvents TextBox26 As TextBox
    Friend WithEvents TextBox25 As TextBox
    Friend WithEvents TextBox24 As TextBox
    Friend WithEvents TextBox23 As TextBox
    Friend WithEvents TextBox22 As TextBox
    Friend WithEvents TextBox21 As TextBox
    Friend WithEvents TextBox20 As TextBox
    Friend WithEvents TextBox19 As TextBox
    Friend WithEvents TextBox18 As TextBox
    Friend WithEvents TextBox17 As TextBox
    Friend WithEvents TextBox16 As TextBox
    Friend WithEvents TextBox15 As TextBox
    Friend WithEvents TextBox14 As TextBox
    Friend WithEvents TextBox13 As TextBox
    Friend WithEvents TextBox12 As TextBox
    Friend WithEvents TextBox11 As TextBox
    Friend WithEvents TextBox10 As TextBox
    Friend WithEvents TextBox9 As TextBox
    Friend WithEvents TextBox8 As TextBox
    Friend WithEvents TextBox7 As TextBox
    Friend WithEvents TextBox6 As TextBox
    Friend WithEvents TextBox5 As TextBox
    Friend WithEvents TextBox4 As TextBox
    Friend WithEvents TextBox3 As TextBox
    Friend WithEvents TextBox2 As TextBox
    Friend WithEvents TextBox1 As TextBox
    ''' <summary>
    ''' TextBox0 is the only control here numbered from zero, so this block's text boxes run 0 to 69
    ''' while its labels run 2 to 140.
    ''' </summary>
    Friend WithEvents TextBox0 As TextBox
    ''' <summary>
    ''' Opens the second block, which mirrors the first with odd label numbers and text boxes 70 to
    ''' 139.
    ''' </summary>
    Friend WithEvents TabPage2 As TabPage
    ''' <summary>
    ''' This group box heads the second block's seventy labels and seventy text boxes, the same
    ''' counts as under GroupBox1.
    ''' </summary>
    Friend WithEvents GroupBox2 As GroupBox
    ''' <summary>
    ''' The odd labels follow the same run order as the even ones in the first block, each one
    ''' number lower: 121 to 139, 81 to 119, 41 to 79, then 1 to 39.
    ''' </summary>
    Friend WithEvents Label121 As Label
    Friend WithEvents Label123 As Label
    Friend WithEvents Label125 As Label
    Friend WithEvents Label127 As Label
    Friend WithEvents Label129 As Label
    Friend WithEvents Label131 As Label
    Friend WithEvents Label133 As Label
    Friend WithEvents Label135 As Label
    Friend WithEvents Label137 As Label
    Friend WithEvents Label139 As Label
    Friend WithEvents Label81 As Label
    Friend WithEvents Label83 As Label
    Friend WithEvents Label85 As Label
    Friend WithEvents Label87 As Label
    Friend WithEvents Label89 As Label
    Friend WithEvents Label91 As Label
    Friend WithEvents Label93 As Label
    Friend WithEvents Label95 As Label
    Friend WithEvents Label97 As Label
    Friend WithEvents Label99 As Label
    Friend WithEvents Label101 As Label
    Friend WithEvents Label103 As Label
    Friend WithEvents Label105 As Label
    Friend WithEvents Label107 As Label
    Friend WithEvents Label109 As Label
    Friend WithEvents Label111 As Label
    Friend WithEvents Label113 As Label
    Friend WithEvents Label115 As Label
    Friend WithEvents Label117 As Label
    Friend WithEvents Label119 As Label
    Friend WithEvents Label41 As Label
    Friend WithEvents Label43 As Label
    Friend WithEvents Label45 As Label
    Friend WithEvents Label47 As Label
    Friend WithEvents Label49 As Label
    Friend WithEvents Label51 As Label
    Friend WithEvents Label53 As Label
    Friend WithEvents Label55 As Label
    Friend WithEvents Label57 As Label
    Friend WithEvents Label59 As Label
    Friend WithEvents Label61 As Label
    Friend WithEvents Label63 As Label
    Friend WithEvents Label65 As Label
    Friend WithEvents Label67 As Label
    Friend WithEvents Label69 As Label
    Friend WithEvents Label71 As Label
    Friend WithEvents Label73 As Label
    Friend WithEvents Label75 As Label
    Friend WithEvents Label77 As Label
    Friend WithEvents Label79 As Label
    ''' <summary>
    ''' Label1 to Label39 are declared in ascending order, so Label1 pairs with Label2 and Label39
    ''' with Label40 from the first block.
    ''' </summary>
    Friend WithEvents Label1 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents Label17 As Label
    Friend WithEvents Label19 As Label
    Friend WithEvents Label21 As Label
    Friend WithEvents Label23 As Label
    Friend WithEvents Label25 As Label
    Friend WithEvents Label27 As Label
    Friend WithEvents Label29 As Label
    Friend WithEvents Label31 As Label
    Friend WithEvents Label33 As Label
    Friend WithEvents Label35 As Label
    Friend WithEvents Label37 As Label
    Friend WithEvents Label39 As Label
    ''' <summary>
    ''' The second block's text boxes are declared in ascending order from 70 to 139, while the
    ''' first block's were declared in descending order.
    ''' </summary>
    Friend WithEvents TextBox70 As TextBox
    Friend WithEvents TextBox71 As TextBox
    Friend WithEvents TextBox72 As TextBox
    Friend WithEvents TextBox73 As TextBox
    Friend WithEvents TextBox74 As TextBox
    Friend WithEvents TextBox75 As TextBox
    Friend WithEvents TextBox76 As TextBox
    Friend WithEvents TextBox77 As TextBox
    Friend WithEvents TextBox78 As TextBox
    Friend WithEvents TextBox79 As TextBox
    Friend WithEvents TextBox80 As TextBox
    Friend WithEvents TextBox81 As TextBox
    Friend WithEvents TextBox82 As TextBox
    Friend WithEvents TextBox83 As TextBox
    Friend WithEvents TextBox84 As TextBox
    Friend WithEvents TextBox85 As TextBox
    Friend WithEvents TextBox86 As TextBox
    Friend WithEvents TextBox87 As TextBox
    Friend WithEvents TextBox88 As TextBox
    Friend WithEvents TextBox89 As TextBox
    Friend WithEvents TextBox90 As TextBox
    Friend WithEvents TextBox91 As TextBox
    Friend WithEvents TextBox92 As TextBox
    Friend WithEvents TextBox93 As TextBox
    Friend WithEvents TextBox94 As TextBox
    Friend WithEvents TextBox95 As TextBox
    Friend WithEvents TextBox96 As TextBox
    Friend WithEvents TextBox97 As TextBox
    Friend WithEvents TextBox98 As TextBox
    Friend WithEvents TextBox99 As TextBox
    Friend WithEvents TextBox100 As TextBox
    Friend WithEvents TextBox101 As TextBox
    Friend WithEvents TextBox102 As TextBox
    Friend WithEvents TextBox103 As TextBox
    Friend WithEvents TextBox104 As TextBox
    Friend WithEvents TextBox105 As TextBox
    Friend WithEvents TextBox106 As TextBox
    Friend WithEvents TextBox107 As TextBox
    Friend WithEvents TextBox108 As TextBox
    Friend WithEvents TextBox109 As TextBox
    Friend WithEvents TextBox110 As TextBox
    Friend WithEvents TextBox111 As TextBox
    Friend WithEvents TextBox112 As TextBox
    Friend WithEvents TextBox113 As TextBox
    Friend WithEvents TextBox114 As TextBox
    Friend WithEvents TextBox115 As TextBox
    Friend WithEvents TextBox116 As TextBox
    Friend WithEvents TextBox117 As TextBox
    Friend WithEvents TextBox118 As TextBox
    Friend WithEvents TextBox119 As TextBox
    Friend WithEvents TextBox120 As TextBox
    Friend WithEvents TextBox121 As TextBox
    Friend WithEvents TextBox122 As TextBox
    Friend WithEvents TextBox123 As TextBox
    Friend WithEvents TextBox124 As TextBox
    Friend WithEvents TextBox125 As TextBox
    Friend WithEvents TextBox126 As TextBox
    Friend WithEvents TextBox127 As TextBox
    Friend WithEvents TextBox128 As TextBox
    Friend WithEvents TextBox129 As TextBox
    Friend WithEvents TextBox130 As TextBox
    Friend WithEvents TextBox131 As TextBox
    Friend WithEvents TextBox132 As TextBox
    Friend WithEvents TextBox133 As TextBox
    Friend WithEvents TextBox134 As TextBox
    Friend WithEvents TextBox135 As TextBox
    Friend WithEvents TextBox136 As TextBox
    Friend WithEvents TextBox137 As TextBox
    Friend WithEvents TextBox138 As TextBox
    Friend WithEvents TextBox139 As TextBox
    ''' <summary>
    ''' Timer1 is WithEvents, so a Handles Timer1.Tick handler can bind to it, and it raises Tick
    ''' only while enabled.
    ''' </summary>
    Friend WithEvents Timer1 As Timer
    ''' <summary>
    ''' Label141 and Label142 lie outside the 1 to 140 numbering of the two blocks. They are
    ''' declared just before the NAC text box pair.
    ''' </summary>
    Friend WithEvents Label141 As Label
    Friend WithEvents Label142 As Label
    ''' <summary>
    ''' Like the first block's text boxes, the NAC pair is declared with suffix 2 before suffix 1.
    ''' </summary>
    Friend WithEvents TextBoxNAC2 As TextBox
    Friend WithEvents TextBoxNAC1 As TextBox
    ''' <summary>
    ''' Label143 and Label144 come before the AC text box pair in the same way that Label141 and
    ''' Label142 come before the NAC pair.
    ''' </summary>
    Friend WithEvents Label143 As Label
    Friend WithEvents Label144 As Label
    ''' <summary>
    ''' The AC pair repeats the NAC pair's pattern and is also declared with suffix 2 first.
    ''' </summary>
    Friend WithEvents TextBoxAC2 As TextBox
    Friend WithEvents TextBoxAC1 As TextBox

#Region "Dichiarazione delle Variabili"

    ''' <summary>
    ''' A class-level Dim is a private field. This ArrayList stays Nothing until something assigns
    ''' New ArrayList, so calling Add or Count before that raises a NullReferenceException. It holds
    ''' items as Object, so reads need a cast back to the stored type.
    ''' </summary>
    Dim ListPar1 As ArrayList
    ''' <summary>
    ''' This second list follows the same rules as ListPar1: it is Nothing until assigned and holds
    ''' untyped Object items. Its suffix 2 follows the same 1 and 2 numbering that splits the other
    ''' fields into pairs.
    ''' </summary>
    Dim ListPar2 As ArrayList

#End Region

End Class
