' Designer half of a Windows Forms form: the constructor builds the controls, Dispose releases the
' components container before the base form, and the class holds four labels and two Boolean
' flags.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmConfCaldo
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are released only when disposing is True; the Nothing check covers a
        ' form whose container was never created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs in every case, so the form's own resources are freed.
        MyBase.Dispose(disposing)
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods declared with Handles attach to these labels' events.
    ''' </summary>
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label

    ''' <summary>
    ''' Both flags start as False.
    ''' </summary>
    Private NoWrite, Prima As Boolean

End Class
