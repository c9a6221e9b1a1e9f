' Designer-maintained half of a Windows Forms window that declares its child controls and holds
' private fields for the form's own logic. The constructor builds the controls through
' InitializeComponent, and Dispose releases the components container before handing off to the
' base form. The controls include tab pages, group boxes, many labels, a NumericUpDown, and
' horizontal scroll bars each paired with a text box by a shared suffix. The private fields give
' the form's code a place to share state between its event handlers.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmOrologio
    Inherits System.Windows.Forms.Form

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handler methods attach with Handles clauses, and assigning a new control to
    ''' one of these fields moves those handlers to it. Friend makes the controls reachable from
    ''' anywhere in the assembly.
    ''' </summary>
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    ''' <summary>
    ''' Each TextBox3_n sits beside an HScrollBar3_n with the same suffix, from 1 to 6. Any code
    ''' linking a bar to its box has to keep those suffixes matched.
    ''' </summary>
    Friend WithEvents TextBox3_6 As System.Windows.Forms.TextBox
    Friend WithEvents HScrollBar3_6 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents TextBox3_5 As System.Windows.Forms.TextBox
    Friend WithEvents HScrollBar3_5 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents TextBox3_4 As System.Windows.Forms.TextBox
    Friend WithEvents HScrollBar3_4 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents TextBox3_3 As System.Windows.Forms.TextBox
    Friend WithEvents HScrollBar3_3 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents TextBox3_2 As System.Windows.Forms.TextBox
    Friend WithEvents HScrollBar3_2 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents TextBox3_1 As System.Windows.Forms.TextBox
    Friend WithEvents HScrollBar3_1 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label2_1 As System.Windows.Forms.Label
    Friend WithEvents Label_uso_interno As System.Windows.Forms.Label
    Friend WithEvents ENABL_0 As System.Windows.Forms.Label
    ''' <summary>
    ''' A NumericUpDown holds a Decimal Value bounded by its Minimum and Maximum, so reading it into
    ''' a Byte field must stay within 0 to 255.
    ''' </summary>
    Friend WithEvents ENAB_0 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    ''' <summary>
    ''' This second set differs from TextBox3_n and HScrollBar3_n only by a doubled letter ("Boxx",
    ''' "Barr"), and its suffixes run from 0 to 7. Check which set a handler refers to before
    ''' editing it.
    ''' </summary>
    Friend WithEvents TextBoxx3_7 As System.Windows.Forms.TextBox
    Friend WithEvents HScrollBarr3_7 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents TextBoxx3_6 As System.Windows.Forms.TextBox
    Friend WithEvents HScrollBarr3_6 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents TextBoxx3_5 As System.Windows.Forms.TextBox
    Friend WithEvents HScrollBarr3_5 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents TextBoxx3_4 As System.Windows.Forms.TextBox
    Friend WithEvents HScrollBarr3_4 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents TextBoxx3_3 As System.Windows.Forms.TextBox
    Friend WithEvents HScrollBarr3_3 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents TextBoxx3_2 As System.Windows.Forms.TextBox
    Friend WithEvents HScrollBarr3_2 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents TextBoxx3_1 As System.Windows.Forms.TextBox
    Friend WithEvents HScrollBarr3_1 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents TextBoxx3_0 As System.Windows.Forms.TextBox
    Friend WithEvents HScrollBarr3_0 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label38 As System.Windows.Forms.Label

    ''' <summary>
    ''' This flag is shared across the form's methods, and any handler that consults it depends on
    ''' every path resetting it.
    ''' </summary>
    Private Nowrite As Boolean
    ''' <summary>
    ''' Byte fields hold only 0 to 255, and with VB's default overflow checking an assignment of 256
    ''' throws OverflowException instead of wrapping. This is why Anno is declared as Integer: a
    ''' four-digit value would not fit in a Byte.
    ''' </summary>
    Private Ora As Byte
    Private Minuti As Byte
    Private Mese As Byte
    Private Anno As Integer
    Private Giorno As Byte
    Private GiornoSett As Byte
    Private tmp As Byte
    Private FlaG As Byte
    Private ThisForm As Byte

    ''' <summary>
    ''' DebuggerNonUserCode makes the debugger step over this constructor. The controls declared
    ''' above stay Nothing until InitializeComponent has run, so no field may be used before this
    ''' call.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' When disposing is False the call comes from the finalizer, where managed objects must
        ' not be touched. The container may also be Nothing if no component needed one.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call must always run, even when components is Nothing. It destroys the window
        ' handle and disposes the child controls.
        MyBase.Dispose(disposing)
    End Sub
End Class
