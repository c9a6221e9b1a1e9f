' Declares part of a Windows Forms window: thirteen numbered labels that other parts of this
' partial class can reach, plus one private control reference.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmBattuteS1
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	''' <summary>
	''' These are declared WithEvents so that handlers in any part of the class can attach with
	''' Handles clauses. The suffixes 1 to 13 form one series, listed here from highest to lowest.
	''' </summary>
	Friend WithEvents Label5_13 As System.Windows.Forms.Label
	Friend WithEvents Label5_12 As System.Windows.Forms.Label
	Friend WithEvents Label5_11 As System.Windows.Forms.Label
	Friend WithEvents Label5_10 As System.Windows.Forms.Label
	Friend WithEvents Label5_9 As System.Windows.Forms.Label
	Friend WithEvents Label5_8 As System.Windows.Forms.Label
	Friend WithEvents Label5_7 As System.Windows.Forms.Label
	Friend WithEvents Label5_6 As System.Windows.Forms.Label
	Friend WithEvents Label5_5 As System.Windows.Forms.Label
	Friend WithEvents Label5_4 As System.Windows.Forms.Label
	Friend WithEvents Label5_3 As System.Windows.Forms.Label
	Friend WithEvents Label5_2 As System.Windows.Forms.Label
	Friend WithEvents Label5_1 As System.Windows.Forms.Label
#End Region
#Region "Declaration"
	''' <summary>
	''' It is typed as the base Control class, so it can refer to any control on the form, labels
	''' included.
	''' </summary>
	Private ctrl As System.Windows.Forms.Control

#End Region
End Class
