' Declares part of a Windows Forms form as a partial class that holds only control fields: text
' boxes paired with horizontal scroll bars, two labels and a timer. Each field is WithEvents, so
' any method in the class with a matching Handles clause is wired to that control's events once
' the field is assigned. Until then the fields hold Nothing.
Partial Public Class FrmOrologio
    Inherits System.Windows.Forms.Form

#Region " Codice generato da Progettazione Windows Form "

    ''' <summary>
    ''' Each TextBox sits beside an HScrollBar with the same suffix, but nothing here links their
    ''' values.
    ''' </summary>
    Private WithEvents TextBox2_6 As System.Windows.Forms.TextBox
    Private WithEvents HScrollBar2_6 As System.Windows.Forms.HScrollBar
    Private WithEvents TextBox2_5 As System.Windows.Forms.TextBox
    Private WithEvents HScrollBar2_5 As System.Windows.Forms.HScrollBar
    Private WithEvents TextBox2_4 As System.Windows.Forms.TextBox
    Private WithEvents HScrollBar2_4 As System.Windows.Forms.HScrollBar
    Private WithEvents TextBox2_3 As System.Windows.Forms.TextBox
    Private WithEvents HScrollBar2_3 As System.Windows.Forms.HScrollBar
    Private WithEvents TextBox3_0 As System.Windows.Forms.TextBox
    Private WithEvents HScrollBar3_0 As System.Windows.Forms.HScrollBar
    Private WithEvents TextBox2_7 As System.Windows.Forms.TextBox
    Private WithEvents HScrollBar2_7 As System.Windows.Forms.HScrollBar
    Private WithEvents TextBox2_2 As System.Windows.Forms.TextBox
    Private WithEvents HScrollBar2_2 As System.Windows.Forms.HScrollBar
    Private WithEvents TextBox2_1 As System.Windows.Forms.TextBox
    Private WithEvents HScrollBar2_1 As System.Windows.Forms.HScrollBar
    Private WithEvents TextBox2_0 As System.Windows.Forms.TextBox
    Private WithEvents HScrollBar2_0 As System.Windows.Forms.HScrollBar
    ''' <summary>
    ''' Unlike the other controls, both labels are Public, so code outside the form can read or set
    ''' them.
    ''' </summary>
    Public WithEvents Slabel1 As System.Windows.Forms.Label
    Public WithEvents Slabel0 As System.Windows.Forms.Label
    ''' <summary>
    ''' Tick fires only while the timer is enabled.
    ''' </summary>
    Private WithEvents Timer1 As System.Windows.Forms.Timer
    Private WithEvents TextBox1_5 As System.Windows.Forms.TextBox
    Private WithEvents HScrollBar1_5 As System.Windows.Forms.HScrollBar
    Private WithEvents TextBox1_4 As System.Windows.Forms.TextBox
    Private WithEvents HScrollBar1_4 As System.Windows.Forms.HScrollBar
    Private WithEvents TextBox1_3 As System.Windows.Forms.TextBox
    Private WithEvents HScrollBar1_3 As System.Windows.Forms.HScrollBar
    Private WithEvents TextBox1_2 As System.Windows.Forms.TextBox
    Private WithEvents HScrollBar1_2 As System.Windows.Forms.HScrollBar
    Private WithEvents TextBox1_1 As System.Windows.Forms.TextBox
    Private WithEvents HScrollBar1_1 As System.Windows.Forms.HScrollBar
    Private WithEvents TextBox1_0 As System.Windows.Forms.TextBox
    Private WithEvents HScrollBar1_0 As System.Windows.Forms.HScrollBar
    ''' <summary>
    ''' Suffixes run 0 to 7 for group 2 and 0 to 5 for group 1, but group 3 has only 0 and 7.
    ''' </summary>
    Private WithEvents TextBox3_7 As System.Windows.Forms.TextBox
    Private WithEvents HScrollBar3_7 As System.Windows.Forms.HScrollBar
#End Region

End Class
