' Declares the controls of a Windows Forms form as fields in one part of a partial class, so that
' other parts of the class can place, size and read them. A tab control with one page holds the
' layout, and group boxes gather related items. Most fields are labels whose names carry a series
' number and an index after the underscore. Each control field is Friend and WithEvents, so code
' in the same assembly can reach it, and a handler bound with a Handles clause follows whatever
' instance is assigned to the field.
Option Strict Off
Option Explicit On

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmBricco
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	''' <summary>
	''' The tab control and its page are separate fields, and the page shows inside the tab control
	''' only once it has been added to that control's TabPages collection.
	''' </summary>
	Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
	Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
	''' <summary>
	''' A group box is a container, so a label shows inside it only after being added to the box's
	''' Controls collection, and the label's Location is then measured from the box's corner rather
	''' than the form's.
	''' </summary>
	Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
	''' <summary>
	''' These labels are separate fields, not an array, so code that walks them by index must build
	''' the name, for example "Label2_" &amp; 55, and look the control up by name, or else list the
	''' fields one by one.
	''' </summary>
	Friend WithEvents Label2_60 As System.Windows.Forms.Label
	Friend WithEvents Label2_59 As System.Windows.Forms.Label
	Friend WithEvents Label2_58 As System.Windows.Forms.Label
	Friend WithEvents Label2_57 As System.Windows.Forms.Label
	Friend WithEvents Label2_56 As System.Windows.Forms.Label
	Friend WithEvents Label2_55 As System.Windows.Forms.Label
	Friend WithEvents Label2_54 As System.Windows.Forms.Label
	Friend WithEvents Label2_53 As System.Windows.Forms.Label
	Friend WithEvents Label2_52 As System.Windows.Forms.Label
	Friend WithEvents Label2_51 As System.Windows.Forms.Label
	''' <summary>
	''' These share the suffixes 51 to 60 with the Label2 fields just above, but nothing in the
	''' declarations links two labels that have the same suffix.
	''' </summary>
	Friend WithEvents Label1_60 As System.Windows.Forms.Label
	Friend WithEvents Label1_59 As System.Windows.Forms.Label
	Friend WithEvents Label1_58 As System.Windows.Forms.Label
	Friend WithEvents Label1_57 As System.Windows.Forms.Label
	Friend WithEvents Label1_56 As System.Windows.Forms.Label
	Friend WithEvents Label1_55 As System.Windows.Forms.Label
	Friend WithEvents Label1_54 As System.Windows.Forms.Label
	Friend WithEvents Label1_53 As System.Windows.Forms.Label
	Friend WithEvents Label1_52 As System.Windows.Forms.Label
	Friend WithEvents Label1_51 As System.Windows.Forms.Label
	Friend WithEvents Label2_50 As System.Windows.Forms.Label
	Friend WithEvents Label2_49 As System.Windows.Forms.Label
	Friend WithEvents Label2_48 As System.Windows.Forms.Label
	Friend WithEvents Label2_47 As System.Windows.Forms.Label
	Friend WithEvents Label2_46 As System.Windows.Forms.Label
	Friend WithEvents Label2_45 As System.Windows.Forms.Label
	Friend WithEvents Label2_44 As System.Windows.Forms.Label
	Friend WithEvents Label2_43 As System.Windows.Forms.Label
	Friend WithEvents Label2_42 As System.Windows.Forms.Label
	Friend WithEvents Label2_41 As System.Windows.Forms.Label
	Friend WithEvents Label1_50 As System.Windows.Forms.Label
	Friend WithEvents Label1_49 As System.Windows.Forms.Label
	Friend WithEvents Label1_48 As System.Windows.Forms.Label
	Friend WithEvents Label1_47 As System.Windows.Forms.Label
	Friend WithEvents Label1_46 As System.Windows.Forms.Label
	Friend WithEvents Label1_45 As System.Windows.Forms.Label
	Friend WithEvents Label1_44 As System.Windows.Forms.Label
	Friend WithEvents Label1_43 As System.Windows.Forms.Label
	Friend WithEvents Label1_42 As System.Windows.Forms.Label
	Friend WithEvents Label1_41 As System.Windows.Forms.Label
	''' <summary>
	''' The Label2 series continues down to 21, making 40 fields that run from 21 to 60.
	''' </summary>
	Friend WithEvents Label2_40 As System.Windows.Forms.Label
	Friend WithEvents Label2_39 As System.Windows.Forms.Label
	Friend WithEvents Label2_38 As System.Windows.Forms.Label
	Friend WithEvents Label2_37 As System.Windows.Forms.Label
	Friend WithEvents Label2_36 As System.Windows.Forms.Label
	Friend WithEvents Label2_35 As System.Windows.Forms.Label
	Friend WithEvents Label2_34 As System.Windows.Forms.Label
	Friend WithEvents Label2_33 As System.Windows.Forms.Label
	Friend WithEvents Label2_32 As System.Windows.Forms.Label
	Friend WithEvents Label2_31 As System.Windows.Forms.Label
	Friend WithEvents Label2_30 As System.Windows.Forms.Label
	Friend WithEvents Label2_29 As System.Windows.Forms.Label
	Friend WithEvents Label2_28 As System.Windows.Forms.Label
	Friend WithEvents Label2_27 As System.Windows.Forms.Label
	Friend WithEvents Label2_26 As System.Windows.Forms.Label
	Friend WithEvents Label2_25 As System.Windows.Forms.Label
	Friend WithEvents Label2_24 As System.Windows.Forms.Label
	Friend WithEvents Label2_23 As System.Windows.Forms.Label
	Friend WithEvents Label2_22 As System.Windows.Forms.Label
	Friend WithEvents Label2_21 As System.Windows.Forms.Label
	''' <summary>
	''' The Label1 series stops at 25 rather than 21, so it has 36 fields from 25 to 60, and a
	''' lookup by name for Label1_21 to Label1_24 finds no control.
	''' </summary>
	Friend WithEvents Label1_40 As System.Windows.Forms.Label
	Friend WithEvents Label1_39 As System.Windows.Forms.Label
	Friend WithEvents Label1_38 As System.Windows.Forms.Label
	Friend WithEvents Label1_37 As System.Windows.Forms.Label
	Friend WithEvents Label1_36 As System.Windows.Forms.Label
	Friend WithEvents Label1_35 As System.Windows.Forms.Label
	Friend WithEvents Label1_34 As System.Windows.Forms.Label
	Friend WithEvents Label1_33 As System.Windows.Forms.Label
	Friend WithEvents Label1_32 As System.Windows.Forms.Label
	Friend WithEvents Label1_31 As System.Windows.Forms.Label
	Friend WithEvents Label1_30 As System.Windows.Forms.Label
	Friend WithEvents Label1_29 As System.Windows.Forms.Label
	Friend WithEvents Label1_28 As System.Windows.Forms.Label
	Friend WithEvents Label1_27 As System.Windows.Forms.Label
	Friend WithEvents Label1_26 As System.Windows.Forms.Label
	Friend WithEvents Label1_25 As System.Windows.Forms.Label
	''' <summary>
	''' The Label5 series is numbered from 1 to 8 and stands apart from the two longer series.
	''' </summary>
	Friend WithEvents Label5_8 As System.Windows.Forms.Label
	Friend WithEvents Label5_7 As System.Windows.Forms.Label
	Friend WithEvents Label5_6 As System.Windows.Forms.Label
	Friend WithEvents Label5_5 As System.Windows.Forms.Label
	Friend WithEvents Label5_4 As System.Windows.Forms.Label
	Friend WithEvents Label5_3 As System.Windows.Forms.Label
	Friend WithEvents Label5_2 As System.Windows.Forms.Label
	Friend WithEvents Label5_1 As System.Windows.Forms.Label
	Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
	Friend WithEvents Label7 As System.Windows.Forms.Label
	Friend WithEvents Label3 As System.Windows.Forms.Label
	Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
	Friend WithEvents Label8 As System.Windows.Forms.Label
	Friend WithEvents Label4 As System.Windows.Forms.Label

    ''' <summary>
    ''' A class-level Dim makes this field Private and not WithEvents. It starts as Nothing, so code
    ''' that reads it must assign a control first, and as a single field it holds only the last
    ''' control assigned to it.
    ''' </summary>
    Dim ctrl As Control

End Class
