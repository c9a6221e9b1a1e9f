Partial Class FrmMoneteBanconote
    Inherits System.Windows.Forms.Form

    Private WithEvents HScrollBar1_7 As System.Windows.Forms.HScrollBar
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
    Private WithEvents AxiSwitchToggleX1_15 As AxisDigitalLibrary.AxiSwitchToggleX
    Private WithEvents AxiSwitchToggleX1_14 As AxisDigitalLibrary.AxiSwitchToggleX
    Private WithEvents AxiSwitchToggleX1_13 As AxisDigitalLibrary.AxiSwitchToggleX
    Private WithEvents AxiSwitchToggleX1_12 As AxisDigitalLibrary.AxiSwitchToggleX
    Private WithEvents AxiSwitchToggleX1_11 As AxisDigitalLibrary.AxiSwitchToggleX
    Private WithEvents AxiSwitchToggleX1_10 As AxisDigitalLibrary.AxiSwitchToggleX
    Private WithEvents AxiSwitchToggleX1_9 As AxisDigitalLibrary.AxiSwitchToggleX
    Private WithEvents AxiSwitchToggleX1_8 As AxisDigitalLibrary.AxiSwitchToggleX
    Private WithEvents AxiSwitchToggleX1_7 As AxisDigitalLibrary.AxiSwitchToggleX
    Private WithEvents AxiSwitchToggleX1_6 As AxisDigitalLibrary.AxiSwitchToggleX
    Private WithEvents AxiSwitchToggleX1_5 As AxisDigitalLibrary.AxiSwitchToggleX
    Private WithEvents AxiSwitchToggleX1_4 As AxisDigitalLibrary.AxiSwitchToggleX
    Private WithEvents AxiSwitchToggleX1_3 As AxisDigitalLibrary.AxiSwitchToggleX
    Private WithEvents AxiSwitchToggleX1_2 As AxisDigitalLibrary.AxiSwitchToggleX
    Private WithEvents AxiSwitchToggleX1_1 As AxisDigitalLibrary.AxiSwitchToggleX
    Private WithEvents AxiSwitchToggleX1_0 As AxisDigitalLibrary.AxiSwitchToggleX
    Private WithEvents AxiSwitchToggleX2_15 As AxisDigitalLibrary.AxiSwitchToggleX
    Private WithEvents AxiSwitchToggleX2_14 As AxisDigitalLibrary.AxiSwitchToggleX
    Private WithEvents AxiSwitchToggleX2_13 As AxisDigitalLibrary.AxiSwitchToggleX
    Private WithEvents AxiSwitchToggleX2_12 As AxisDigitalLibrary.AxiSwitchToggleX
    Private WithEvents AxiSwitchToggleX2_11 As AxisDigitalLibrary.AxiSwitchToggleX
    Private WithEvents AxiSwitchToggleX2_10 As AxisDigitalLibrary.AxiSwitchToggleX
    Private WithEvents AxiSwitchToggleX2_9 As AxisDigitalLibrary.AxiSwitchToggleX
    Private WithEvents AxiSwitchToggleX2_8 As AxisDigitalLibrary.AxiSwitchToggleX
    Private WithEvents AxiSwitchToggleX2_7 As AxisDigitalLibrary.AxiSwitchToggleX
    Private WithEvents AxiSwitchToggleX2_6 As AxisDigitalLibrary.AxiSwitchToggleX
    Private WithEvents AxiSwitchToggleX2_5 As AxisDigitalLibrary.AxiSwitchToggleX
    Private WithEvents AxiSwitchToggleX2_4 As AxisDigitalLibrary.AxiSwitchToggleX
End Class
