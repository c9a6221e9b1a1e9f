' Declares the designer half of a Windows Forms dialog. It holds one group box, seventy text boxes
' numbered 0 to 69, seventy horizontal scroll bars numbered 0 to 69, seventy labels and a timer,
' plus five private fields for form-level state. Construction runs the field initializers that
' create three empty lists, then calls InitializeComponent. Disposal releases the components
' container before handing off to the base Form, which disposes the form's child controls.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmExtraTempi
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally guarantees that MyBase.Dispose runs even if disposing the container
        ' throws, so the window handle and child controls are still released in that case.
        Try
            ' The container is touched only when disposing is True, meaning Dispose was called
            ' explicitly rather than from a finalizer, where other managed objects may already be
            ' gone. The IsNot Nothing check covers forms whose container was never created, for
            ' example when no component needing it was added.
            If disposing AndAlso components IsNot Nothing Then
                ' Disposing the container releases every component registered in it in one call,
                ' so they need no separate cleanup here.
                components.Dispose()
            End If
        Finally
            ' Passing the same flag on lets the base Form apply its own managed and unmanaged
            ' cleanup rules for this call.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend makes the control reachable from any code in the same assembly, not only from this
    ''' form, so other forms can read or change it directly.
    ''' </summary>
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' TextBox69 down to TextBox0 form a series of seventy boxes numbered from 0 and declared in
    ''' descending order. Because they are WithEvents, assigning a new TextBox to one of these
    ''' fields moves any Handles-bound event handlers from the old instance to the new one.
    ''' Replacing a box only in the Controls collection does not rebind them.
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
    ''' TextBox0 ends the series, so code that maps a number to a box by name must accept 0 as a
    ''' valid index, giving 70 boxes from 0 to 69, not 1 to 70.
    ''' </summary>
    Friend WithEvents TextBox0 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' From here on the declarations pair each scroll bar with the label after it, and the label's
    ''' number is twice the scroll bar's. HScrollBar69 goes with Label138, HScrollBar35 with Label70
    ''' and HScrollBar1 with Label2, so only even-numbered labels appear.
    ''' </summary>
    Friend WithEvents HScrollBar69 As System.Windows.Forms.HScrollBar
    ''' <summary>
    ''' Label138 is the highest label number in the series, matching 2 × 69 for the last scroll bar.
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
    ''' <summary>
    ''' Label70 follows HScrollBar35, a mid-series check of the doubling rule: 35 × 2 = 70.
    ''' </summary>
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
    ''' <summary>
    ''' HScrollBar1 is followed by Label2, the lowest label that still fits the doubling pattern.
    ''' </summary>
    Friend WithEvents HScrollBar1 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label2 As System.Windows.Forms.Label
    ''' <summary>
    ''' HScrollBar0 is the first scroll bar of the series, and like the others it is WithEvents, so
    ''' any Handles clause naming it follows whatever instance the field holds.
    ''' </summary>
    Friend WithEvents HScrollBar0 As System.Windows.Forms.HScrollBar
    ''' <summary>
    ''' The label after HScrollBar0 breaks the pattern: doubling 0 gives Label0, which is not
    ''' declared, and this one is named Label1_1 instead. A name built as "Label" &amp; (2 * i)
    ''' therefore resolves for i from 1 to 69 but not for i = 0.
    ''' </summary>
    Friend WithEvents Label1_1 As System.Windows.Forms.Label
    ''' <summary>
    ''' A Windows Forms Timer raises Tick on the UI thread that owns the form, so its handlers can
    ''' update these controls without marshalling. It does nothing until Enabled is set or Start is
    ''' called.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer

    ''' <summary>
    ''' Each form instance gets its own flag, which starts as False because Boolean fields default
    ''' to False.
    ''' </summary>
    Dim NoWrite As Boolean
    ''' <summary>
    ''' The counter starts at 0 for every new form instance, since Integer fields default to 0, and
    ''' it is not reset by anything shown here.
    ''' </summary>
    Dim contatore As Integer
    ''' <summary>
    ''' Created empty by its field initializer when the instance is built, after the base Form
    ''' constructor and before the body of New runs. It is an untyped ArrayList, so items come back
    ''' as Object and must be cast with DirectCast or CType before use; a wrong cast fails only at
    ''' run time.
    ''' </summary>
    Dim listaLabel As New Collections.ArrayList
    ''' <summary>
    ''' Same lifetime and typing rules as listaLabel: empty at construction and holding Object
    ''' items. Its length is not tied to the seventy controls unless code fills it that way.
    ''' </summary>
    Dim listaVal As New Collections.ArrayList
    ''' <summary>
    ''' Also an empty untyped ArrayList at construction. Because ArrayList accepts duplicates and
    ''' Nothing, adding the same control twice stores it twice and nothing prevents it.
    ''' </summary>
    Dim listaHS As New Collections.ArrayList

    ''' <summary>
    ''' The list fields above are already created when this body starts, but the control fields stay
    ''' Nothing until InitializeComponent returns. Any code that touches a control must therefore
    ''' run after that call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
