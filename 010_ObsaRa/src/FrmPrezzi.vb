' Shows fifty numeric controls, each tied to a parameter of group 7 (FullCtrN to parameter N-1),
' plus one checkbox tied to bit value 4 of parameter 3 in group 4. On load it builds the control
' and label lists, numbers the labels and starts Timer1. The first tick on which ReadWrite is not
' busy reads groups 7 and 4, fills the controls and enables or disables every control on the form.
' The OnInit flag blocks writes while code is filling controls, so only user edits reach
' writeNumeric and writePar. refreshDati, from Upgradable, applies group 4 parameters 1 and 3 to
' the controls' decimals and to the checkbox.
Imports ObsaRa.routine


Public Class FrmPrezzi
    Implements Upgradable

    ''' <summary>
    ''' Starts True so value events raised before the first read are ignored; Timer1_Tick clears it
    ''' once the load attempt is over.
    ''' </summary>
    Private OnInit As Boolean = True
    Private ListPar As New ArrayList
    Private ListaLabel As New ArrayList
    ''' <summary>
    ''' Last value of group 4 parameter 3. Checkbox edits change only bit value 4 of it and write
    ''' the whole value back, so the other bits are kept.
    ''' </summary>
    Private abi1 As Integer


    Private Sub FrmPrezzi_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.MdiParent = MDIForm

        ' Must run before InitMessaggi, which indexes ListaLabel.
        makeList()

        InitMessaggi()

        Timer1.Enabled = True

    End Sub

    Public Sub InitMessaggi()

        AggiornaLabel(Me)

        ' Appends a 1-based number after AggiornaLabel has set the texts, e.g. index 0 gives
        ' Label1 a trailing " 1". Needs all fifty labels in ListaLabel.
        For i As Byte = 0 To 49
            ListaLabel(i).text = ListaLabel(i).text + (" " & i + 1)
        Next

    End Sub

    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' While busy, the timer stays enabled and the read is tried again on the next tick.
        If ReadWrite.busy Then Exit Sub

        ' Disabled whatever the outcome, so a failed read leaves the form disabled and is not
        ' retried.
        Timer1.Enabled = False

        ' VB's And evaluates both ReadGroup calls even if the first returns False.
        If ReadGroup(7, True) And ReadGroup(4, True) Then
            loadValues()
            EnabComp(True)
        Else
            EnabComp(False)
        End If

        ' Cleared only after loadValues, so filling the controls triggers no writes.
        OnInit = False
    End Sub

    Private Sub EnabComp(ByVal flag As Boolean)

        For Each x As Control In Me.Controls
            x.Enabled = flag
        Next
    End Sub

    Private Sub loadValues()

        For Each p As Par In ListPar
            setNumeric(p.Controllo, p.Gruppo, p.IDPar)
        Next

        ' Run after the numeric values so that decimals and checkbox reflect the freshly read
        ' group 4.
        refreshDati(4, 1)
        refreshDati(4, 3)

    End Sub

    Public Sub refreshDati(ByVal Gruppo As Integer, ByVal IDPar As Integer) Implements Upgradable.refreshDati

        Select Case Gruppo

            Case 4

                Select Case IDPar

                    Case 1
                        Dim val1 As Long = ListVal(4, 1)

                        ' Values above 3 are ignored and the controls keep their current decimals;
                        ' a value of 2 passes SetDecimal(2) to all fifty controls.
                        If val1 > 3 Then
                            Exit Sub
                        End If

                        ' Saves and restores OnInit because SetDecimal may raise ValueChanged.
                        ' Restoring keeps it True when called from loadValues.
                        Dim prevInit As Boolean = OnInit
                        OnInit = True
                        For Each p As Par In ListPar
                            p.Controllo.SetDecimal(val1)
                        Next
                        OnInit = prevInit

                    Case 3
                        abi1 = ListVal(4, 3)

                        ' Bit test on a nonzero result: 6 And 4 = 4 checks the box, 3 And 4 = 0
                        ' clears it.
                        If abi1 And 4 Then
                            CheckBox1.Checked = True
                        Else
                            CheckBox1.Checked = False
                        End If

                End Select

        End Select

    End Sub

    ''' <summary>
    ''' Attached to all fifty controls in makeList; getPar finds the Par entry for the sender.
    ''' </summary>
    Private Sub FullCtr_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        If OnInit Then Exit Sub

        Dim p As Par = getPar(ListPar, sender)
        writeNumeric(p.Controllo, p.Gruppo, p.IDPar)
    End Sub

    Private Sub Abilitazioni_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged

        If OnInit Then Exit Sub

        If sender.checked Then
            ' E.g. abi1 = 3 becomes 7 when checked; unchecking turns 7 back into 3.
            abi1 = abi1 Or 4
        Else
            abi1 = abi1 And (Not 4)
        End If

        writePar(4, 3, abi1)
    End Sub

    ''' <summary>
    ''' Order matters: the label at index i in ListaLabel is numbered i+1 and sits beside the
    ''' control for parameter i of group 7.
    ''' </summary>
    Private Sub makeList()

        ListPar.Add(makePar(FullCtr1, 7, 0))
        ListPar.Add(makePar(FullCtr2, 7, 1))
        ListPar.Add(makePar(FullCtr3, 7, 2))
        ListPar.Add(makePar(FullCtr4, 7, 3))
        ListPar.Add(makePar(FullCtr5, 7, 4))
        ListPar.Add(makePar(FullCtr6, 7, 5))
        ListPar.Add(makePar(FullCtr7, 7, 6))
        ListPar.Add(makePar(FullCtr8, 7, 7))
        ListPar.Add(makePar(FullCtr9, 7, 8))
        ListPar.Add(makePar(FullCtr10, 7, 9))
        ListPar.Add(makePar(FullCtr11, 7, 10))
        ListPar.Add(makePar(FullCtr12, 7, 11))
        ListPar.Add(makePar(FullCtr13, 7, 12))
        ListPar.Add(makePar(FullCtr14, 7, 13))
        ListPar.Add(makePar(FullCtr15, 7, 14))
        ListPar.Add(makePar(FullCtr16, 7, 15))
        ListPar.Add(makePar(FullCtr17, 7, 16))
        ListPar.Add(makePar(FullCtr18, 7, 17))
        ListPar.Add(makePar(FullCtr19, 7, 18))
        ListPar.Add(makePar(FullCtr20, 7, 19))
        ListPar.Add(makePar(FullCtr21, 7, 20))
        ListPar.Add(makePar(FullCtr22, 7, 21))
        ListPar.Add(makePar(FullCtr23, 7, 22))
        ListPar.Add(makePar(FullCtr24, 7, 23))
        ListPar.Add(makePar(FullCtr25, 7, 24))
        ListPar.Add(makePar(FullCtr26, 7, 25))
        ListPar.Add(makePar(FullCtr27, 7, 26))
        ListPar.Add(makePar(FullCtr28, 7, 27))
        ListPar.Add(makePar(FullCtr29, 7, 28))
        ListPar.Add(makePar(FullCtr30, 7, 29))
        ListPar.Add(makePar(FullCtr31, 7, 30))
        ListPar.Add(makePar(FullCtr32, 7, 31))
        ListPar.Add(makePar(FullCtr33, 7, 32))
        ListPar.Add(makePar(FullCtr34, 7, 33))
        ListPar.Add(makePar(FullCtr35, 7, 34))
        ListPar.Add(makePar(FullCtr36, 7, 35))
        ListPar.Add(makePar(FullCtr37, 7, 36))
        ListPar.Add(makePar(FullCtr38, 7, 37))
        ListPar.Add(makePar(FullCtr39, 7, 38))
        ListPar.Add(makePar(FullCtr40, 7, 39))
        ListPar.Add(makePar(FullCtr41, 7, 40))
        ListPar.Add(makePar(FullCtr42, 7, 41))
        ListPar.Add(makePar(FullCtr43, 7, 42))
        ListPar.Add(makePar(FullCtr44, 7, 43))
        ListPar.Add(makePar(FullCtr45, 7, 44))
        ListPar.Add(makePar(FullCtr46, 7, 45))
        ListPar.Add(makePar(FullCtr47, 7, 46))
        ListPar.Add(makePar(FullCtr48, 7, 47))
        ListPar.Add(makePar(FullCtr49, 7, 48))
        ListPar.Add(makePar(FullCtr50, 7, 49))

        For Each p As Par In ListPar
            ' Handlers are attached here in code rather than with Handles, so one routine serves
            ' every FullCtr.
            AddHandler p.Controllo.ValueChanged, AddressOf FullCtr_ValueChanged
        Next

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
