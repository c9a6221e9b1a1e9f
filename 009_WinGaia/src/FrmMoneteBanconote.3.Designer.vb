Partial Class FrmMoneteBanconote
    Inherits System.Windows.Forms.Form

    Private WithEvents HScrollBar1_6 As System.Windows.Forms.HScrollBar
    Private WithEvents HScrollBar1_5 As System.Windows.Forms.HScrollBar
    Private WithEvents HScrollBar1_4 As System.Windows.Forms.HScrollBar
    Private WithEvents HScrollBar1_3 As System.Windows.Forms.HScrollBar
    Private WithEvents HScrollBar1_2 As System.Windows.Forms.HScrollBar
    Private WithEvents HScrollBar1_1 As System.Windows.Forms.HScrollBar
    Private WithEvents HScrollBar1_0 As System.Windows.Forms.HScrollBar
    Public WithEvents Slabel1 As System.Windows.Forms.Label
    Private WithEvents Timer1 As System.Windows.Forms.Timer
    Public WithEvents Slabel0 As System.Windows.Forms.Label

    Private WithEvents TextBox3_15 As System.Windows.Forms.TextBox
    Private WithEvents TextBox3_14 As System.Windows.Forms.TextBox
    Private WithEvents TextBox3_13 As System.Windows.Forms.TextBox
    Private WithEvents TextBox3_12 As System.Windows.Forms.TextBox
    Private WithEvents TextBox3_11 As System.Windows.Forms.TextBox
    Private WithEvents TextBox3_10 As System.Windows.Forms.TextBox
    Private WithEvents TextBox3_9 As System.Windows.Forms.TextBox
    Private WithEvents TextBox3_8 As System.Windows.Forms.TextBox
    Private WithEvents TextBox3_7 As System.Windows.Forms.TextBox
    Private WithEvents TextBox3_6 As System.Windows.Forms.TextBox
    Private WithEvents TextBox3_5 As System.Windows.Forms.TextBox
    Private WithEvents TextBox3_4 As System.Windows.Forms.TextBox
    Private WithEvents TextBox3_3 As System.Windows.Forms.TextBox
    Private WithEvents TextBox3_2 As System.Windows.Forms.TextBox
    Private WithEvents TextBox3_1 As System.Windows.Forms.TextBox
    Private WithEvents TextBox3_0 As System.Windows.Forms.TextBox
    Private WithEvents TextBox4_15 As System.Windows.Forms.TextBox
    Private WithEvents TextBox4_14 As System.Windows.Forms.TextBox
    Private WithEvents TextBox4_13 As System.Windows.Forms.TextBox
    Private WithEvents TextBox4_12 As System.Windows.Forms.TextBox
    Private WithEvents TextBox4_11 As System.Windows.Forms.TextBox
    Private WithEvents TextBox4_10 As System.Windows.Forms.TextBox
    Private WithEvents TextBox4_9 As System.Windows.Forms.TextBox
    Private WithEvents TextBox4_8 As System.Windows.Forms.TextBox
    Private WithEvents TextBox4_7 As System.Windows.Forms.TextBox
    Private WithEvents TextBox4_6 As System.Windows.Forms.TextBox
    Private WithEvents TextBox4_5 As System.Windows.Forms.TextBox
    Private WithEvents TextBox4_4 As System.Windows.Forms.TextBox
    Private WithEvents TextBox4_3 As System.Windows.Forms.TextBox
    Private WithEvents TextBox4_2 As System.Windows.Forms.TextBox
    Private WithEvents TextBox4_1 As System.Windows.Forms.TextBox
    Private WithEvents TextBox4_0 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label

    Friend WithEvents Label3 As System.Windows.Forms.Label

    Friend WithEvents ENAML_15 As System.Windows.Forms.Label
    Friend WithEvents ENAM_15 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ENAML_14 As System.Windows.Forms.Label
    Friend WithEvents ENAM_14 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ENAML_13 As System.Windows.Forms.Label
    Friend WithEvents ENAM_13 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ENAML_12 As System.Windows.Forms.Label
    Friend WithEvents ENAM_12 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ENAML_11 As System.Windows.Forms.Label
    Friend WithEvents ENAM_11 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ENAML_10 As System.Windows.Forms.Label
    Friend WithEvents ENAM_10 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ENAML_9 As System.Windows.Forms.Label
    Friend WithEvents ENAM_9 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ENAML_8 As System.Windows.Forms.Label
    Friend WithEvents ENAM_8 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ENAML_7 As System.Windows.Forms.Label
    Friend WithEvents ENAM_7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ENAML_6 As System.Windows.Forms.Label
    Friend WithEvents ENAM_6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ENAML_5 As System.Windows.Forms.Label
End Class
