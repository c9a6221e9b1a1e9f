Imports System.Math
Public Class FrmAssPS
    ''' <summary>
    ''' Stays True until the first timer tick has finished, so values pushed into the controls while
    ''' loading are not written back through FullCtr_ValueChanged.
    ''' </summary>
    Private OnInit As Boolean = True
    ''' <summary>
    ''' Holds the 40 Costanti.Par entries built in makeList, each linking a FullCtr to parameter
    ''' group 13 and an ID; both loading and writing find their parameters here.
    ''' </summary>
    Private ListPar As New ArrayList()

    ''' <summary>
    ''' Forty labels in the same order as the controls; InitMessaggi indexes them 0 to 39, so this
    ''' list must be filled first.
    ''' </summary>
    Private ListaLabel As New ArrayList()

    ''' <summary>
    ''' Order matters: makeList fills both lists before InitMessaggi reads ListaLabel, and the timer
    ''' starts last so the group read runs on a later tick, outside this handler.
    ''' </summary>
    Private Sub FrmAssPS_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.MdiParent = MDIForm
        makeList()
        InitMessaggi()
        Timer1.Enabled = True
    End Sub

    Sub InitMessaggi()
        'questo aggiorna le label del form
        LingueAndCOM.AggiornaLabel(Me)
        Dim i As Byte
        ' Appends the 1-based position to each translated label text, so index 0 gives Label1 its
        ' text plus " 1"; calling this again would append a second number.
        For i = 0 To 39
            ListaLabel(i).text = ListaLabel(i).text + (" " + CStr(i + 1))
        Next
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The timer stays enabled here, so the read is retried on the next tick until ReadWrite is
        ' free.
        If ReadWrite.busy Then Return ' busy: exit
        ' Disabling the timer here means the group read below runs only once per form load.
        Timer1.Enabled = False ' clear flag

        ' Group 13 is the group every ListPar entry uses; if the read fails, every top-level
        ' control is disabled so nothing can be edited.
        If Routine.ReadGroup(13, True) Then
            loadValues()
            EnabComp(True)
        Else
            EnabComp(False)
        End If

        ' Cleared only after loadValues has finished, so from here on each change the user makes
        ' is written.
        OnInit = False

    End Sub
    ''' <summary>
    ''' Walks only the form's direct Controls; controls inside a container follow that container's
    ''' Enabled state.
    ''' </summary>
    Private Sub EnabComp(ByVal flag As Boolean)
        Dim ctrl As Control
        For Each ctrl In Me.Controls
            ctrl.Enabled = flag
        Next

    End Sub
    Private Sub loadValues()
        'legge dall'elenco parametri e setta i numerici con questo gruppo
        'lo fa ax tutti gli elementi della collezione
        Dim par As Costanti.Par
        ' Each setNumeric call can raise ValueChanged, which is ignored because OnInit is still
        ' True.
        For Each par In ListPar
            Routine.setNumeric(par.Controllo, par.Gruppo, par.IDPar)
        Next

    End Sub
    Private Sub FullCtr_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' anti call-back!

        If OnInit Then Exit Sub

        ' Finds the entry whose control raised the event and writes only that one parameter, using
        ' the group and ID stored with it.
        Dim par As Costanti.Par = Routine.getPar(ListPar, CType(sender, FullCtr))
        Routine.writeNumeric(par.Controllo, par.Gruppo, par.IDPar)
    End Sub
    ''' <summary>
    ''' Builds the fixed table of controls and parameters, then the label list; FullCtrN maps to ID
    ''' N+23, so FullCtr1 is 24 and FullCtr40 is 63.
    ''' </summary>
    Private Sub makeList()
        'Memorizza i parametri da aggiornare all'interno del Form
        ListPar.Add(Routine.makePar(FullCtr1, 13, 24))
        ListPar.Add(Routine.makePar(FullCtr2, 13, 25))
        ListPar.Add(Routine.makePar(FullCtr3, 13, 26))
        ListPar.Add(Routine.makePar(FullCtr4, 13, 27))
        ListPar.Add(Routine.makePar(FullCtr5, 13, 28))
        ListPar.Add(Routine.makePar(FullCtr6, 13, 29))
        ListPar.Add(Routine.makePar(FullCtr7, 13, 30))
        ListPar.Add(Routine.makePar(FullCtr8, 13, 31))
        ListPar.Add(Routine.makePar(FullCtr9, 13, 32))
        ListPar.Add(Routine.makePar(FullCtr10, 13, 33))
        ListPar.Add(Routine.makePar(FullCtr11, 13, 34))
        ListPar.Add(Routine.makePar(FullCtr12, 13, 35))
        ListPar.Add(Routine.makePar(FullCtr13, 13, 36))
        ListPar.Add(Routine.makePar(FullCtr14, 13, 37))
        ListPar.Add(Routine.makePar(FullCtr15, 13, 38))
        ListPar.Add(Routine.makePar(FullCtr16, 13, 39))
        ListPar.Add(Routine.makePar(FullCtr17, 13, 40))

        ListPar.Add(Routine.makePar(FullCtr18, 13, 41))
        ListPar.Add(Routine.makePar(FullCtr19, 13, 42))
        ListPar.Add(Routine.makePar(FullCtr20, 13, 43))
        ListPar.Add(Routine.makePar(FullCtr21, 13, 44))
        ListPar.Add(Routine.makePar(FullCtr22, 13, 45))
        ListPar.Add(Routine.makePar(FullCtr23, 13, 46))
        ListPar.Add(Routine.makePar(FullCtr24, 13, 47))
        ListPar.Add(Routine.makePar(FullCtr25, 13, 48))
        ListPar.Add(Routine.makePar(FullCtr26, 13, 49))
        ListPar.Add(Routine.makePar(FullCtr27, 13, 50))
        ListPar.Add(Routine.makePar(FullCtr28, 13, 51))
        ListPar.Add(Routine.makePar(FullCtr29, 13, 52))
        ListPar.Add(Routine.makePar(FullCtr30, 13, 53))
        ListPar.Add(Routine.makePar(FullCtr31, 13, 54))
        ListPar.Add(Routine.makePar(FullCtr32, 13, 55))
        ListPar.Add(Routine.makePar(FullCtr33, 13, 56))
        ListPar.Add(Routine.makePar(FullCtr34, 13, 57))
        ListPar.Add(Routine.makePar(FullCtr35, 13, 58))
        ListPar.Add(Routine.makePar(FullCtr36, 13, 59))
        ListPar.Add(Routine.makePar(FullCtr37, 13, 60))
        ListPar.Add(Routine.makePar(FullCtr38, 13, 61))
        ListPar.Add(Routine.makePar(FullCtr39, 13, 62))
        ListPar.Add(Routine.makePar(FullCtr40, 13, 63))
        Dim par As Costanti.Par
        ' Handlers are attached after the table is complete, and all controls share the one
        ' ValueChanged handler, which tells them apart through getPar.
        For Each par In ListPar
            AddHandler par.Controllo.ValueChanged, AddressOf FullCtr_ValueChanged
        Next

        ' Label n goes at index n-1, which matches the number InitMessaggi appends to it.
        ListaLabel.Add(Label1)
        ListaLabel.Add(Label2)
        ListaLabel.Add(Label3)
        ListaLabel.Add(Label4)
        ListaLabel.Add(Label5)
        ListaLabel.Add(Label6)
        ListaLabel.Add(Label7)
        ListaLabel.Add(Label8)
        ListaLabel.Add(Label9)
        ListaLabel.Add(Label10)
        ListaLabel.Add(Label11)
        ListaLabel.Add(Label12)
        ListaLabel.Add(Label13)
        ListaLabel.Add(Label14)
        ListaLabel.Add(Label15)
        ListaLabel.Add(Label16)
        ListaLabel.Add(Label17)
        ListaLabel.Add(Label18)
        ListaLabel.Add(Label19)
        ListaLabel.Add(Label20)
        ListaLabel.Add(Label21)
        ListaLabel.Add(Label22)
        ListaLabel.Add(Label23)
        ListaLabel.Add(Label24)
        ListaLabel.Add(Label25)
        ListaLabel.Add(Label26)
        ListaLabel.Add(Label27)
        ListaLabel.Add(Label28)
        ListaLabel.Add(Label29)
        ListaLabel.Add(Label30)
        ListaLabel.Add(Label31)
        ListaLabel.Add(Label32)
        ListaLabel.Add(Label33)
        ListaLabel.Add(Label34)
        ListaLabel.Add(Label35)
        ListaLabel.Add(Label36)
        ListaLabel.Add(Label37)
        ListaLabel.Add(Label38)
        ListaLabel.Add(Label39)
        ' InitMessaggi's loop stops at index 39, so any label added after the fortieth would get
        ' no number.
        ListaLabel.Add(Label40)
    End Sub


End Class
