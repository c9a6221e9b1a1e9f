''' <summary>
''' Edits fifty numeric parameters of group 7, with IDs 102 to 151, through the FullCtr controls,
''' each paired with a numbered label. On load the form builds the control-to-parameter list and the
''' label list, then starts a timer. The first tick that is not busy reads groups 7 and 4, and then
''' either loads the values and enables the form or disables every control. Edits are written
''' straight back through writeNumeric, and the OnInit flag suppresses that write-back while values
''' load and while decimals change. refreshDati runs from loadValues and through the Upgradable
''' interface, and applies the decimal count held in group 4 parameter 1 to all fifty controls.
''' </summary>
Public Class FrmScontiKey
    Implements Upgradable

    ''' <summary>
    ''' Starts True so that ValueChanged events raised before the first timer tick finishes are not
    ''' written back; refreshDati also sets it again around SetDecimal.
    ''' </summary>
    Private OnInit As Boolean = True


    Private Sub FrmSconti_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        MdiParent = MDIForm
        ' makeList must run before InitMessaggi, which indexes ListaLabel from 0 to 49 and needs
        ' the list filled.
        Call makeList()
        InitMessaggi()
        '
        Timer1.Enabled = True

    End Sub
    Public Sub InitMessaggi()
        AggiornaLabel(Me)
        For i As Byte = 0 To 49
            ' & binds looser than +, so i + 1 is computed first: i = 0 appends " 1" to Label1, and
            ' i = 49 appends " 50" to Label50.
            ListaLabel.Item(i).text += " " & i + 1
        Next
    End Sub


    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' While busy the timer stays enabled, so the load is retried on the next tick.
        If busy Then Exit Sub
        ' Turned off before reading so the load runs only once.
        Timer1.Enabled = False
        ' And does not short-circuit, so both groups are read even when the first read fails; the
        ' controls are enabled only when both reads succeed.
        If ReadGroup(7, True) And ReadGroup(4, True) Then
            Call loadValues()
            Call EnabComp(True)
        Else
            Call EnabComp(False)
        End If
        ' Cleared in both branches, so after a failed read later ValueChanged events are no longer
        ' suppressed, although the controls are disabled.
        OnInit = False
    End Sub
    Private Sub EnabComp(ByVal flag As Boolean)
        Dim ctrl As Control
        For Each ctrl In Me.Controls
            ctrl.Enabled = flag
        Next
    End Sub
    Private Sub loadValues()
        Dim par As Par
        For Each par In ListPar
            Call setNumeric(par.Controllo, par.Gruppo, par.IDPar)
        Next
        ' Applies the decimal count only after every value has been set.
        Call refreshDati(4, 1)
    End Sub
    ''' <summary>
    ''' Holds the Par entries pairing each FullCtr with its group and parameter ID; makeList builds
    ''' it and getPar searches it in the change handler.
    ''' </summary>
    Private ListPar As New ArrayList

    Public Sub refreshDati(ByVal Gruppo As Integer, ByVal IDPar As Integer) Implements Upgradable.refreshDati
        Dim sw1 As Long
        Dim par As Par
        Select Case Gruppo
            Case 4
                Select Case IDPar
                    Case 1
                        ' sw1
                        sw1 = ListVal(4, 1)
                        ' Only counts up to 3 are applied, and a larger value leaves every
                        ' control's decimals unchanged. Example: sw1 = 2 sets two decimals on all
                        ' fifty controls.
                        If sw1 <= 3 Then
                            ' Keeps ValueChanged events that SetDecimal may raise from being
                            ' written back as edits.
                            OnInit = True
                            For Each par In ListPar
                                par.Controllo.SetDecimal(sw1)
                            Next
                            OnInit = False
                        End If
                End Select
        End Select

    End Sub


    Private Sub FullCtr_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        If OnInit Then Exit Sub
        Dim par As Par
        ' getPar maps the sending control back to its group and parameter ID.
        par = getPar(ListPar, sender)
        Call writeNumeric(par.Controllo, par.Gruppo, par.IDPar)
    End Sub

    Private ListaLabel As New ArrayList
    Private Sub makeList()
        ' Controls map in order to group 7, so FullCtrN gets ID 101 + N: FullCtr1 is 102 and
        ' FullCtr50 is 151.
        ListPar.Add(makePar(FullCtr1, 7, 102))
        ListPar.Add(makePar(FullCtr2, 7, 103))
        ListPar.Add(makePar(FullCtr3, 7, 104))
        ListPar.Add(makePar(FullCtr4, 7, 105))
        ListPar.Add(makePar(FullCtr5, 7, 106))
        ListPar.Add(makePar(FullCtr6, 7, 107))
        ListPar.Add(makePar(FullCtr7, 7, 108))
        ListPar.Add(makePar(FullCtr8, 7, 109))
        ListPar.Add(makePar(FullCtr9, 7, 110))
        ListPar.Add(makePar(FullCtr10, 7, 111))
        ListPar.Add(makePar(FullCtr11, 7, 112))
        ListPar.Add(makePar(FullCtr12, 7, 113))
        ListPar.Add(makePar(FullCtr13, 7, 114))
        ListPar.Add(makePar(FullCtr14, 7, 115))
        ListPar.Add(makePar(FullCtr15, 7, 116))
        ListPar.Add(makePar(FullCtr16, 7, 117))
        ListPar.Add(makePar(FullCtr17, 7, 118))
        ListPar.Add(makePar(FullCtr18, 7, 119))
        ListPar.Add(makePar(FullCtr19, 7, 120))
        ListPar.Add(makePar(FullCtr20, 7, 121))
        ListPar.Add(makePar(FullCtr21, 7, 122))
        ListPar.Add(makePar(FullCtr22, 7, 123))
        ListPar.Add(makePar(FullCtr23, 7, 124))
        ListPar.Add(makePar(FullCtr24, 7, 125))
        ListPar.Add(makePar(FullCtr25, 7, 126))
        ListPar.Add(makePar(FullCtr26, 7, 127))
        ListPar.Add(makePar(FullCtr27, 7, 128))
        ListPar.Add(makePar(FullCtr28, 7, 129))
        ListPar.Add(makePar(FullCtr29, 7, 130))
        ListPar.Add(makePar(FullCtr30, 7, 131))
        ListPar.Add(makePar(FullCtr31, 7, 132))
        ListPar.Add(makePar(FullCtr32, 7, 133))
        ListPar.Add(makePar(FullCtr33, 7, 134))
        ListPar.Add(makePar(FullCtr34, 7, 135))
        ListPar.Add(makePar(FullCtr35, 7, 136))
        ListPar.Add(makePar(FullCtr36, 7, 137))
        ListPar.Add(makePar(FullCtr37, 7, 138))
        ListPar.Add(makePar(FullCtr38, 7, 139))
        ListPar.Add(makePar(FullCtr39, 7, 140))
        ListPar.Add(makePar(FullCtr40, 7, 141))
        ListPar.Add(makePar(FullCtr41, 7, 142))
        ListPar.Add(makePar(FullCtr42, 7, 143))
        ListPar.Add(makePar(FullCtr43, 7, 144))
        ListPar.Add(makePar(FullCtr44, 7, 145))
        ListPar.Add(makePar(FullCtr45, 7, 146))
        ListPar.Add(makePar(FullCtr46, 7, 147))
        ListPar.Add(makePar(FullCtr47, 7, 148))
        ListPar.Add(makePar(FullCtr48, 7, 149))
        ListPar.Add(makePar(FullCtr49, 7, 150))
        ListPar.Add(makePar(FullCtr50, 7, 151))
        Dim par As Par
        For Each par In ListPar
            ' A single shared handler serves all fifty controls.
            AddHandler par.Controllo.ValueChanged, AddressOf FullCtr_ValueChanged
        Next
        ' Labels are added in order, so ListaLabel index i holds Label(i+1) and matches the number
        ' InitMessaggi appends to it.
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
        ListaLabel.Add(Label41)
        ListaLabel.Add(Label42)
        ListaLabel.Add(Label43)
        ListaLabel.Add(Label44)
        ListaLabel.Add(Label45)
        ListaLabel.Add(Label46)
        ListaLabel.Add(Label47)
        ListaLabel.Add(Label48)
        ListaLabel.Add(Label49)
        ListaLabel.Add(Label50)
    End Sub

End Class
