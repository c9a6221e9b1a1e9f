' Declares a Windows Forms form whose designer-generated half holds forty labels in two numbered
' series of twenty, plus three private fields. Construction always runs the base Form constructor
' and then InitializeComponent, so the label fields are only usable after New returns.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmItemNumber2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' DebuggerNonUserCode makes the debugger step over this constructor by default.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        ' The base Form must be built first, because InitializeComponent sets properties and adds
        ' controls on it.
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handler methods attach to each label's events through Handles clauses, and
    ''' Friend opens the labels to any code in the same assembly. Numbering runs 20 down to 1 here.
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
    ''' <summary>
    ''' The second series uses the same indices 1 to 20, so every index in the Label2 series has a
    ''' matching Label1 field.
    ''' </summary>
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

    ''' <summary>
    ''' Nothing here assigns these fields, so they start at their language defaults: False, 0 and
    ''' Nothing.
    ''' </summary>
    Private NoWrite As Boolean
    Private contatore As Integer
    Private ctrl As Control
End Class
