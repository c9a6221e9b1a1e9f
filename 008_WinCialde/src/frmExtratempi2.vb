' Declares a form whose fields are rows of labels and horizontal scroll bars, each declared
' WithEvents so that any method with a matching Handles clause receives that control's events. The
' constructor runs the base Form constructor and then InitializeComponent, so the controls exist
' before any code placed after that call touches them. Three more fields keep state between event
' handlers: a Boolean flag, an integer counter and a reusable Control reference. Because the class
' is Partial, its members may be spread over several declarations that compile into one type.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmExtratempi2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The debugger steps over this constructor and treats it as non-user code, so breakpoints and
    ''' stepping skip the designer setup it runs.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        ' The base Form must be constructed first, because InitializeComponent sets properties and
        ' adds child controls that need a fully built form.
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.

    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Label1_51 to Label1_54 are the only label fields numbered above 50, and no scroll bar or
    ''' Label2 field shares their suffixes, because the scroll bars and Label2 fields both stop at
    ''' 50.
    ''' </summary>
    Friend WithEvents Label1_54 As System.Windows.Forms.Label
    Friend WithEvents Label1_53 As System.Windows.Forms.Label
    Friend WithEvents Label1_52 As System.Windows.Forms.Label
    Friend WithEvents Label1_51 As System.Windows.Forms.Label
    ''' <summary>
    ''' The scroll bar suffixes run without a gap from 22 to 50, which makes 29 bars. With
    ''' WithEvents, assigning a new instance to one of these fields moves its Handles bindings to
    ''' the new control.
    ''' </summary>
    Friend WithEvents HScrollBar1_50 As System.Windows.Forms.HScrollBar
    Friend WithEvents HScrollBar1_49 As System.Windows.Forms.HScrollBar
    Friend WithEvents HScrollBar1_48 As System.Windows.Forms.HScrollBar
    Friend WithEvents HScrollBar1_47 As System.Windows.Forms.HScrollBar
    Friend WithEvents HScrollBar1_46 As System.Windows.Forms.HScrollBar
    Friend WithEvents HScrollBar1_45 As System.Windows.Forms.HScrollBar
    Friend WithEvents HScrollBar1_44 As System.Windows.Forms.HScrollBar
    Friend WithEvents HScrollBar1_43 As System.Windows.Forms.HScrollBar
    Friend WithEvents HScrollBar1_42 As System.Windows.Forms.HScrollBar
    Friend WithEvents HScrollBar1_41 As System.Windows.Forms.HScrollBar
    ''' <summary>
    ''' These ten Label2 fields use suffixes 41 to 50, the same numbers as the last ten scroll bars
    ''' and as Label1_41 to Label1_50.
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
    ''' Bars 22 to 40 share no suffix with any label, because both label series skip from 20
    ''' straight to 41.
    ''' </summary>
    Friend WithEvents HScrollBar1_40 As System.Windows.Forms.HScrollBar
    Friend WithEvents HScrollBar1_39 As System.Windows.Forms.HScrollBar
    Friend WithEvents HScrollBar1_38 As System.Windows.Forms.HScrollBar
    Friend WithEvents HScrollBar1_37 As System.Windows.Forms.HScrollBar
    Friend WithEvents HScrollBar1_36 As System.Windows.Forms.HScrollBar
    Friend WithEvents HScrollBar1_35 As System.Windows.Forms.HScrollBar
    Friend WithEvents HScrollBar1_34 As System.Windows.Forms.HScrollBar
    Friend WithEvents HScrollBar1_33 As System.Windows.Forms.HScrollBar
    Friend WithEvents HScrollBar1_32 As System.Windows.Forms.HScrollBar
    Friend WithEvents HScrollBar1_31 As System.Windows.Forms.HScrollBar
    Friend WithEvents HScrollBar1_30 As System.Windows.Forms.HScrollBar
    Friend WithEvents HScrollBar1_29 As System.Windows.Forms.HScrollBar
    Friend WithEvents HScrollBar1_28 As System.Windows.Forms.HScrollBar
    Friend WithEvents HScrollBar1_27 As System.Windows.Forms.HScrollBar
    Friend WithEvents HScrollBar1_26 As System.Windows.Forms.HScrollBar
    Friend WithEvents HScrollBar1_25 As System.Windows.Forms.HScrollBar
    Friend WithEvents HScrollBar1_24 As System.Windows.Forms.HScrollBar
    Friend WithEvents HScrollBar1_23 As System.Windows.Forms.HScrollBar
    Friend WithEvents HScrollBar1_22 As System.Windows.Forms.HScrollBar
    ''' <summary>
    ''' The Label2 series starts at suffix 1 and runs to 20, matching the first Label1 series one
    ''' for one. No scroll bar uses these numbers, because the bars start at 22.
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
    ''' Label1 holds 34 fields in all: this block of suffixes 1 to 20, plus 41 to 54 declared above.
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
    ''' As a class-level Boolean this starts as False and keeps its value from one event handler
    ''' call to the next. It stays False until some method sets it.
    ''' </summary>
    Private NoWrite As Boolean
    ''' <summary>
    ''' Dim at class level makes this field Private. Every accepted reading adds one, the echoes
    ''' of the operator's own slider moves included, so it goes on rising past 70.
    ''' </summary>
    Dim contatore As Integer
    ''' <summary>
    ''' Dim at class level makes this field Private. It starts as Nothing, so reading a member
    ''' through it before it is assigned throws a NullReferenceException. Because it lives on the
    ''' form and not inside a method, whatever one method stores in it is still there for the next.
    ''' </summary>
    Dim ctrl As Control

End Class
