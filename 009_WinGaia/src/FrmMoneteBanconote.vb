<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmMoneteBanconote
    Inherits System.Windows.Forms.Form

    ' *********************************************************************
    '    Condizioni da determinare al valore "LIMITE" necessario 
    '    all'erogazione di "B" Unità di BANCONOTE dal CASSETTO ENAB_(perogni vassoio) 
    '    e con "M" Unità di BANCONOTE dal CASSETTO ENAM_(per ogni vassoio) con 
    '    spostamento da ENAM_(1;2) a ENAB_1 - Al raggiungimento del limitenecessario lo  
    '    spostamento si ferma. Se non basta si continua con ENAM_3 
    ' *********************************************************************

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are disposed only on an explicit Dispose call, not during
        ' finalization. The Nothing check covers a form whose components container was never
        ' created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' MyBase.Dispose runs whether disposing is True or False, so the base form's resources are
        ' released even on a finalizer call. It comes after the components are disposed so that
        ' they go first.
        MyBase.Dispose(disposing)
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    '************************************************************
    '       VARIABILI tipiche per GESTIONE RESTO
    '************************************************************
    Dim NoWrite As Boolean  ' variabile utilizzata per non renerare l'evento "Change"	
    ' 	della TextBox
    Dim Prima As Boolean    ' Variabile che viene usata per non scattare alla prima 
    '' applicata al Timer1.. Da non superare il valoRe MASSIVO 40 gg
    Dim ABIMONETA As Integer     ' Valore di moneta in eccesso da Erogare come RESTO
    Dim J As Integer             ' Numero di decimali applicato per ultimo alle caselle
    Dim H As Integer             ' Conteggio dei valori ricevuti (16 monete + 16 banconote)
    ''' <summary>
    ''' Integer arithmetic in Visual Basic is checked by default, so a total above 2,147,483,647
    ''' raises OverflowException instead of wrapping, unless the project turns overflow checks off.
    ''' The same holds for ABIMONETA.
    ''' </summary>
    Dim ABIBANCONOTE As Integer  ' Valore di Banconota in eccesso da Erogare come RESTO
    ''' <summary>
    ''' RPUNTO has to be reset whenever the denomination changes and before the TextBox is stepped
    ''' again. Otherwise the step of the previous denomination is applied to the new one.
    ''' </summary>
    Dim RPUNTO As Integer   ' Valore pari all'INCREMENTO della TextBox 
    '                             ' che varia con il cambio di Denominazione

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
