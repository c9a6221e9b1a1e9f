Option Strict Off
Option Explicit On
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmGratisS3
	Inherits System.Windows.Forms.Form
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	''' <summary>
	''' TabControl1 is declared WithEvents, so any Handles TabControl1 clause in this class stays
	''' tied to whatever instance the field currently holds. Assigning a new TabControl detaches
	''' those handlers from the old one and attaches them to the new one. Assigning Nothing leaves
	''' no handler attached.
	''' </summary>
	Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
	''' <summary>
	''' Like every other Friend field here, TabPage1 can be read or replaced by any code in the same
	''' assembly, not only by this form. A replacement made from elsewhere also rewires the handlers
	''' bound to it through Handles clauses.
	''' </summary>
	Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
	''' <summary>
	''' GroupBox1 and GroupBox2 are separate fields. A handler written for one does not run for the
	''' other unless its Handles clause names both fields.
	''' </summary>
	Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
	''' <summary>
	''' Label7 and Label3 carry no underscore suffix. Code that walks the numbered series, such as
	''' Label1_n or Label5_n, does not reach these two.
	''' </summary>
	Friend WithEvents Label7 As System.Windows.Forms.Label
	Friend WithEvents Label3 As System.Windows.Forms.Label
	Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
	''' <summary>
	''' The first tab's grid uses two series, Label1_n and Label2_n. In each series n runs from 1 to
	''' 70 with every number present exactly once, which gives 140 labels. The two labels with the
	''' same n form one pair. Adding or removing one half of a pair breaks that one-to-one match.
	''' </summary>
	Friend WithEvents Label2_70 As System.Windows.Forms.Label
	''' <summary>
	''' A Handles clause must name an existing WithEvents field exactly. Renaming any of these
	''' labels, for example Label2_69, turns every clause that still lists the old name into a
	''' compile error.
	''' </summary>
	Friend WithEvents Label2_69 As System.Windows.Forms.Label
	Friend WithEvents Label2_68 As System.Windows.Forms.Label
	Friend WithEvents Label2_67 As System.Windows.Forms.Label
	Friend WithEvents Label2_66 As System.Windows.Forms.Label
	Friend WithEvents Label2_65 As System.Windows.Forms.Label
	Friend WithEvents Label2_64 As System.Windows.Forms.Label
	Friend WithEvents Label2_63 As System.Windows.Forms.Label
	Friend WithEvents Label2_62 As System.Windows.Forms.Label
	Friend WithEvents Label2_61 As System.Windows.Forms.Label
	''' <summary>
	''' Label1_70 down to Label1_61 repeat the numbers of Label2_70 down to Label2_61 just above, so
	''' each block adds the same ten numbers to both series.
	''' </summary>
	Friend WithEvents Label1_70 As System.Windows.Forms.Label
	Friend WithEvents Label1_69 As System.Windows.Forms.Label
	Friend WithEvents Label1_68 As System.Windows.Forms.Label
	Friend WithEvents Label1_67 As System.Windows.Forms.Label
	Friend WithEvents Label1_66 As System.Windows.Forms.Label
	Friend WithEvents Label1_65 As System.Windows.Forms.Label
	Friend WithEvents Label1_64 As System.Windows.Forms.Label
	Friend WithEvents Label1_63 As System.Windows.Forms.Label
	Friend WithEvents Label1_62 As System.Windows.Forms.Label
	Friend WithEvents Label1_61 As System.Windows.Forms.Label
	''' <summary>
	''' Within each series the fields are declared in blocks that count down, for example 70 to 61
	''' and then 60 to 51. Field declaration order has no effect on position, display order or tab
	''' order. Only the control properties and the order controls are added to their parent decide
	''' those. Reordering these lines changes nothing on screen.
	''' </summary>
	Friend WithEvents Label2_60 As System.Windows.Forms.Label
	''' <summary>
	''' Label2_60 down to Label2_51 is the next block of ten in the Label2 series. It is followed
	''' directly by the Label1 block with the same numbers.
	''' </summary>
	Friend WithEvents Label2_59 As System.Windows.Forms.Label
	Friend WithEvents Label2_58 As System.Windows.Forms.Label
	Friend WithEvents Label2_57 As System.Windows.Forms.Label
	Friend WithEvents Label2_56 As System.Windows.Forms.Label
	Friend WithEvents Label2_55 As System.Windows.Forms.Label
	Friend WithEvents Label2_54 As System.Windows.Forms.Label
	Friend WithEvents Label2_53 As System.Windows.Forms.Label
	Friend WithEvents Label2_52 As System.Windows.Forms.Label
	Friend WithEvents Label2_51 As System.Windows.Forms.Label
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
	''' <summary>
	''' Label2_50 down to Label2_41 continues the same countdown of ten names per block.
	''' </summary>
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
	''' <summary>
	''' Label1_50 down to Label1_41 is the lowest Label1 block declared. Label1 numbers run from 70
	''' down to 41 here.
	''' </summary>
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
	''' This Label2 block runs from 40 down to 33, which is eight names rather than ten. It is
	''' followed directly by the Label5 series instead of a Label1 block.
	''' </summary>
	Friend WithEvents Label2_40 As System.Windows.Forms.Label
	Friend WithEvents Label2_39 As System.Windows.Forms.Label
	Friend WithEvents Label2_38 As System.Windows.Forms.Label
	Friend WithEvents Label2_37 As System.Windows.Forms.Label
	Friend WithEvents Label2_36 As System.Windows.Forms.Label
	Friend WithEvents Label2_35 As System.Windows.Forms.Label
	Friend WithEvents Label2_34 As System.Windows.Forms.Label
	Friend WithEvents Label2_33 As System.Windows.Forms.Label
	''' <summary>
	''' Between this block, from 39 down to 21, and the later block, from 20 down to 1, each number
	''' from 1 to 39 appears exactly once. That gives 39 Label5 fields in total.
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
	''' Label6 runs from 20 down to 1, with each number once, giving 20 fields. A loop that pairs
	''' Label5_n with Label6_n finds a partner only for n from 1 to 20. Label5_21 through Label5_39
	''' have no Label6 counterpart.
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
	''' <summary>
	''' Label6_10 down to Label6_1 use single-digit suffixes below 10. Text that sorts these names
	''' as strings puts Label6_10 before Label6_2, even though the declarations run in numeric
	''' order.
	''' </summary>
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
	''' Label5_20 down to Label5_1 completes the Label5 series started above, after the Label6 block
	''' declared between them.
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
	''' Label5_1 is the lowest suffix. No series here uses 0, so loops over these names start at 1
	''' and end at the top number of each series: 39 for Label5 and 20 for Label6.
	''' </summary>
	Friend WithEvents Label5_1 As System.Windows.Forms.Label
	''' <summary>
	''' Unlike every other control field here, ctrl is Private and has no WithEvents. Other classes
	''' in the assembly cannot reach it, and no Handles clause can bind to its events.
	''' </summary>
	Private ctrl As System.Windows.Forms.Control
End Class
