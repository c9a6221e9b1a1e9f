''' <summary>
''' Binds numeric controls on an MDI child form to parameters addressed by group and ID. Loading
''' builds the control list and starts a timer, whose first tick when not busy reads groups 9, 10
''' and 0, then either fills and enables the controls or disables them all. After that tick, each
''' user edit is written back for its parameter.
''' </summary>
Public Class FrmTempi
    ''' <summary>
    ''' Stays True until the first completed tick, so ValueChanged events raised while loadValues
    ''' fills the controls are not written back.
    ''' </summary>
    Dim OnInit As Boolean = True
    Dim ListPar As New ArrayList
    Private Sub FrmTempi_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.MdiParent = MDIForm
        makeList()
        InitMessaggi()
        Timer1.Enabled = True
    End Sub

    Public Sub InitMessaggi()
        AggiornaLabel(Me)

    End Sub


    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The timer stays enabled here, so the read is retried on a later tick.
        If busy Then
            Return
        End If
        Timer1.Enabled = False
        ' And, unlike AndAlso, runs all three reads even when an earlier one fails; these are the
        ' groups that makeList uses.
        If ReadGroup(9, True) And ReadGroup(10, True) And ReadGroup(0, True) Then
            loadValues()
            EnabComp(True)
        Else
            EnabComp(False)
        End If
        OnInit = False
    End Sub
    Private Sub EnabComp(ByVal flag As Boolean)
        For Each c As Control In Me.Controls
            c.Enabled = flag
        Next
    End Sub
    Private Sub loadValues()
        For Each p As Par In ListPar
            setNumeric(p.Controllo, p.Gruppo, p.IDPar)
        Next

    End Sub

    Private Sub FullCtr_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If OnInit Then
            Return
        End If
        ' Looks up the entry whose control raised the event to get its group and ID.
        Dim p As Par = getPar(ListPar, sender)
        writeNumeric(p.Controllo, p.Gruppo, p.IDPar)
    End Sub
    Private Sub makeList()
        ListPar.Add(makePar(Me.FullCtr1, 9, 4)) 'tempo caffe 1
        ListPar.Add(makePar(Me.FullCtr2, 9, 5)) 'tempo caffe 2

        ListPar.Add(makePar(Me.FullCtr15, 10, 2)) 'timeout pompa
        ListPar.Add(makePar(Me.FullCtr4, 10, 3)) 'timeout carico
        ListPar.Add(makePar(Me.FullCtr8, 10, 4)) 'timeout pompa bib
        ListPar.Add(makePar(Me.FullCtr17, 10, 77)) 'BIB decarica

        ListPar.Add(makePar(Me.FullCtr5, 10, 5)) 'timeout macinino
        ListPar.Add(makePar(Me.FullCtr7, 10, 7)) 'timeout gruppo
        ListPar.Add(makePar(Me.FullCtr3, 10, 8)) 'tempo lavaggio

        ListPar.Add(makePar(Me.FullCtr9, 10, 9))
        ListPar.Add(makePar(Me.FullCtr10, 10, 10))
        ListPar.Add(makePar(Me.FullCtr11, 10, 11))
        ListPar.Add(makePar(Me.FullCtr12, 10, 12))
        ListPar.Add(makePar(Me.FullCtr13, 10, 13))
        ListPar.Add(makePar(Me.FullCtr14, 10, 14))

        ListPar.Add(makePar(Me.FullCtr16, 10, 6)) 'timeout giostra
        ListPar.Add(makePar(Me.FullCtr6, 0, 42))
        ListPar.Add(makePar(Me.FullCtr18, 10, 91)) 'tempo attesa bibbita, no toco

        ' Handlers are attached only after every entry is in the list, so the lookup can match any
        ' sender.
        For Each p As Par In ListPar
            AddHandler p.Controllo.ValueChanged, AddressOf FullCtr_ValueChanged
        Next
    End Sub



End Class
