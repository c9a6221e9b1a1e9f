' Declares part of a Windows Forms dialog with four radio buttons and private state fields, a
' constructor that builds the controls, and a Dispose override that releases the component
' container before the base form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmConfCaldo
    Inherits System.Windows.Forms.Form

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton0 As System.Windows.Forms.RadioButton

    Private NoWrite As Boolean
    Private ABI1 As Integer
    Private ABI2 As Integer
    Private ABI3 As Integer
    Private gb As New Collection
    Private contadati As Byte
    Private contatore As Byte

    ''' <summary>
    ''' The radio buttons exist only after InitializeComponent runs, so any setup that touches them
    ''' must follow this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base form is disposed even if releasing the components
        ' throws.
        Try
            ' Managed components are released only on explicit disposal and only when the
            ' container was created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
