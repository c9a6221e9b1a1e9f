' Partial Windows Forms class declaring the designer-managed controls for an input/output screen:
' thirteen LabelLedXS labels, thirty-one Out buttons and six OutExp buttons. It also declares
' private flags, two Long fields and a constant that the rest of the class shares. The constructor
' runs InitializeComponent first, so every control field is populated before any other code in the
' form touches it.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmInOut
    Inherits System.Windows.Forms.Form

    'Form sovrascrive il metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block guarantees the base Form disposal still runs even if disposing the
        ' component container throws.
        Try
            ' When disposing is False the call comes from finalization, so managed components are
            ' left alone. The Nothing check covers a form that created no container-owned
            ' components.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods elsewhere in the class attach to these labels through Handles
    ''' clauses.
    ''' </summary>
    Friend WithEvents LabelLedXS13 As System.Windows.Forms.Label
    Friend WithEvents LabelLedXS12 As System.Windows.Forms.Label
    Friend WithEvents LabelLedXS11 As System.Windows.Forms.Label
    Friend WithEvents LabelLedXS10 As System.Windows.Forms.Label
    Friend WithEvents LabelLedXS9 As System.Windows.Forms.Label
    Friend WithEvents LabelLedXS8 As System.Windows.Forms.Label
    Friend WithEvents LabelLedXS7 As System.Windows.Forms.Label
    Friend WithEvents LabelLedXS6 As System.Windows.Forms.Label
    Friend WithEvents LabelLedXS5 As System.Windows.Forms.Label
    Friend WithEvents LabelLedXS4 As System.Windows.Forms.Label
    Friend WithEvents LabelLedXS3 As System.Windows.Forms.Label
    Friend WithEvents LabelLedXS2 As System.Windows.Forms.Label
    Friend WithEvents LabelLedXS1 As System.Windows.Forms.Label
    ''' <summary>
    ''' Out buttons are numbered 1 through 31 with no gaps.
    ''' </summary>
    Friend WithEvents Out1 As System.Windows.Forms.Button
    Friend WithEvents Out31 As System.Windows.Forms.Button
    Friend WithEvents Out30 As System.Windows.Forms.Button
    Friend WithEvents Out29 As System.Windows.Forms.Button
    Friend WithEvents Out28 As System.Windows.Forms.Button
    Friend WithEvents Out27 As System.Windows.Forms.Button
    Friend WithEvents Out26 As System.Windows.Forms.Button
    Friend WithEvents Out25 As System.Windows.Forms.Button
    Friend WithEvents Out24 As System.Windows.Forms.Button
    Friend WithEvents Out23 As System.Windows.Forms.Button
    Friend WithEvents Out22 As System.Windows.Forms.Button
    Friend WithEvents Out21 As System.Windows.Forms.Button
    Friend WithEvents Out20 As System.Windows.Forms.Button
    Friend WithEvents Out19 As System.Windows.Forms.Button
    Friend WithEvents Out18 As System.Windows.Forms.Button
    Friend WithEvents Out17 As System.Windows.Forms.Button
    Friend WithEvents Out16 As System.Windows.Forms.Button
    Friend WithEvents Out15 As System.Windows.Forms.Button
    Friend WithEvents Out14 As System.Windows.Forms.Button
    Friend WithEvents Out13 As System.Windows.Forms.Button
    Friend WithEvents Out12 As System.Windows.Forms.Button
    Friend WithEvents Out11 As System.Windows.Forms.Button
    Friend WithEvents Out10 As System.Windows.Forms.Button
    Friend WithEvents Out9 As System.Windows.Forms.Button
    Friend WithEvents Out8 As System.Windows.Forms.Button
    Friend WithEvents Out7 As System.Windows.Forms.Button
    Friend WithEvents Out6 As System.Windows.Forms.Button
    Friend WithEvents Out5 As System.Windows.Forms.Button
    Friend WithEvents Out4 As System.Windows.Forms.Button
    Friend WithEvents Out3 As System.Windows.Forms.Button
    Friend WithEvents Out2 As System.Windows.Forms.Button
    ''' <summary>
    ''' The OutExp series has no 23 and nothing below 19.
    ''' </summary>
    Friend WithEvents OutExp25 As System.Windows.Forms.Button
    Friend WithEvents OutExp24 As System.Windows.Forms.Button
    Friend WithEvents OutExp22 As System.Windows.Forms.Button
    Friend WithEvents OutExp21 As System.Windows.Forms.Button
    Friend WithEvents OutExp20 As System.Windows.Forms.Button
    Friend WithEvents OutExp19 As System.Windows.Forms.Button

	''' <summary>
	''' Declared without an initializer, so it starts as False.
	''' </summary>
	Private NoWrite As Boolean
	''' <summary>
	''' These four flags have explicit starting values: WaitRefresh and TestState begin False, while
	''' StartS and StartE begin True.
	''' </summary>
	Private WaitRefresh As Boolean = False
	Private TestState As Boolean = False
	Private StartS As Boolean = True
	Private StartE As Boolean = True
	''' <summary>
	''' Byte type limits this constant to the range 0–255.
	''' </summary>
	Const TimeTest As Byte = 60

	''' <summary>
	''' Both Long fields start at zero. Being 64-bit, they can hold wide bit patterns.
	''' </summary>
	Private BOutSl As Long
	Private BOutExp As Long

	''' <summary>
	''' InitializeComponent must run before anything else here, because the control fields above
	''' stay Nothing until it does.
	''' </summary>
	Public Sub New()
		InitializeComponent()
	End Sub

End Class
