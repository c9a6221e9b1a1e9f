' Binds six numeric controls to parameters of groups 2 and 3: on load it pairs each control with
' its group and index, then a timer waits while busy, reads both groups, fills the controls and
' enables them, or disables every control if either read fails; later user edits are written back
' one parameter at a time.
Imports System.Windows.Forms
Imports System.Drawing

Public Class FrmPassword
    Dim ListPar As New ArrayList
    ''' <summary>
    ''' Stays True until the first completed tick so values set by loadValues are not written back.
    ''' </summary>
    Dim OnInit As Boolean = True

#Region " Codice gestito da Windows Form Designer "

    Public Sub New()
        MyBase.New()

        'Chiamata richiesta da Progettazione Windows Form.
        InitializeComponent()

        'Aggiungere il codice di inizializzazione dopo InitializeComponent()

    End Sub

#End Region

    Private Sub FrmPassword_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        MdiParent = MDIForm
        makeList()
        InitMessaggi()
        Timer1.Enabled = True
    End Sub

    Public Sub InitMessaggi()
        AggiornaLabel(Me)
    End Sub

    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The timer stays enabled, so it retries on the next tick.
        If busy Then
            Exit Sub
        End If
        Timer1.Enabled = False
        ' VB's And performs both reads even when the first fails.
        If ReadGroup(2, True) And ReadGroup(3, True) Then
            loadValues()
            EnabComp(True)
        Else
            EnabComp(False)
        End If
        ' Cleared even after a failed read.
        OnInit = False
    End Sub

    Private Sub EnabComp(ByVal flag As Boolean)
        Dim Ctr As Control
        For Each Ctr In Me.Controls
            Ctr.Enabled = flag
        Next
    End Sub

    Private Sub loadValues()
        Dim Par As Par
        For Each Par In ListPar
            setNumeric(Par.Controllo, Par.Gruppo, Par.IDPar)
        Next
    End Sub

    Private Sub FullCtr_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        If OnInit Then Exit Sub
        Dim Par As Par = getPar(ListPar, CType(sender, FullCtr))
        writeNumeric(Par.Controllo, Par.Gruppo, Par.IDPar)
    End Sub

    Private Sub makeList()
        ' In group 2, FullCtr1 maps to index 1 and FullCtr2 to index 0.
        ListPar.Add(makePar(FullCtr1, 2, 1))
        ListPar.Add(makePar(FullCtr2, 2, 0))
        ListPar.Add(makePar(FullCtr3, 2, 2))
        ListPar.Add(makePar(FullCtr4, 2, 3))
        ListPar.Add(makePar(FullCtr5, 3, 0))
        ListPar.Add(makePar(FullCtr6, 3, 1))
        Dim Par As Par
        For Each Par In ListPar
            ' One handler serves all six controls and finds the parameter by its sender.
            AddHandler Par.Controllo.ValueChanged, AddressOf FullCtr_ValueChanged
        Next
    End Sub

End Class
