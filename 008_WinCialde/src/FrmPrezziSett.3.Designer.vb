Partial Class FrmPrezziSett
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	Private WithEvents TextBox4_2 As System.Windows.Forms.TextBox
	Private WithEvents TextBox4_1 As System.Windows.Forms.TextBox
	Private WithEvents TextBox4_0 As System.Windows.Forms.TextBox
	Private WithEvents TextBox3_7 As System.Windows.Forms.TextBox
	Private WithEvents TextBox3_6 As System.Windows.Forms.TextBox
	Private WithEvents TextBox3_5 As System.Windows.Forms.TextBox
	Private WithEvents TextBox3_4 As System.Windows.Forms.TextBox
	Private WithEvents TextBox3_3 As System.Windows.Forms.TextBox
	Private WithEvents TextBox3_2 As System.Windows.Forms.TextBox
	Private WithEvents TextBox3_1 As System.Windows.Forms.TextBox
	Private WithEvents TextBox3_0 As System.Windows.Forms.TextBox
	Private WithEvents TextBox2_7 As System.Windows.Forms.TextBox
	Private WithEvents TextBox2_6 As System.Windows.Forms.TextBox
	Private WithEvents TextBox2_5 As System.Windows.Forms.TextBox
	Private WithEvents TextBox2_4 As System.Windows.Forms.TextBox
	Private WithEvents TextBox2_3 As System.Windows.Forms.TextBox
	Private WithEvents TextBox2_2 As System.Windows.Forms.TextBox
	Private WithEvents TextBox2_1 As System.Windows.Forms.TextBox
	Private WithEvents TextBox2_0 As System.Windows.Forms.TextBox
	Private WithEvents TextBox1_7 As System.Windows.Forms.TextBox
	Private WithEvents TextBox1_6 As System.Windows.Forms.TextBox
	Private WithEvents TextBox1_5 As System.Windows.Forms.TextBox
	Private WithEvents TextBox1_4 As System.Windows.Forms.TextBox
	Private WithEvents TextBox1_3 As System.Windows.Forms.TextBox
	Private WithEvents TextBox1_2 As System.Windows.Forms.TextBox
	Private WithEvents TextBox1_1 As System.Windows.Forms.TextBox
	Private WithEvents TextBox1_0 As System.Windows.Forms.TextBox
	Private WithEvents Label49 As System.Windows.Forms.Label
	Private WithEvents Label41 As System.Windows.Forms.Label
	Private WithEvents Label33 As System.Windows.Forms.Label
	Private WithEvents Label25 As System.Windows.Forms.Label
	Private WithEvents Label17 As System.Windows.Forms.Label
	Private WithEvents Label9 As System.Windows.Forms.Label
	Private WithEvents Label1 As System.Windows.Forms.Label
#End Region 
End Class
