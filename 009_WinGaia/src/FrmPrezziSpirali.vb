' Declares the fields, constructor and cleanup of a Windows Forms window, marked with
' DesignerGenerated so the Visual Studio designer treats the class as its own. The window holds
' one group box, one timer, seventy text boxes (TextBox0 to TextBox69), seventy horizontal scroll
' bars (HScrollBar0 to HScrollBar69) and seventy labels (Label1_1 plus the even-numbered Label2 to
' Label138). The constructor calls InitializeComponent, which gives these Friend WithEvents fields
' their instances; until that call returns, each control field is Nothing. Alongside the controls,
' the class keeps a Boolean flag, an Integer counter and three ArrayLists that start empty, all
' private to the form. Dispose releases the components container and then always hands off to the
' base Form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmPrezziSpirali
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block guarantees that the base Form is disposed even if disposing the
        ' components container throws, so the window handle and child controls are not left alive
        ' by a failure here.
        Try
            ' A disposing value of False means the call came from the finalizer, where other
            ' managed objects may already be finalized and must not be touched, so the container
            ' is released only on an explicit Dispose. The Nothing check covers a form whose
            ' container was never assigned.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base Control.Dispose disposes the form's child controls and destroys its window
            ' handle, so the text boxes, scroll bars and labels below need no separate cleanup
            ' here.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets other parts of the partial class attach handlers with Handles clauses.
    ''' Because handlers follow the field, assigning a new instance to one of these fields moves the
    ''' handlers to it and detaches them from the old control.
    ''' </summary>
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' The text boxes are declared from TextBox69 down to TextBox0. Field declaration order has no
    ''' effect on layout, tab order or z-order; those come from the control properties and the order
    ''' in which controls are added to their parent.
    ''' </summary>
    Friend WithEvents TextBox69 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox68 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox67 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox66 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox65 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox64 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox63 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox62 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox61 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox60 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox59 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox58 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox57 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox56 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox55 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox54 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox53 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox52 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox51 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox50 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox49 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox48 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox47 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox46 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox45 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox44 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox43 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox42 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox41 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox40 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox39 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox38 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox37 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox36 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox35 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox34 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox33 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox32 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox31 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox30 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox29 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox28 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox27 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox26 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox25 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox24 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox23 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox22 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' TextBox0 completes the series, giving seventy text boxes numbered 0 to 69, the same range as
    ''' the scroll bars.
    ''' </summary>
    Friend WithEvents TextBox0 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Each scroll bar is declared next to the label whose number is twice its own; for example,
    ''' HScrollBar69 goes with Label138 and HScrollBar34 with Label68. A user dragging an HScrollBar
    ''' can only reach Maximum minus LargeChange plus one. With Minimum 0, Maximum 100 and
    ''' LargeChange 10, the highest Value reachable by dragging is 91, although code can still set
    ''' Value to 100.
    ''' </summary>
    Friend WithEvents HScrollBar69 As System.Windows.Forms.HScrollBar
    ''' <summary>
    ''' Only even label numbers from 2 to 138 appear in this series, so a label name built from a
    ''' scroll bar number N is "Label" followed by 2×N. That rule holds for N from 1 to 69.
    ''' </summary>
    Friend WithEvents Label138 As System.Windows.Forms.Label
    Friend WithEvents HScrollBar68 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label136 As System.Windows.Forms.Label
    Friend WithEvents HScrollBar67 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label134 As System.Windows.Forms.Label
    Friend WithEvents HScrollBar66 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label132 As System.Windows.Forms.Label
    Friend WithEvents HScrollBar65 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label130 As System.Windows.Forms.Label
    Friend WithEvents HScrollBar64 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label128 As System.Windows.Forms.Label
    Friend WithEvents HScrollBar63 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label126 As System.Windows.Forms.Label
    Friend WithEvents HScrollBar62 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label124 As System.Windows.Forms.Label
    Friend WithEvents HScrollBar61 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label122 As System.Windows.Forms.Label
    Friend WithEvents HScrollBar60 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label120 As System.Windows.Forms.Label
    Friend WithEvents HScrollBar59 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label118 As System.Windows.Forms.Label
    Friend WithEvents HScrollBar58 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label116 As System.Windows.Forms.Label
    Friend WithEvents HScrollBar57 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents HScrollBar56 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents HScrollBar55 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents HScrollBar54 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents HScrollBar53 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label106 As System.Windows.Forms.Label
    Friend WithEvents HScrollBar52 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label104 As System.Windows.Forms.Label
    Friend WithEvents HScrollBar51 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents HScrollBar50 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents HScrollBar49 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents HScrollBar48 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents HScrollBar47 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents HScrollBar46 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents HScrollBar45 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents HScrollBar44 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents HScrollBar43 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents HScrollBar42 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents HScrollBar41 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents HScrollBar40 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents HScrollBar39 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents HScrollBar38 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents HScrollBar37 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents HScrollBar36 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents HScrollBar35 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents HScrollBar34 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents HScrollBar33 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents HScrollBar32 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents HScrollBar31 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents HScrollBar30 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents HScrollBar29 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents HScrollBar28 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents HScrollBar27 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents HScrollBar26 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents HScrollBar25 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents HScrollBar24 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents HScrollBar23 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents HScrollBar22 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents HScrollBar21 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents HScrollBar20 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents HScrollBar19 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents HScrollBar18 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents HScrollBar17 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents HScrollBar16 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents HScrollBar15 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents HScrollBar14 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents HScrollBar13 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents HScrollBar12 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents HScrollBar11 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents HScrollBar10 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents HScrollBar9 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents HScrollBar8 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents HScrollBar7 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents HScrollBar6 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents HScrollBar5 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents HScrollBar4 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents HScrollBar3 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents HScrollBar2 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents HScrollBar1 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label2 As System.Windows.Forms.Label
    ''' <summary>
    ''' HScrollBar0 is the one scroll bar whose partner does not follow the doubling rule, because
    ''' Label0 is not declared.
    ''' </summary>
    Friend WithEvents HScrollBar0 As System.Windows.Forms.HScrollBar
    ''' <summary>
    ''' Label1_1 is paired with HScrollBar0 and breaks the even-number pattern. Any code that finds
    ''' a label by computing its name from a scroll bar number needs a special case for index 0.
    ''' </summary>
    Friend WithEvents Label1_1 As System.Windows.Forms.Label
    ''' <summary>
    ''' A System.Windows.Forms.Timer raises Tick on the UI thread through the message loop. Its
    ''' handlers can therefore read and write the form's controls directly without Invoke, but a
    ''' slow handler blocks the window while it runs.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer

    ''' <summary>
    ''' Dim at class level declares a Private field. A Boolean field starts as False, so the flag is
    ''' off until some code sets it.
    ''' </summary>
    Dim NoWrite As Boolean
    ''' <summary>
    ''' The counter starts at 0. Under Visual Basic's default integer overflow checking,
    ''' incrementing it past Integer.MaxValue (2147483647) raises an OverflowException rather than
    ''' wrapping to a negative number.
    ''' </summary>
    Dim contatore As Integer

    'Array di appoggio
    Private listaLabel As ArrayList = New ArrayList()
    ''' <summary>
    ''' Like the other two lists, listaVal is an untyped ArrayList that stores Object, so any value
    ''' read back from it has to be converted with CType or DirectCast. A wrong cast fails only at
    ''' run time. Field initializers run right after the base constructor, so all three lists
    ''' already exist, empty, when InitializeComponent runs. Nothing in the declarations ties a list
    ''' position to a control number or to the same position in another list.
    ''' </summary>
    Private listaVal As ArrayList = New ArrayList()
    ''' <summary>
    ''' As a separate ArrayList, listaHS keeps its own Count and order. Keeping its entries aligned
    ''' with the other two lists depends entirely on the code that fills them.
    ''' </summary>
    Private listaHS As ArrayList = New ArrayList()

    ''' <summary>
    ''' InitializeComponent must run before any control field is used, because the WithEvents fields
    ''' above stay Nothing until it assigns them. Code added to this constructor that touches a
    ''' control therefore belongs after the call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
