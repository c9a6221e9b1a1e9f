Imports VB = Microsoft.VisualBasic
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmMoneteBanconote

    Inherits System.Windows.Forms.Form

    Dim NoWrite As Boolean
    Dim Prima As Boolean

#Region " Codice generato da Progettazione Windows Form "

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        'Chiamata richiesta da Progettazione Windows Form.
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Dispose runs once with disposing True from an explicit Dispose call, and possibly once more
    ''' with disposing False from the finalizer, so each step below must be harmless when repeated.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Contained components are released only on an explicit Dispose. During finalization the
        ' objects they reference may already be finalized, so touching them there could fail.
        If disposing Then
            ' components is assigned only by designer-generated setup, so it can still be Nothing
            ' here. Without this check Dispose would throw a NullReferenceException.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' The base call runs for both values of disposing, so the form's own window handle and
        ' resources are released even when the form is only finalized.
        MyBase.Dispose(disposing)
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

#End Region

End Class
