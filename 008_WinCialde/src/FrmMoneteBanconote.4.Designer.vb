Partial Class FrmMoneteBanconote
    Inherits System.Windows.Forms.Form

    Private WithEvents AxiSwitchToggleX2_3 As AxisDigitalLibrary.AxiSwitchToggleX
    Private WithEvents AxiSwitchToggleX2_2 As AxisDigitalLibrary.AxiSwitchToggleX
    Private WithEvents AxiSwitchToggleX2_1 As AxisDigitalLibrary.AxiSwitchToggleX
    Private WithEvents AxiSwitchToggleX2_0 As AxisDigitalLibrary.AxiSwitchToggleX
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
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
End Class
