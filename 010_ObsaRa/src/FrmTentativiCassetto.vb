''' <summary>
''' Form that binds fourteen FullCtr controls to parameters 14 to 20 of groups 20 and 21. On load it
''' builds the control-to-parameter list and attaches change handlers. The timer then reads both
''' groups once, loads the values into the controls and enables the controls only if both reads
''' succeed. Later edits are written back through the same list.
''' </summary>
Public Class FrmTentativiCassetto

    Private ListPar As New ArrayList
    ''' <summary>
    ''' Stays True until the first completed tick, so ValueChanged events raised while setNumeric
    ''' fills the controls are not written back.
    ''' </summary>
    Private OnInit As Boolean = True
    Private Sub FrmTentativiCassetto_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.MdiParent = MDIForm
        makeList()
        InitMessaggi()
        Timer1.Enabled = True
    End Sub
    Sub InitMessaggi()
        AggiornaLabel(Me)
    End Sub
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' While busy, the timer stays enabled and retries on the next tick, so the load runs
        ' exactly once.
        If busy Then Exit Sub

        Timer1.Enabled = False
        ' And evaluates both reads even if the first fails.
        If ReadGroup(20, True) And ReadGroup(21, True) Then
            loadValues()
            EnabComp(True)
        Else
            EnabComp(False)
        End If
        ' Cleared even when the reads fail.
        OnInit = False
    End Sub
    Private Sub EnabComp(ByVal flag As Boolean)
        Dim ctr As Control
        For Each ctr In Me.Controls
            ctr.Enabled = flag
        Next
    End Sub
    Private Sub loadValues()
        Dim Par As Costanti.Par
        For Each Par In ListPar
            setNumeric(Par.Controllo, Par.Gruppo, Par.IDPar)
        Next
    End Sub

    Private Sub FullCtr_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        If OnInit Then Exit Sub

        Dim par As Costanti.Par = getPar(ListPar, CType(sender, FullCtr))
        writeNumeric(par.Controllo, par.Gruppo, par.IDPar)
    End Sub
    ''' <summary>
    ''' Maps each control to a group and parameter, for example FullCtr8 to group 21, parameter 14.
    ''' getPar looks up the sender in this list.
    ''' </summary>
    Private Sub makeList()
        ListPar.Add(MakePar(FullCtr1, 20, 14))
        ListPar.Add(MakePar(FullCtr2, 20, 15))
        ListPar.Add(MakePar(FullCtr3, 20, 16))
        ListPar.Add(MakePar(FullCtr4, 20, 17))
        ListPar.Add(MakePar(FullCtr5, 20, 18))
        ListPar.Add(MakePar(FullCtr6, 20, 19))
        ListPar.Add(MakePar(FullCtr7, 20, 20))
        ListPar.Add(MakePar(FullCtr8, 21, 14))
        ListPar.Add(MakePar(FullCtr9, 21, 15))
        ListPar.Add(MakePar(FullCtr10, 21, 16))
        ListPar.Add(MakePar(FullCtr11, 21, 17))
        ListPar.Add(MakePar(FullCtr12, 21, 18))
        ListPar.Add(MakePar(FullCtr13, 21, 19))
        ListPar.Add(MakePar(FullCtr14, 21, 20))

        Dim Par As Costanti.Par
        For Each Par In ListPar
            AddHandler Par.Controllo.ValueChanged, AddressOf FullCtr_ValueChanged
        Next
    End Sub
End Class
