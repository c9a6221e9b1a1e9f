Partial Class frmGratisS2
    Inherits System.Windows.Forms.Form

    Public WithEvents Slabel0 As System.Windows.Forms.Label
    Public WithEvents Slabel1 As System.Windows.Forms.Label
    Private WithEvents Timer1 As System.Windows.Forms.Timer
End Class
