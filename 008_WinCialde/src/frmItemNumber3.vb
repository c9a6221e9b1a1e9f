' Declares the controls of a Windows Forms form: one horizontal scroll bar and two series of
' twenty labels, each series numbered 1 to 20, plus three fields that hold form state. With Option
' Strict Off, implicit narrowing conversions and late binding compile in this class without
' explicit casts.
Option Strict Off
Option Explicit On
<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmItemNumber3
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	''' <summary>
	''' Declared WithEvents, so methods of this class can handle its events through a Handles
	''' clause.
	''' </summary>
	Friend WithEvents HScrollBar1_1 As System.Windows.Forms.HScrollBar
	''' <summary>
	''' The Label2 series is declared from 20 down to 1 and uses the same numbering as the Label1
	''' series below.
	''' </summary>
	Friend WithEvents Label2_20 As System.Windows.Forms.Label
	Friend WithEvents Label2_19 As System.Windows.Forms.Label
	Friend WithEvents Label2_18 As System.Windows.Forms.Label
	Friend WithEvents Label2_17 As System.Windows.Forms.Label
	Friend WithEvents Label2_16 As System.Windows.Forms.Label
	Friend WithEvents Label2_15 As System.Windows.Forms.Label
	Friend WithEvents Label2_14 As System.Windows.Forms.Label
	Friend WithEvents Label2_13 As System.Windows.Forms.Label
	Friend WithEvents Label2_12 As System.Windows.Forms.Label
	Friend WithEvents Label2_11 As System.Windows.Forms.Label
	Friend WithEvents Label2_10 As System.Windows.Forms.Label
	Friend WithEvents Label2_9 As System.Windows.Forms.Label
	Friend WithEvents Label2_8 As System.Windows.Forms.Label
	Friend WithEvents Label2_7 As System.Windows.Forms.Label
	Friend WithEvents Label2_6 As System.Windows.Forms.Label
	Friend WithEvents Label2_5 As System.Windows.Forms.Label
	Friend WithEvents Label2_4 As System.Windows.Forms.Label
	Friend WithEvents Label2_3 As System.Windows.Forms.Label
	Friend WithEvents Label2_2 As System.Windows.Forms.Label
	Friend WithEvents Label2_1 As System.Windows.Forms.Label
	Friend WithEvents Label1_20 As System.Windows.Forms.Label
	Friend WithEvents Label1_19 As System.Windows.Forms.Label
	Friend WithEvents Label1_18 As System.Windows.Forms.Label
	Friend WithEvents Label1_17 As System.Windows.Forms.Label
	Friend WithEvents Label1_16 As System.Windows.Forms.Label
	Friend WithEvents Label1_15 As System.Windows.Forms.Label
	Friend WithEvents Label1_14 As System.Windows.Forms.Label
	Friend WithEvents Label1_13 As System.Windows.Forms.Label
	Friend WithEvents Label1_12 As System.Windows.Forms.Label
	Friend WithEvents Label1_11 As System.Windows.Forms.Label
	Friend WithEvents Label1_10 As System.Windows.Forms.Label
	Friend WithEvents Label1_9 As System.Windows.Forms.Label
	Friend WithEvents Label1_8 As System.Windows.Forms.Label
	Friend WithEvents Label1_7 As System.Windows.Forms.Label
	Friend WithEvents Label1_6 As System.Windows.Forms.Label
	Friend WithEvents Label1_5 As System.Windows.Forms.Label
	Friend WithEvents Label1_4 As System.Windows.Forms.Label
	Friend WithEvents Label1_3 As System.Windows.Forms.Label
	Friend WithEvents Label1_2 As System.Windows.Forms.Label
	Friend WithEvents Label1_1 As System.Windows.Forms.Label
#End Region
	
	''' <summary>
	''' Fields declared with Dim at class level are private to the form; this flag starts as False
	''' until something assigns it.
	''' </summary>
	Dim NoWrite As Boolean
	''' <summary>
	''' Starts at zero each time a form instance is created.
	''' </summary>
	Dim contatore As Integer
	''' <summary>
	''' Holds Nothing until a Control is assigned to it.
	''' </summary>
	Dim ctrl As Control
	
End Class
