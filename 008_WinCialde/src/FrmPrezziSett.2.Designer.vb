Partial Class FrmPrezziSett
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	Private WithEvents GroupBox1 As System.Windows.Forms.GroupBox
	Private WithEvents TextBox7_7 As System.Windows.Forms.TextBox
	Private WithEvents TextBox7_6 As System.Windows.Forms.TextBox
	Private WithEvents TextBox7_5 As System.Windows.Forms.TextBox
	Private WithEvents TextBox7_4 As System.Windows.Forms.TextBox
	Private WithEvents TextBox7_3 As System.Windows.Forms.TextBox
	Private WithEvents TextBox7_2 As System.Windows.Forms.TextBox
	Private WithEvents TextBox7_1 As System.Windows.Forms.TextBox
	Private WithEvents TextBox7_0 As System.Windows.Forms.TextBox
	Private WithEvents TextBox6_7 As System.Windows.Forms.TextBox
	Private WithEvents TextBox6_6 As System.Windows.Forms.TextBox
	Private WithEvents TextBox6_5 As System.Windows.Forms.TextBox
	Private WithEvents TextBox6_4 As System.Windows.Forms.TextBox
	Private WithEvents TextBox6_3 As System.Windows.Forms.TextBox
	Private WithEvents TextBox6_2 As System.Windows.Forms.TextBox
	Private WithEvents TextBox6_1 As System.Windows.Forms.TextBox
	Private WithEvents TextBox6_0 As System.Windows.Forms.TextBox
	Private WithEvents TextBox5_7 As System.Windows.Forms.TextBox
	Private WithEvents TextBox5_6 As System.Windows.Forms.TextBox
	Private WithEvents TextBox5_5 As System.Windows.Forms.TextBox
	Private WithEvents TextBox5_4 As System.Windows.Forms.TextBox
	Private WithEvents TextBox5_3 As System.Windows.Forms.TextBox
	Private WithEvents TextBox5_2 As System.Windows.Forms.TextBox
	Private WithEvents TextBox5_1 As System.Windows.Forms.TextBox
	Private WithEvents TextBox5_0 As System.Windows.Forms.TextBox
	Private WithEvents TextBox4_7 As System.Windows.Forms.TextBox
	Private WithEvents TextBox4_6 As System.Windows.Forms.TextBox
	Private WithEvents TextBox4_5 As System.Windows.Forms.TextBox
	Private WithEvents TextBox4_4 As System.Windows.Forms.TextBox
	Private WithEvents TextBox4_3 As System.Windows.Forms.TextBox
#End Region 
End Class
