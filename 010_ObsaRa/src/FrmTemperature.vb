''' <summary>
''' Shows and edits temperature parameters. On load, six FullCtr controls are paired with group 11
''' parameter IDs. The first timer tick then reads groups 11 and 0 and fills the controls, enabling
''' the form only if both reads succeed. While OnInit is set, loaded values are not written back;
''' afterwards every edit writes its parameter, and the checkboxes toggle bits of parameter 11/25.
''' refreshDati re-applies enablement and ranges when group 0 parameters 0, 75 or 58 change.
''' </summary>
Public Class FrmTemperature
    Implements Upgradable
    Private ListPar As New ArrayList
    ''' <summary>
    ''' Stays true until the first tick finishes, and both change handlers exit while it is set, so
    ''' filling the controls does not trigger writes.
    ''' </summary>
    Private OnInit As Boolean = True
    ''' <summary>
    ''' Copy of parameter 11/25: bit 1 belongs to CheckBox1 and bit 2 to CheckBox2, and the whole
    ''' byte is written after each toggle.
    ''' </summary>
    Private abi1 As Byte

    Private Sub FrmOpzioni_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        MdiParent = MDIForm
        makeList()
        InitMessaggi()
        Timer1.Enabled = True
    End Sub

    Public Sub InitMessaggi()
        AggiornaLabel(Me)
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Returning with the timer still enabled retries the read on the next tick.
        If busy Then Exit Sub
        ' Disabled before reading so the load happens only once.
        Timer1.Enabled = False
        ' AndAlso skips group 0 if group 11 fails; loadValues needs both groups.
        If ReadGroup(11, True) AndAlso ReadGroup(0, True) Then
            loadValues()
            EnabComp(True)
        Else
            EnabComp(False)
        End If
        ' Cleared even after a failed read, when EnabComp(False) has disabled the controls.
        OnInit = False
    End Sub

    Public Sub refreshDati(ByVal Gruppo As Integer, ByVal IDPar As Integer) Implements Upgradable.refreshDati
        Select Case Gruppo
            Case 0
                Select Case IDPar
                    Case 0, 75
                        ' Bit 0 of parameter 0 enables FullCtr3; FullCtr6 also needs parameter 75
                        ' equal to 1. E.g. 3 with 75 = 1 enables both, 2 disables both.
                        FullCtr3.Enabled = ListVal(0, 0) And 1
                        Label3.Enabled = ListVal(0, 0) And 1
                        FullCtr6.Enabled = (ListVal(0, 0) And 1) And (ListVal(0, 75) = 1)
                        Label6.Enabled = (ListVal(0, 0) And 1) And (ListVal(0, 75) = 1)
                    Case 58
                        ' Value 3 swaps the labels, disables the second and fifth controls, and
                        ' narrows FullCtr1 to 50–90 and FullCtr4 to a maximum of 90; any other
                        ' value restores 70–110 and 105.
                        If ListVal(0, 58) = 3 Then
                            Label1.Visible = False
                            Label8.Visible = True
                            Label2.Enabled = False
                            FullCtr2.Enabled = False

                            Label4.Visible = False
                            Label7.Visible = True

                            Label5.Enabled = False
                            FullCtr5.Enabled = False

                            FullCtr1.SetMin(50)
                            FullCtr1.SetMax(90)
                            FullCtr4.SetMax(90)
                        Else
                            Label1.Visible = True
                            Label8.Visible = False
                            Label2.Enabled = True
                            FullCtr2.Enabled = True

                            Label4.Visible = True
                            Label7.Visible = False
                            Label5.Enabled = True
                            FullCtr5.Enabled = True

                            FullCtr1.SetMin(70)
                            FullCtr1.SetMax(110)
                            FullCtr4.SetMax(105)
                        End If
                End Select
        End Select
    End Sub

    Private Sub EnabComp(ByVal flag As Boolean)
        Dim ctl As Control
        For Each ctl In Controls
            ' Only top-level controls are visited.
            ctl.Enabled = flag
        Next
    End Sub

    Private Sub loadValues()
        Dim parItem As Par
        For Each parItem In ListPar
            setNumeric(parItem.Controllo, parItem.Gruppo, parItem.IDPar)
        Next
        'Abilitazioni
        abi1 = ListVal(11, 25)
        ' E.g. abi1 = 2 leaves CheckBox1 unchecked and checks CheckBox2; the CheckedChanged this
        ' raises is ignored because OnInit is still true.
        If abi1 And 1 Then CheckBox1.Checked = True Else CheckBox1.Checked = False
        If abi1 And 2 Then CheckBox2.Checked = True Else CheckBox2.Checked = False
        'Gestione temperature
        FullCtr3.Enabled = ListVal(0, 0) And 1
        Label3.Enabled = ListVal(0, 0) And 1
        FullCtr6.Enabled = (ListVal(0, 0) And 1) And (ListVal(0, 75) = 1)
        Label6.Enabled = (ListVal(0, 0) And 1) And (ListVal(0, 75) = 1)
        ' No Else branch here, so any value other than 3 keeps the controls' current labels and
        ' ranges.
        If ListVal(0, 58) = 3 Then
            Label1.Visible = False
            Label8.Visible = True
            Label2.Enabled = False
            FullCtr2.Enabled = False

            Label4.Visible = False
            Label7.Visible = True

            Label5.Enabled = False
            FullCtr5.Enabled = False

            FullCtr1.SetMin(50)
            FullCtr1.SetMax(90)
            FullCtr4.SetMax(90)
        End If
    End Sub

    Private Sub FullCtr_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        If OnInit Then Exit Sub
        Dim parItem As Par = getPar(ListPar, CType(sender, FullCtr))
        writeNumeric(parItem.Controllo, parItem.Gruppo, parItem.IDPar)
    End Sub

    Private Sub Abilitazioni1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged, CheckBox2.CheckedChanged
        If OnInit Then Exit Sub
        Select Case sender.name
            Case CheckBox1.Name
                If sender.checked = True Then
                    ' Setting or clearing one bit keeps the other; e.g. abi1 = 3 becomes 2 when
                    ' CheckBox1 is unchecked.
                    abi1 = abi1 Or 1
                Else
                    abi1 = abi1 And Not 1
                End If
            Case CheckBox2.Name
                If sender.checked = True Then
                    abi1 = abi1 Or 2
                Else
                    abi1 = abi1 And Not 2
                End If
        End Select
        writePar(11, 25, abi1)
    End Sub

    Private Sub makeList()
        ListPar.Add(makePar(FullCtr1, 11, 26))
        ListPar.Add(makePar(FullCtr2, 11, 27))
        ListPar.Add(makePar(FullCtr3, 11, 28))
        ListPar.Add(makePar(FullCtr4, 11, 29))
        ListPar.Add(makePar(FullCtr5, 11, 30))
        ListPar.Add(makePar(FullCtr6, 11, 134))

        Dim parItem As Par
        For Each parItem In ListPar
            ' Handlers are attached only to listed controls, so getPar always finds the sender's
            ' entry.
            AddHandler parItem.Controllo.ValueChanged, AddressOf FullCtr_ValueChanged
        Next
    End Sub

End Class
