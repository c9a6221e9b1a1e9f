' Declares the designer half of a form: a tooltip, three panels, an internal-use label, three
' buttons and four label/numeric-entry pairs, plus private state fields. The constructor and
' Dispose manage the lifetime of these controls.
Imports WinGaia.GlobalData
Imports WinGaia.GaiaBilance
Imports WinGaia.ManagerCom


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmDosi
    Inherits System.Windows.Forms.Form

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets event handlers with Handles clauses attach to these controls.
    ''' </summary>
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label_uso_interno As System.Windows.Forms.Label
    Friend WithEvents Button27 As System.Windows.Forms.Button
    Friend WithEvents Button26 As System.Windows.Forms.Button
    Friend WithEvents Button25 As System.Windows.Forms.Button
    Friend WithEvents ENABL_2 As System.Windows.Forms.Label
    Friend WithEvents ENAB_2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ENABL_3 As System.Windows.Forms.Label
    Friend WithEvents ENAB_3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ENABL_4 As System.Windows.Forms.Label
    Friend WithEvents ENAB_4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ENABL_1 As System.Windows.Forms.Label
    Friend WithEvents ENAB_1 As System.Windows.Forms.NumericUpDown

    ''' <summary>
    ''' This flag starts True, while the other state fields start at zero or False.
    ''' </summary>
    Private PrimaLettura As Boolean = True
    Private temp As Integer
    Private NoWrite As Boolean
    Private IndexBevanda As Integer
    ''' <summary>contatore generico</summary>
    ''' <remarks></remarks>
    Private CNT As Byte

    Private ABI1 As Long
    Private ABI2 As Long

    ''' <summary>
    ''' InitializeComponent runs before any other code can reach the control fields.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are freed only on an explicit dispose, not from the finalizer, and only if
        ' the container was created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call always runs, so the form itself is released in both cases.
        MyBase.Dispose(disposing)
    End Sub

End Class
