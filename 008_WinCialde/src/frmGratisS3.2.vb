' Declares the form's two public labels and a private timer, using WithEvents so methods can
' handle their events with Handles clauses.
Option Strict Off
Option Explicit On
Partial Public Class frmGratisS3
    Inherits System.Windows.Forms.Form
	Public WithEvents Slabel0 As System.Windows.Forms.Label
	Public WithEvents Slabel1 As System.Windows.Forms.Label
	Private WithEvents Timer1 As System.Windows.Forms.Timer
End Class
