' Links forty numeric controls to parameters 84 to 123 of group 13 and numbers forty labels 1 to
' 40. On load the form builds both lists, hooks every control to one shared change handler, sets
' the label texts and starts the timer. The first tick on which ReadWrite is not busy reads group
' 13 once, fills the controls and enables them, or disables them if the read fails. Only after
' that tick do user edits get written back, one parameter at a time.
Imports ObsaRa.Costanti

Public Class FrmAssPB

#Region "Variabili locali"

    ''' <summary>
    ''' Stays True until the first completed tick, so the ValueChanged events raised while
    ''' loadValues fills the controls are not written back. It turns False even when the read fails.
    ''' </summary>
    Private OnInit As Boolean = True

    '-----------------------------elenco
    Dim ListPar As New ArrayList
    ''' <summary>
    ''' Label1 to Label40 in order; InitMessaggi indexes positions 0 to 39, so the list must hold
    ''' forty labels before it runs.
    ''' </summary>
    Dim ListaLabel As New ArrayList

#End Region

#Region "Eventi della form"

    Private Sub FrmAssPB_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        MdiParent = MDIForm
        'inizializza elenco dei controlli
        makeList()

        'inizializza messaggi in lingua
        InitMessaggi()

        ' Started only after makeList, so the tick always finds ListPar populated.
        Timer1.Enabled = True
    End Sub

#End Region

#Region "Lingua"

    Public Sub InitMessaggi()
        AggiornaLabel(Me)
        Dim n As Byte
        ' Each label gets its one-based position appended after the language update, e.g. index 0
        ' with text "Par" becomes "Par 1".
        For n = 0 To 39
            ListaLabel(n).text = ListaLabel(n).text + (" " + CStr(n + 1))
        Next n
    End Sub

#End Region

#Region "Ciclo Principale"

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Leaves the timer running, so the read is retried on the next tick until ReadWrite is
        ' free.
        If (ReadWrite.busy) Then Exit Sub
        ' Stopped before reading so the group is loaded only once per form instance.
        Timer1.Enabled = False

        'legge parametri da tastiera
        If (ReadGroup(13, True)) Then
            loadValues()
            EnabComp(True)
        Else
            ' Only the form's direct children are touched; controls nested inside containers
            ' follow their container's state.
            EnabComp(False)
        End If

        'esce dallo stato di inizializzazione
        OnInit = False
    End Sub

#End Region

#Region "Gestione pagina"

    Private Sub EnabComp(ByVal flag As Boolean)
        Dim ctr As Control
        For Each ctr In Me.Controls
            ctr.Enabled = flag
        Next ctr
    End Sub

    Private Sub loadValues()
        Dim parametro As Par
        For Each parametro In ListPar
            setNumeric(parametro.Controllo, parametro.Gruppo, parametro.IDPar)
        Next parametro
    End Sub

    Private Sub FullCtr_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If (OnInit) Then Exit Sub
        ' The sender is cast to FullCtr and used as the key into ListPar to recover its group and
        ' parameter ID.
        Dim parametro As Par = getPar(ListPar, CType(sender, FullCtr))
        ' Writes just the one changed parameter, not the whole group.
        writeNumeric(parametro.Controllo, parametro.Gruppo, parametro.IDPar)
    End Sub

#End Region

#Region "Associazioni "

    Private Sub makeList()
        'costruisce l'elenco dei controlli
        ListPar.Add(makePar(FullCtr1, 13, 84))
        ListPar.Add(makePar(FullCtr2, 13, 85))
        ListPar.Add(makePar(FullCtr3, 13, 86))
        ListPar.Add(makePar(FullCtr4, 13, 87))
        ListPar.Add(makePar(FullCtr5, 13, 88))
        ListPar.Add(makePar(FullCtr6, 13, 89))
        ListPar.Add(makePar(FullCtr7, 13, 90))
        ListPar.Add(makePar(FullCtr8, 13, 91))
        ListPar.Add(makePar(FullCtr9, 13, 92))
        ListPar.Add(makePar(FullCtr10, 13, 93))
        ListPar.Add(makePar(FullCtr11, 13, 94))
        ListPar.Add(makePar(FullCtr12, 13, 95))
        ListPar.Add(makePar(FullCtr13, 13, 96))
        ListPar.Add(makePar(FullCtr14, 13, 97))
        ListPar.Add(makePar(FullCtr15, 13, 98))
        ListPar.Add(makePar(FullCtr16, 13, 99))
        ListPar.Add(makePar(FullCtr17, 13, 100))
        ListPar.Add(makePar(FullCtr18, 13, 101))
        ListPar.Add(makePar(FullCtr19, 13, 102))
        ListPar.Add(makePar(FullCtr20, 13, 103))
        ListPar.Add(makePar(FullCtr21, 13, 104))
        ListPar.Add(makePar(FullCtr22, 13, 105))
        ListPar.Add(makePar(FullCtr23, 13, 106))
        ListPar.Add(makePar(FullCtr24, 13, 107))
        ListPar.Add(makePar(FullCtr25, 13, 108))
        ListPar.Add(makePar(FullCtr26, 13, 109))
        ListPar.Add(makePar(FullCtr27, 13, 110))
        ListPar.Add(makePar(FullCtr28, 13, 111))
        ListPar.Add(makePar(FullCtr29, 13, 112))
        ListPar.Add(makePar(FullCtr30, 13, 113))
        ListPar.Add(makePar(FullCtr31, 13, 114))
        ListPar.Add(makePar(FullCtr32, 13, 115))
        ListPar.Add(makePar(FullCtr33, 13, 116))
        ListPar.Add(makePar(FullCtr34, 13, 117))
        ListPar.Add(makePar(FullCtr35, 13, 118))
        ListPar.Add(makePar(FullCtr36, 13, 119))
        ListPar.Add(makePar(FullCtr37, 13, 120))
        ListPar.Add(makePar(FullCtr38, 13, 121))
        ListPar.Add(makePar(FullCtr39, 13, 122))
        ListPar.Add(makePar(FullCtr40, 13, 123))
        ' Attached after every entry exists, with one shared handler for all forty controls;
        ' getPar tells them apart.
        For Each parametro As Par In ListPar
            AddHandler parametro.Controllo.ValueChanged, AddressOf FullCtr_ValueChanged
        Next parametro

        ' costruisce la lista delle label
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
        ListaLabel.Add(Label40)

    End Sub

#End Region

End Class
