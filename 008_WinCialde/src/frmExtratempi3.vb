' Defines a Windows Forms window as a partial class, so its members, including
' InitializeComponent, may be spread across files. It holds two matching series of twenty labels,
' told apart by the number after the underscore, along with a Boolean flag, a running counter and
' one control reference kept as form-level state. The constructor does nothing but run
' InitializeComponent.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmExtratempi3
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend WithEvents means any method of this form with a Handles clause naming a label gets
    ''' its events once the field is assigned, and assigning a new label to the field moves those
    ''' handlers to it.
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
    ''' The Label1_ series uses the same twenty suffixes as Label2_, so each number n has one label
    ''' in each series.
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
    ''' Starts False, as any Boolean field does, until a member of the form sets it.
    ''' </summary>
    Private NoWrite As Boolean
    ''' <summary>
    ''' Every accepted reading adds one, the echoes of the operator's own slider moves included, so
    ''' it goes on rising past 70.
    ''' </summary>
    Private contatore As Integer
    ''' <summary>
    ''' Starts as Nothing, so reaching a member through it before it is assigned throws
    ''' NullReferenceException.
    ''' </summary>
    Private ctrl As Control

    ''' <summary>
    ''' Every label field is Nothing until assigned, so InitializeComponent runs first and any code
    ''' that touches the labels must come after it.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
