Partial Class FrmPrezziSett
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	Private WithEvents Label8 As System.Windows.Forms.Label
	Private WithEvents Label7 As System.Windows.Forms.Label
	Private WithEvents Label6 As System.Windows.Forms.Label
	Private WithEvents Label5 As System.Windows.Forms.Label
	Private WithEvents Label4 As System.Windows.Forms.Label
	Private WithEvents Label3 As System.Windows.Forms.Label
	Private WithEvents Label2 As System.Windows.Forms.Label
	Private WithEvents Label57 As System.Windows.Forms.Label
	Public WithEvents HScrollBar1_0 As System.Windows.Forms.HScrollBar
	Public WithEvents HScrollBar1_1 As System.Windows.Forms.HScrollBar
	Public WithEvents HScrollBar7_0 As System.Windows.Forms.HScrollBar
	Public WithEvents HScrollBar6_0 As System.Windows.Forms.HScrollBar
	Public WithEvents HScrollBar5_0 As System.Windows.Forms.HScrollBar
	Public WithEvents HScrollBar4_0 As System.Windows.Forms.HScrollBar
	Public WithEvents HScrollBar3_0 As System.Windows.Forms.HScrollBar
	Public WithEvents HScrollBar2_0 As System.Windows.Forms.HScrollBar
	Public WithEvents HScrollBar7_1 As System.Windows.Forms.HScrollBar
	Public WithEvents HScrollBar6_1 As System.Windows.Forms.HScrollBar
	Public WithEvents HScrollBar5_1 As System.Windows.Forms.HScrollBar
	Public WithEvents HScrollBar4_1 As System.Windows.Forms.HScrollBar
	Public WithEvents HScrollBar3_1 As System.Windows.Forms.HScrollBar
	Public WithEvents HScrollBar2_1 As System.Windows.Forms.HScrollBar
	Public WithEvents HScrollBar7_2 As System.Windows.Forms.HScrollBar
	Public WithEvents HScrollBar6_2 As System.Windows.Forms.HScrollBar
	Public WithEvents HScrollBar5_2 As System.Windows.Forms.HScrollBar
	Public WithEvents HScrollBar4_2 As System.Windows.Forms.HScrollBar
	Public WithEvents HScrollBar3_2 As System.Windows.Forms.HScrollBar
	Public WithEvents HScrollBar2_2 As System.Windows.Forms.HScrollBar
	Public WithEvents HScrollBar1_2 As System.Windows.Forms.HScrollBar
	Public WithEvents HScrollBar7_3 As System.Windows.Forms.HScrollBar
	Public WithEvents HScrollBar6_3 As System.Windows.Forms.HScrollBar
	Public WithEvents HScrollBar5_3 As System.Windows.Forms.HScrollBar
	Public WithEvents HScrollBar4_3 As System.Windows.Forms.HScrollBar
	Public WithEvents HScrollBar3_3 As System.Windows.Forms.HScrollBar
	Public WithEvents HScrollBar2_3 As System.Windows.Forms.HScrollBar
	Public WithEvents HScrollBar1_3 As System.Windows.Forms.HScrollBar
	Public WithEvents HScrollBar1_5 As System.Windows.Forms.HScrollBar
	Public WithEvents HScrollBar7_4 As System.Windows.Forms.HScrollBar
	Public WithEvents HScrollBar6_4 As System.Windows.Forms.HScrollBar
	Public WithEvents HScrollBar5_4 As System.Windows.Forms.HScrollBar
	Public WithEvents HScrollBar4_4 As System.Windows.Forms.HScrollBar
	Public WithEvents HScrollBar3_4 As System.Windows.Forms.HScrollBar
	Public WithEvents HScrollBar2_4 As System.Windows.Forms.HScrollBar
	Public WithEvents HScrollBar1_4 As System.Windows.Forms.HScrollBar
	Public WithEvents HScrollBar7_7 As System.Windows.Forms.HScrollBar
	Public WithEvents HScrollBar6_7 As System.Windows.Forms.HScrollBar
#End Region
End Class
