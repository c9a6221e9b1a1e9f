' Declares two labels and a timer for this partial form class, and WithEvents lets Handles clauses
' in any part of the class bind their events.
#Region "Imports"

Imports System.ComponentModel
Imports System.Threading
Imports System.ComponentModel.ByteConverter


#End Region

Partial Public Class frmProvaS3
	Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

	Public WithEvents Slabel0 As System.Windows.Forms.Label
	Public WithEvents Slabel1 As System.Windows.Forms.Label

	Private WithEvents Timer1 As System.Windows.Forms.Timer
#End Region
End Class
