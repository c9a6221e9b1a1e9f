' Declares, as one part of the form class, the fields for two numbered sets of horizontal scroll
' bars paired with text boxes, plus a group box. The set numbered 2 has ten pairs (0 to 9) and the
' set numbered 1 has seventeen pairs (0 to 16). Every field is declared WithEvents, so any part of
' the partial class can handle its events with Handles clauses. These lines create no controls, so
' each field stays Nothing until it is assigned.
Imports VB = Microsoft.VisualBasic

Partial Public Class FrmDosi
    Inherits System.Windows.Forms.Form

#Region " Codice generato da Progettazione Windows Form "
    ''' <summary>
    ''' Set 2 is declared from index 9 down to 0, with each scroll bar just before the text box that
    ''' has the same suffix. Any Handles clause or assignment in the class refers to these fields by
    ''' name, so renaming or renumbering one needs the same change there.
    ''' </summary>
    Private WithEvents HScrollBar2_9 As System.Windows.Forms.HScrollBar
    Private WithEvents TextBox2_9 As System.Windows.Forms.TextBox
    Private WithEvents HScrollBar2_8 As System.Windows.Forms.HScrollBar
    Private WithEvents TextBox2_8 As System.Windows.Forms.TextBox
    Private WithEvents HScrollBar2_7 As System.Windows.Forms.HScrollBar
    Private WithEvents TextBox2_7 As System.Windows.Forms.TextBox
    Private WithEvents HScrollBar2_6 As System.Windows.Forms.HScrollBar
    Private WithEvents TextBox2_6 As System.Windows.Forms.TextBox
    Private WithEvents HScrollBar2_5 As System.Windows.Forms.HScrollBar
    Private WithEvents TextBox2_5 As System.Windows.Forms.TextBox
    Private WithEvents HScrollBar2_4 As System.Windows.Forms.HScrollBar
    Private WithEvents TextBox2_4 As System.Windows.Forms.TextBox
    Private WithEvents HScrollBar2_3 As System.Windows.Forms.HScrollBar
    Private WithEvents TextBox2_3 As System.Windows.Forms.TextBox
    Private WithEvents HScrollBar2_2 As System.Windows.Forms.HScrollBar
    Private WithEvents TextBox2_2 As System.Windows.Forms.TextBox
    Private WithEvents HScrollBar2_1 As System.Windows.Forms.HScrollBar
    Private WithEvents TextBox2_1 As System.Windows.Forms.TextBox
    Private WithEvents HScrollBar2_0 As System.Windows.Forms.HScrollBar
    Private WithEvents TextBox2_0 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Unlike the other fields, this one uses the unqualified type name GroupBox.
    ''' </summary>
    Private WithEvents GroupBox4 As GroupBox
    ''' <summary>
    ''' HScrollBar1_0 sits apart from its partner TextBox1_0, which is declared last. From index 16
    ''' down to 1, set 1 pairs each bar directly with its box.
    ''' </summary>
    Private WithEvents HScrollBar1_0 As System.Windows.Forms.HScrollBar
    Private WithEvents HScrollBar1_16 As System.Windows.Forms.HScrollBar
    Private WithEvents TextBox1_16 As System.Windows.Forms.TextBox
    Private WithEvents HScrollBar1_15 As System.Windows.Forms.HScrollBar
    Private WithEvents TextBox1_15 As System.Windows.Forms.TextBox
    Private WithEvents HScrollBar1_14 As System.Windows.Forms.HScrollBar
    Private WithEvents TextBox1_14 As System.Windows.Forms.TextBox
    Private WithEvents HScrollBar1_13 As System.Windows.Forms.HScrollBar
    Private WithEvents TextBox1_13 As System.Windows.Forms.TextBox
    Private WithEvents HScrollBar1_12 As System.Windows.Forms.HScrollBar
    Private WithEvents TextBox1_12 As System.Windows.Forms.TextBox
    Private WithEvents HScrollBar1_11 As System.Windows.Forms.HScrollBar
    Private WithEvents TextBox1_11 As System.Windows.Forms.TextBox
    Private WithEvents HScrollBar1_10 As System.Windows.Forms.HScrollBar
    Private WithEvents TextBox1_10 As System.Windows.Forms.TextBox
    Private WithEvents HScrollBar1_9 As System.Windows.Forms.HScrollBar
    Private WithEvents TextBox1_9 As System.Windows.Forms.TextBox
    Private WithEvents HScrollBar1_8 As System.Windows.Forms.HScrollBar
    Private WithEvents TextBox1_8 As System.Windows.Forms.TextBox
    Private WithEvents HScrollBar1_7 As System.Windows.Forms.HScrollBar
    Private WithEvents TextBox1_7 As System.Windows.Forms.TextBox
    Private WithEvents HScrollBar1_6 As System.Windows.Forms.HScrollBar
    Private WithEvents TextBox1_6 As System.Windows.Forms.TextBox
    Private WithEvents HScrollBar1_5 As System.Windows.Forms.HScrollBar
    Private WithEvents TextBox1_5 As System.Windows.Forms.TextBox
    Private WithEvents HScrollBar1_4 As System.Windows.Forms.HScrollBar
    Private WithEvents TextBox1_4 As System.Windows.Forms.TextBox
    Private WithEvents HScrollBar1_3 As System.Windows.Forms.HScrollBar
    Private WithEvents TextBox1_3 As System.Windows.Forms.TextBox
    Private WithEvents HScrollBar1_2 As System.Windows.Forms.HScrollBar
    Private WithEvents TextBox1_2 As System.Windows.Forms.TextBox
    Private WithEvents HScrollBar1_1 As System.Windows.Forms.HScrollBar
    Private WithEvents TextBox1_1 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' TextBox1_0 completes pair 0 of set 1, giving seventeen bars and seventeen boxes in that set.
    ''' </summary>
    Private WithEvents TextBox1_0 As System.Windows.Forms.TextBox
#End Region

End Class
