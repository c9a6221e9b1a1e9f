' Declares the controls of a Windows Forms dialog: two public labels, a timer, numbered labels,
' two group boxes and numbered pairs of a horizontal scroll bar and a text box. Every field is
' WithEvents, so any method with a Handles clause naming one of them is bound to whichever control
' the field currently holds. Assigning a new control to a field moves those handlers to the new
' control. Each field holds Nothing until it is assigned, so reading it before then raises
' NullReferenceException.
Partial Public Class FrmDosi
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Slabel1 and Slabel0 are Public, unlike the rest, so code outside the form can read or set
    ''' these labels through a form instance; renaming them or narrowing their access breaks that
    ''' use.
    ''' </summary>
    Public WithEvents Slabel1 As System.Windows.Forms.Label
    Public WithEvents Slabel0 As System.Windows.Forms.Label
    ''' <summary>
    ''' A Windows Forms timer raises Tick on the UI thread, so a handler bound through this field
    ''' can touch the form's controls without marshaling; it ticks only while Enabled is set and the
    ''' message loop runs.
    ''' </summary>
    Private WithEvents Timer1 As System.Windows.Forms.Timer
    ''' <summary>
    ''' The number after the underscore is part of each name, and these indices are not contiguous
    ''' (38, 35, 36, then 34), so code must address each label by its exact name rather than by a
    ''' computed index.
    ''' </summary>
    Private WithEvents Label1_38 As System.Windows.Forms.Label
    Private WithEvents Label1_35 As System.Windows.Forms.Label
    Private WithEvents Label1_36 As System.Windows.Forms.Label
    Private WithEvents Label3_16 As System.Windows.Forms.Label
    Private WithEvents Label3_15 As System.Windows.Forms.Label
    Private WithEvents Label3_14 As System.Windows.Forms.Label
    Private WithEvents Label3_13 As System.Windows.Forms.Label
    Private WithEvents Label1_34 As System.Windows.Forms.Label
    Private WithEvents Label3_12 As System.Windows.Forms.Label
    Private WithEvents Label3_11 As System.Windows.Forms.Label
    Private WithEvents Label3_10 As System.Windows.Forms.Label
    Private WithEvents Label3_9 As System.Windows.Forms.Label
    Private WithEvents Label3_8 As System.Windows.Forms.Label
    Private WithEvents Label3_7 As System.Windows.Forms.Label
    Private WithEvents Label3_6 As System.Windows.Forms.Label
    Private WithEvents Label3_5 As System.Windows.Forms.Label
    Private WithEvents Label3_4 As System.Windows.Forms.Label
    Private WithEvents Label3_3 As System.Windows.Forms.Label
    Private WithEvents Label3_2 As System.Windows.Forms.Label
    Private WithEvents Label3_1 As System.Windows.Forms.Label
    ''' <summary>
    ''' Label3_0 to Label3_16 are seventeen separate fields, not a control array, so code cannot
    ''' loop over indices 0 to 16 unless it first builds its own collection of them.
    ''' </summary>
    Private WithEvents Label3_0 As System.Windows.Forms.Label
    Private WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Each HScrollBar3_n is declared beside the TextBox3_n with the same index; code that keeps a
    ''' bar and its box in step must pair them by that index, and changing one pair leaves every
    ''' other pair untouched.
    ''' </summary>
    Private WithEvents HScrollBar3_16 As System.Windows.Forms.HScrollBar
    Private WithEvents TextBox3_16 As System.Windows.Forms.TextBox
    Private WithEvents HScrollBar3_15 As System.Windows.Forms.HScrollBar
    Private WithEvents TextBox3_15 As System.Windows.Forms.TextBox
    Private WithEvents HScrollBar3_14 As System.Windows.Forms.HScrollBar
    Private WithEvents TextBox3_14 As System.Windows.Forms.TextBox
    Private WithEvents HScrollBar3_13 As System.Windows.Forms.HScrollBar
    Private WithEvents TextBox3_13 As System.Windows.Forms.TextBox
    Private WithEvents HScrollBar3_12 As System.Windows.Forms.HScrollBar
    Private WithEvents TextBox3_12 As System.Windows.Forms.TextBox
    Private WithEvents HScrollBar3_11 As System.Windows.Forms.HScrollBar
    Private WithEvents TextBox3_11 As System.Windows.Forms.TextBox
    Private WithEvents HScrollBar3_10 As System.Windows.Forms.HScrollBar
    Private WithEvents TextBox3_10 As System.Windows.Forms.TextBox
    Private WithEvents HScrollBar3_9 As System.Windows.Forms.HScrollBar
    Private WithEvents TextBox3_9 As System.Windows.Forms.TextBox
    Private WithEvents HScrollBar3_8 As System.Windows.Forms.HScrollBar
    Private WithEvents TextBox3_8 As System.Windows.Forms.TextBox
    Private WithEvents HScrollBar3_7 As System.Windows.Forms.HScrollBar
    Private WithEvents TextBox3_7 As System.Windows.Forms.TextBox
    Private WithEvents HScrollBar3_6 As System.Windows.Forms.HScrollBar
    Private WithEvents TextBox3_6 As System.Windows.Forms.TextBox
    Private WithEvents HScrollBar3_5 As System.Windows.Forms.HScrollBar
    Private WithEvents TextBox3_5 As System.Windows.Forms.TextBox
    Private WithEvents HScrollBar3_4 As System.Windows.Forms.HScrollBar
    Private WithEvents TextBox3_4 As System.Windows.Forms.TextBox
    Private WithEvents HScrollBar3_3 As System.Windows.Forms.HScrollBar
    Private WithEvents TextBox3_3 As System.Windows.Forms.TextBox
    Private WithEvents HScrollBar3_2 As System.Windows.Forms.HScrollBar
    Private WithEvents TextBox3_2 As System.Windows.Forms.TextBox
    Private WithEvents HScrollBar3_1 As System.Windows.Forms.HScrollBar
    Private WithEvents TextBox3_1 As System.Windows.Forms.TextBox
    Private WithEvents HScrollBar3_0 As System.Windows.Forms.HScrollBar
    Private WithEvents TextBox3_0 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' GroupBox2 begins a second set declared in the same pattern, with the scroll bar and text box
    ''' indices counting down from 16.
    ''' </summary>
    Private WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Private WithEvents HScrollBar2_16 As System.Windows.Forms.HScrollBar
    Private WithEvents TextBox2_16 As System.Windows.Forms.TextBox
    Private WithEvents HScrollBar2_15 As System.Windows.Forms.HScrollBar
    Private WithEvents TextBox2_15 As System.Windows.Forms.TextBox
    Private WithEvents HScrollBar2_14 As System.Windows.Forms.HScrollBar
    Private WithEvents TextBox2_14 As System.Windows.Forms.TextBox
    Private WithEvents HScrollBar2_13 As System.Windows.Forms.HScrollBar
    Private WithEvents TextBox2_13 As System.Windows.Forms.TextBox
    Private WithEvents HScrollBar2_12 As System.Windows.Forms.HScrollBar
    Private WithEvents TextBox2_12 As System.Windows.Forms.TextBox
    Private WithEvents HScrollBar2_11 As System.Windows.Forms.HScrollBar
    Private WithEvents TextBox2_11 As System.Windows.Forms.TextBox
    Private WithEvents HScrollBar2_10 As System.Windows.Forms.HScrollBar
    Private WithEvents TextBox2_10 As System.Windows.Forms.TextBox
    Private WithEvents HScrollBar2_9 As System.Windows.Forms.HScrollBar
    Private WithEvents TextBox2_9 As System.Windows.Forms.TextBox
    Private WithEvents HScrollBar2_8 As System.Windows.Forms.HScrollBar
    Private WithEvents TextBox2_8 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' As with every other scroll bar here, this one's Scroll and ValueChanged events reach only
    ''' handlers whose Handles clause names HScrollBar2_7.
    ''' </summary>
    Private WithEvents HScrollBar2_7 As System.Windows.Forms.HScrollBar
End Class
