Partial Class FrmPrezziSett
	Inherits System.Windows.Forms.Form
#Region "Codice generato da Progettazione Windows Form"

	Public WithEvents HScrollBar5_7 As System.Windows.Forms.HScrollBar
	Public WithEvents HScrollBar4_7 As System.Windows.Forms.HScrollBar
	Public WithEvents HScrollBar3_7 As System.Windows.Forms.HScrollBar
	Public WithEvents HScrollBar2_7 As System.Windows.Forms.HScrollBar
	Public WithEvents HScrollBar1_7 As System.Windows.Forms.HScrollBar
	Public WithEvents HScrollBar7_6 As System.Windows.Forms.HScrollBar
	Public WithEvents HScrollBar6_6 As System.Windows.Forms.HScrollBar
	Public WithEvents HScrollBar5_6 As System.Windows.Forms.HScrollBar
	Public WithEvents HScrollBar4_6 As System.Windows.Forms.HScrollBar
	Public WithEvents HScrollBar3_6 As System.Windows.Forms.HScrollBar
	Public WithEvents HScrollBar2_6 As System.Windows.Forms.HScrollBar
	Public WithEvents HScrollBar1_6 As System.Windows.Forms.HScrollBar
	Public WithEvents HScrollBar7_5 As System.Windows.Forms.HScrollBar
	Public WithEvents HScrollBar6_5 As System.Windows.Forms.HScrollBar
	Public WithEvents HScrollBar5_5 As System.Windows.Forms.HScrollBar
	Public WithEvents HScrollBar4_5 As System.Windows.Forms.HScrollBar
	Public WithEvents HScrollBar3_5 As System.Windows.Forms.HScrollBar
	Public WithEvents HScrollBar2_5 As System.Windows.Forms.HScrollBar
	Public WithEvents Slabel0 As System.Windows.Forms.Label
	Private WithEvents Timer1 As System.Windows.Forms.Timer
	Public WithEvents Slabel1 As System.Windows.Forms.Label
	Private WithEvents TextBox7_9 As System.Windows.Forms.TextBox
	Private WithEvents TextBox7_8 As System.Windows.Forms.TextBox
	Private WithEvents TextBox6_9 As System.Windows.Forms.TextBox
	Private WithEvents TextBox6_8 As System.Windows.Forms.TextBox
	Private WithEvents TextBox5_9 As System.Windows.Forms.TextBox
	Private WithEvents TextBox5_8 As System.Windows.Forms.TextBox
	Private WithEvents TextBox4_9 As System.Windows.Forms.TextBox
	Private WithEvents TextBox4_8 As System.Windows.Forms.TextBox
	Private WithEvents TextBox3_9 As System.Windows.Forms.TextBox
	Private WithEvents TextBox3_8 As System.Windows.Forms.TextBox
	Private WithEvents TextBox2_9 As System.Windows.Forms.TextBox
	Private WithEvents TextBox2_8 As System.Windows.Forms.TextBox
	Private WithEvents TextBox1_9 As System.Windows.Forms.TextBox
	Private WithEvents TextBox1_8 As System.Windows.Forms.TextBox
	Public WithEvents HScrollBar7_9 As System.Windows.Forms.HScrollBar
#End Region
End Class
