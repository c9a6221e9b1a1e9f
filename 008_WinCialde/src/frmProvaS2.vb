<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmProvaS2
	Inherits System.Windows.Forms.Form
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	''' <summary>
	''' Label5_21 through Label5_39 are the upper part of the Label5_ series. The lower part,
	''' Label5_1 through Label5_20, follows the Label6_ block, so the series is split in two and
	''' declared from highest to lowest. Because each field is WithEvents, a Handles clause can
	''' attach to its events, and assigning a new Label to the field moves those handlers from the
	''' old instance to the new one.
	''' </summary>
	Friend WithEvents Label5_39 As System.Windows.Forms.Label
	Friend WithEvents Label5_38 As System.Windows.Forms.Label
	Friend WithEvents Label5_37 As System.Windows.Forms.Label
	Friend WithEvents Label5_36 As System.Windows.Forms.Label
	Friend WithEvents Label5_35 As System.Windows.Forms.Label
	Friend WithEvents Label5_34 As System.Windows.Forms.Label
	Friend WithEvents Label5_33 As System.Windows.Forms.Label
	Friend WithEvents Label5_32 As System.Windows.Forms.Label
	Friend WithEvents Label5_31 As System.Windows.Forms.Label
	Friend WithEvents Label5_30 As System.Windows.Forms.Label
	Friend WithEvents Label5_29 As System.Windows.Forms.Label
	Friend WithEvents Label5_28 As System.Windows.Forms.Label
	Friend WithEvents Label5_27 As System.Windows.Forms.Label
	Friend WithEvents Label5_26 As System.Windows.Forms.Label
	Friend WithEvents Label5_25 As System.Windows.Forms.Label
	Friend WithEvents Label5_24 As System.Windows.Forms.Label
	Friend WithEvents Label5_23 As System.Windows.Forms.Label
	Friend WithEvents Label5_22 As System.Windows.Forms.Label
	Friend WithEvents Label5_21 As System.Windows.Forms.Label
	''' <summary>
	''' The Label6_ series has twenty members, numbered 1 to 20 with no gaps, and is also declared
	''' from highest to lowest. It sits between the two halves of the Label5_ series.
	''' </summary>
	Friend WithEvents Label6_20 As System.Windows.Forms.Label
	Friend WithEvents Label6_19 As System.Windows.Forms.Label
	Friend WithEvents Label6_18 As System.Windows.Forms.Label
	Friend WithEvents Label6_17 As System.Windows.Forms.Label
	Friend WithEvents Label6_16 As System.Windows.Forms.Label
	Friend WithEvents Label6_15 As System.Windows.Forms.Label
	Friend WithEvents Label6_14 As System.Windows.Forms.Label
	Friend WithEvents Label6_13 As System.Windows.Forms.Label
	Friend WithEvents Label6_12 As System.Windows.Forms.Label
	Friend WithEvents Label6_11 As System.Windows.Forms.Label
	Friend WithEvents Label6_10 As System.Windows.Forms.Label
	Friend WithEvents Label6_9 As System.Windows.Forms.Label
	Friend WithEvents Label6_8 As System.Windows.Forms.Label
	Friend WithEvents Label6_7 As System.Windows.Forms.Label
	Friend WithEvents Label6_6 As System.Windows.Forms.Label
	Friend WithEvents Label6_5 As System.Windows.Forms.Label
	Friend WithEvents Label6_4 As System.Windows.Forms.Label
	Friend WithEvents Label6_3 As System.Windows.Forms.Label
	Friend WithEvents Label6_2 As System.Windows.Forms.Label
	Friend WithEvents Label6_1 As System.Windows.Forms.Label
	''' <summary>
	''' Label5_20 down to Label5_1 complete the Label5_ series. Together with the block above, it
	''' counts thirty-nine labels numbered 1 to 39 without gaps.
	''' </summary>
	Friend WithEvents Label5_20 As System.Windows.Forms.Label
	Friend WithEvents Label5_19 As System.Windows.Forms.Label
	Friend WithEvents Label5_18 As System.Windows.Forms.Label
	Friend WithEvents Label5_17 As System.Windows.Forms.Label
	Friend WithEvents Label5_16 As System.Windows.Forms.Label
	Friend WithEvents Label5_15 As System.Windows.Forms.Label
	Friend WithEvents Label5_14 As System.Windows.Forms.Label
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
	''' <summary>
	''' Friend access lets any code in the same assembly reach these labels, not only this form.
	''' Each field holds Nothing until a Label instance is assigned to it, so reading a member
	''' through it before then raises a NullReferenceException.
	''' </summary>
	Friend WithEvents Label5_1 As System.Windows.Forms.Label
    ' ------------- Declare the action to a key ---------------------------
    Private ctrl As Control

End Class
