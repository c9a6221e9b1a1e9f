' Displays and edits a set of device option parameters in a Windows Forms MDI child. On load it
' binds numeric controls to group and parameter IDs and starts a timer. The first tick that finds
' the system not busy fills a string selector, if online, and then reads groups 8, 9, 10 and 0,
' either filling every control or disabling them all. Four integer fields cache bit masks; each
' checkbox handler flips one bit and writes the whole mask back. The OnInit flag blocks all
' write-backs until the first load has run.
Imports Microsoft.VisualBasic.Compatibility
Public Class FrmOpzioni
    Inherits System.Windows.Forms.Form
    Implements Upgradable
    ''' <summary>
    ''' Holds the Par entries built by makeList, each tying a numeric control to a group and
    ''' parameter ID. loadValues and FullCtr_ValueChanged both look entries up here.
    ''' </summary>
    Dim ListPar As New ArrayList
    ''' <summary>
    ''' Stays True until the first completed timer tick, so the Checked and Value assignments made
    ''' while filling controls do not call writePar.
    ''' </summary>
    Dim OnInit As Boolean = True
    ''' <summary>
    ''' abi1 caches group 9 parameter 3, abi2 group 0 parameter 1, abi3 group 0 parameter 2 and abi4
    ''' group 0 parameter 52. Handlers change the cached copy and write it whole, so a stale cache
    ''' would overwrite the other bits.
    ''' </summary>
    Dim abi1 As Integer
    Dim abi2 As Integer
    Dim abi3 As Integer
    Dim abi4 As Integer


    ''' <summary>
    ''' makeList must run before the timer starts so loadValues finds the bindings; the reads
    ''' themselves are deferred to Timer1_Tick.
    ''' </summary>
    Private Sub FrmOpzioni_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        MdiParent = MDIForm
        makeList()
        InitMessaggi()
        Timer1.Enabled = True
    End Sub
    Public Sub InitMessaggi()
        LingueAndCOM.AggiornaLabel(Me)
    End Sub
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' While busy the timer stays enabled and retries on the next tick; otherwise it is
        ' switched off so the load runs once.
        If busy Then Exit Sub
        Timer1.Enabled = False
        Dim esito As esito
        Dim I As Integer
        Dim j As Byte
        If offline = False Then
            esito = ReadContin(8, Nothing)
            If esito.ErrorCode = 0 Then
                If esito.ReturnedArray IsNot Nothing Then
                    DomainUpDown2.Items.Clear()
                    For j = 0 To esito.ReturnedArray(0) - 1
                        Dim Stringa As String = ""
                        For k As Byte = 0 To esito.ReturnedArray(1) - 1
                            Stringa += Chr(esito.ReturnedArray(I + 2))
                            I += 1
                        Next
                        DomainUpDown2.Items.Add(Stringa.Trim)
                    Next
                End If
            End If
        End If


        ' And, unlike AndAlso, evaluates all four reads even if an earlier one fails; the controls
        ' are filled only when every read succeeds.
        If ReadGroup(8, True) And ReadGroup(9, True) And ReadGroup(10, True) And ReadGroup(0, True) Then

            loadValues()
            EnabComp(True)
        Else
            EnabComp(False)
        End If

        ' Cleared only after loadValues, whether or not the reads succeeded, so the control
        ' updates it made produced no writes.
        OnInit = False
    End Sub

    ''' <summary>
    ''' Walks only the form's top-level controls; controls inside containers follow their parent's
    ''' Enabled state.
    ''' </summary>
    Private Sub EnabComp(ByVal flag As Boolean)
        Dim ctr As Control
        For Each ctr In Controls
            ctr.Enabled = flag
        Next
    End Sub

    Private Sub loadValues()
        Dim par As Par
        For Each par In ListPar
            setNumeric(par.Controllo, par.Gruppo, par.IDPar)
        Next
        ' Group 10 parameter 0 is an index into DomainUpDown2's items. An out-of-range index, for
        ' example when the list was not read offline, throws and is ignored.
        Dim L5 As Integer = ListVal(10, 0)
        Try
            DomainUpDown2.SelectedIndex = L5
        Catch ex As Exception
        End Try
        ' Each checkbox mirrors one bit, e.g. abi1 = &H408 checks CheckBox1 (&H8) and CheckBox2
        ' (&H400). TrackBar1 acts as a two-position switch on bit &H2000.
        abi1 = ListVal(9, 3)
        If (abi1 And &H8) <> 0 Then
            CheckBox1.Checked = True
        Else
            CheckBox1.Checked = False
        End If
        If (abi1 And &H400) <> 0 Then
            CheckBox2.Checked = True
        Else
            CheckBox2.Checked = False
        End If
        If (abi1 And &H10) <> 0 Then
            CheckBox3.Checked = True
        Else
            CheckBox3.Checked = False
        End If

        If (abi1 And &H20) <> 0 Then
            CheckBox4.Checked = True
        Else
            CheckBox4.Checked = False
        End If
        If (abi1 And &H40) <> 0 Then
            CheckBox6.Checked = True
        Else
            CheckBox6.Checked = False
        End If
        If (abi1 And &H80) <> 0 Then
            CheckBox7.Checked = True
        Else
            CheckBox7.Checked = False
        End If
        If (abi1 And &H800) <> 0 Then
            CheckBox10.Checked = True
        Else
            CheckBox10.Checked = False
        End If
        If (abi1 And &H2000) <> 0 Then
            TrackBar1.Value = 1
        Else
            TrackBar1.Value = 0
        End If
        If (abi1 And &H4000) <> 0 Then
            CheckBox12.Checked = True
        Else
            CheckBox12.Checked = False
        End If
        If (abi1 And &H8000) <> 0 Then
            CheckBox13.Checked = True
        Else
            CheckBox13.Checked = False
        End If
        If (abi1 And &H1) <> 0 Then
            CheckBox14.Checked = True
        Else
            CheckBox14.Checked = False
        End If
        abi2 = ListVal(0, 1)
        If (abi2 And &H80) <> 0 Then
            CheckBox9.Checked = True
        Else
            CheckBox9.Checked = False
        End If
        If (abi2 And &H4) <> 0 Then
            CheckBox15.Checked = True
        Else
            CheckBox15.Checked = False
        End If
        abi3 = ListVal(0, 2)
        If (abi3 And &H1) <> 0 Then
            CheckBox8.Checked = True
        Else
            CheckBox8.Checked = False
        End If
        If (abi3 And &H2) <> 0 Then
            CheckBox5.Checked = True
        Else
            CheckBox5.Checked = False
        End If
        If (abi3 And &H4) <> 0 Then
            CheckBox16.Checked = True
        Else
            CheckBox16.Checked = False
        End If
        abi4 = ListVal(0, 52)
        If (abi4 And &H2) <> 0 Then
            CheckBox11.Checked = True
        Else
            CheckBox11.Checked = False
        End If
        TextBox1.Clear()
        ' Group 10 parameters 79 to 88 hold one decimal digit each and are shown concatenated,
        ' parameter 79 first, as a ten-digit number.
        For i = 0 To 9
            TextBox1.AppendText(ListVal(10, 79 + i))
        Next

        ' Group 0 parameter 51 picks the editable checkbox: 0 enables only CheckBox6, 1 enables
        ' only CheckBox15, and any other value disables both.
        CheckBox6.Enabled = ListVal(0, 51) = 0
        CheckBox15.Enabled = ListVal(0, 51) = 1
    End Sub

    ''' <summary>
    ''' Refreshes abi2 so a later CheckBox9 or CheckBox15 toggle builds on the new value, but it
    ''' leaves those checkboxes' states unchanged. Parameter 51 re-applies the enabling rule; all
    ''' other parameters are ignored.
    ''' </summary>
    Public Sub refreshDati(ByVal Gruppo As Integer, ByVal IDPar As Integer) Implements Upgradable.refreshDati
        Select Case Gruppo
            Case 0
                Select Case IDPar
                    Case 1
                        abi2 = ListVal(0, 1)
                    Case 51
                        CheckBox6.Enabled = ListVal(0, 51) = 0
                        CheckBox15.Enabled = ListVal(0, 51) = 1
                End Select
        End Select
    End Sub
    ''' <summary>
    ''' Attached by makeList to every bound numeric control. getPar finds the sender's entry and
    ''' writeNumeric writes its value to that group and ID.
    ''' </summary>
    Private Sub FullCtr_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If OnInit Then Exit Sub

        Dim par As Par
        par = getPar(ListPar, sender)
        writeNumeric(par.Controllo, par.Gruppo, par.IDPar)
    End Sub

    Private Sub DomainUpDown2_SelectedItemChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DomainUpDown2.SelectedItemChanged
        If OnInit Then Exit Sub
        ' Writes the selected index, not the text, matching how loadValues reads group 10
        ' parameter 0.
        writePar(10, 0, DomainUpDown2.SelectedIndex)
    End Sub

    ''' <summary>
    ''' sender is an Object, so name, checked and value are resolved late at runtime. Only the
    ''' sender's bit changes before the whole mask is written: with abi1 = &amp;H408, unchecking
    ''' CheckBox2 gives &amp;H408 And Not &amp;H400 = &amp;H8, written to group 9 parameter 3.
    ''' </summary>
    Private Sub Abilitazioni1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox7.CheckedChanged, CheckBox6.CheckedChanged, CheckBox4.CheckedChanged, CheckBox3.CheckedChanged, CheckBox2.CheckedChanged, CheckBox1.CheckedChanged, CheckBox13.CheckedChanged, CheckBox12.CheckedChanged, CheckBox14.CheckedChanged, TrackBar1.ValueChanged, CheckBox10.CheckedChanged
        If OnInit Then Exit Sub
        Select Case sender.name
            Case CheckBox1.Name
                If sender.checked Then
                    abi1 = abi1 Or &H8
                Else
                    abi1 = abi1 And (Not &H8)
                End If
            Case CheckBox2.Name
                If sender.checked Then
                    abi1 = abi1 Or &H400
                Else
                    abi1 = abi1 And (Not &H400)
                End If

            Case CheckBox3.Name
                If sender.checked Then
                    abi1 = abi1 Or &H10
                Else
                    abi1 = abi1 And (Not &H10)
                End If
            Case CheckBox4.Name
                If sender.checked Then
                    abi1 = abi1 Or &H20
                Else
                    abi1 = abi1 And (Not &H20)
                End If
            Case CheckBox6.Name
                If sender.checked Then
                    abi1 = abi1 Or &H40
                Else
                    abi1 = abi1 And (Not &H40)
                End If
            Case CheckBox7.Name
                If sender.checked Then
                    abi1 = abi1 Or &H80
                Else
                    abi1 = abi1 And (Not &H80)
                End If
            Case CheckBox10.Name
                If sender.checked Then
                    abi1 = abi1 Or &H800
                Else
                    abi1 = abi1 And (Not &H800)
                End If
            Case TrackBar1.Name
                If sender.value = 1 Then
                    abi1 = abi1 Or &H2000
                Else
                    abi1 = abi1 And (Not &H2000)
                End If
            Case CheckBox12.Name
                If sender.checked Then
                    abi1 = abi1 Or &H4000
                Else
                    abi1 = abi1 And (Not &H4000)
                End If
            Case CheckBox13.Name
                If sender.checked Then
                    abi1 = abi1 Or &H8000
                Else
                    abi1 = abi1 And (Not &H8000)
                End If
            Case CheckBox14.Name
                If sender.checked Then
                    abi1 = abi1 Or &H1
                Else
                    abi1 = abi1 And (Not &H1)
                End If
        End Select
        writePar(9, 3, abi1)
    End Sub

    ''' <summary>
    ''' Same pattern for abi2, written to group 0 parameter 1.
    ''' </summary>
    Private Sub Abilitazioni2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox9.CheckedChanged, CheckBox15.CheckedChanged
        If OnInit Then Exit Sub
        Select Case sender.name
            Case CheckBox9.Name
                If sender.checked Then
                    abi2 = abi2 Or &H80
                Else
                    abi2 = abi2 And (Not &H80)
                End If
            Case CheckBox15.Name
                If sender.checked Then
                    abi2 = abi2 Or &H4
                Else
                    abi2 = abi2 And (Not &H4)
                End If
        End Select
        writePar(0, 1, abi2)
    End Sub
    ''' <summary>
    ''' Same pattern for abi3, written to group 0 parameter 2.
    ''' </summary>
    Private Sub Abilitazioni3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox8.CheckedChanged, CheckBox5.CheckedChanged, CheckBox16.CheckedChanged
        If OnInit Then Exit Sub
        Select Case sender.name
            Case CheckBox8.Name
                If sender.checked Then
                    abi3 = abi3 Or &H1
                Else
                    abi3 = abi3 And (Not &H1)
                End If
            Case CheckBox5.Name
                If sender.checked Then
                    abi3 = abi3 Or &H2
                Else
                    abi3 = abi3 And (Not &H2)
                End If
            Case CheckBox16.Name
                If sender.checked Then
                    abi3 = abi3 Or &H4
                Else
                    abi3 = abi3 And (Not &H4)
                End If
        End Select
        writePar(0, 2, abi3)
    End Sub
    ''' <summary>
    ''' Same pattern for abi4's single bit &amp;H2, written to group 0 parameter 52.
    ''' </summary>
    Private Sub Abilitazioni4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox11.CheckedChanged
        If OnInit Then Exit Sub
        Select Case sender.name
            Case CheckBox11.Name
                If sender.checked Then
                    abi4 = abi4 Or &H2
                Else
                    abi4 = abi4 And (Not &H2)
                End If
        End Select
        writePar(0, 52, abi4)
    End Sub

    ''' <summary>
    ''' Only Enter commits the number; typing alone writes nothing.
    ''' </summary>
    Private Sub TextBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' The bound is 9999999999.5 because CLng rounds to the nearest whole number, so any
            ' accepted value rounds to at most ten digits.
            If TextBox1.Text.Length > 0 AndAlso IsNumeric(TextBox1.Text) AndAlso CDbl(TextBox1.Text) >= 0 AndAlso CDbl(TextBox1.Text) < 9999999999.5 Then
                ' Zero-padding gives exactly ten characters, e.g. "123" becomes "0000000123" and
                ' parameters 79 to 88 receive 0,0,0,0,0,0,0,1,2,3.
                Dim S As String = Format(CLng(TextBox1.Text), "0000000000")
                For i = 0 To 9
                    ' Each character is a digit, so Val yields a value from 0 to 9; one writePar
                    ' call is made per digit.
                    writePar(10, 79 + i, Val(S(i)))
                Next
                TextBox1.Text = S
            Else
                ' Empty, non-numeric, negative or over-ten-digit input puts back the stored digits and writes nothing.
                TextBox1.Clear()
                For i = 0 To 9
                    TextBox1.AppendText(ListVal(10, 79 + i))
                Next

            End If
        End If

    End Sub
    ''' <summary>
    ''' Binds seven numeric controls to group and parameter pairs within the groups read in
    ''' Timer1_Tick. The ValueChanged handler is attached only after every entry exists, so getPar
    ''' can always find the sender's entry.
    ''' </summary>
    Private Sub makeList()
        ListPar.Add(makePar(FullCtr0, 8, 0))
        ListPar.Add(makePar(FullCtr1, 9, 0))
        ListPar.Add(makePar(FullCtr2, 9, 1))
        ListPar.Add(makePar(FullCtr3, 9, 2))

        ListPar.Add(makePar(FullCtr7, 10, 1))
        ListPar.Add(makePar(FullCtr4, 0, 76))
        ListPar.Add(makePar(FullCtr5, 0, 85))

        For Each par As Par In ListPar
            AddHandler par.Controllo.ValueChanged, AddressOf FullCtr_ValueChanged

        Next
    End Sub

End Class
