' A settings form that loads parameters of groups 21 and 23 into its controls and writes each user
' change back through writePar or writeNumeric. Timer1 does the load once: it reads both groups,
' fills numeric controls from ListPar, unpacks bit masks into checkboxes and then clears OnInit so
' the change handlers start writing. Fields abi1 to abi4 mirror parameters 1, 2, 216 and 215 of
' group 21, and each checkbox handler flips one bit and writes the whole mask. EnDisableCtrl
' recomputes which controls are usable from TipoFrigo, TipoVista and CodiceSchedaSlave4. While the
' third tab is shown, Timer2 refreshes only the controls whose names end in "s".
Partial Public Class FrmSlaveFreddoB
    Inherits System.Windows.Forms.Form

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The busy check comes before the timer is disabled, so a busy tick is skipped and the
        ' load is retried on the next tick.
        If busy Then Exit Sub
        ' The timer is stopped before reading so the load runs once; on a failed read it is not
        ' re-enabled, so no retry follows.
        Timer1.Enabled = False

        ' AndAlso reads group 23 only if group 21 succeeded; either failure leaves the whole form
        ' disabled.
        If ReadGroup(21, True) AndAlso ReadGroup(23, True) Then
            loadValues()
            EnabComp(True)
            ' These two stay disabled even though EnabComp has just enabled everything.
            CheckBox9.Enabled = False : Label4.Enabled = False

            ' This matches the CheckBox11 branch of CheckBoxAb1_CheckedChanged, so the dependent
            ' counters follow the loaded flag.
            If CheckBox11.Checked Then
                Label232.Enabled = True : FullCtr82.Enabled = True
                Label231.Enabled = True : FullCtr83.Enabled = True
            Else
                Label232.Enabled = False : FullCtr82.Enabled = False
                Label231.Enabled = False : FullCtr83.Enabled = False
            End If

        Else : EnabComp(False)
        End If
        ' OnInit is cleared only after loadValues, on success or failure, so the Checked and Value
        ' assignments made during the load are not written back by the handlers.
        OnInit = False
    End Sub

    Private Sub EnabComp(ByVal flag As Boolean)
        ' Only direct children of the form are set; controls inside containers follow their
        ' container's Enabled state.
        For Each ctr As Control In Me.Controls
            ctr.Enabled = flag
        Next
    End Sub

    Private Sub loadValues()
        ' Each Par ties a control to a group and parameter id, and setNumeric fills the control
        ' from that value.
        For Each prm As Par In ListPar
            setNumeric(prm.Controllo, prm.Gruppo, prm.IDPar)
        Next

        '***TipoFrigo
        TipoFrigo = ListVal(21, 0)
        ' All three are cleared first, so a TipoFrigo outside 0..2 leaves none checked.
        RadioButton1.Checked = False : RadioButton2.Checked = False : RadioButton3.Checked = False
        Select Case TipoFrigo
            Case 0 : RadioButton1.Checked = True
            Case 1 : RadioButton2.Checked = True
            Case 2 : RadioButton3.Checked = True
        End Select
        '***TipoVista
        TipoVista = ListVal(21, 222)
        RadioButton4.Checked = False : RadioButton5.Checked = False : RadioButton6.Checked = False : RadioButton7.Checked = False
        ' The mapping is not in button order (0 to RadioButton6, 1 to 5, 2 to 4, 3 to 7);
        ' RadioButtonTV_CheckedChanged uses the same mapping in reverse.
        Select Case TipoVista
            Case 0 : RadioButton6.Checked = True
            Case 1 : RadioButton5.Checked = True
            Case 2 : RadioButton4.Checked = True
            Case 3 : RadioButton7.Checked = True
        End Select

        abi1 = ListVal(21, 1)
        ' Each bit drives one checkbox; for example abi1 = 10 (binary 1010) checks CheckBox11 and
        ' CheckBox9 and clears CheckBox8 and CheckBox12.
        If abi1 And 1 Then CheckBox8.Checked = True Else CheckBox8.Checked = False
        If abi1 And 2 Then CheckBox11.Checked = True Else CheckBox11.Checked = False
        If abi1 And 4 Then CheckBox12.Checked = True Else CheckBox12.Checked = False
        If abi1 And 8 Then CheckBox9.Checked = True Else CheckBox9.Checked = False
        abi2 = ListVal(21, 2)
        If abi2 And 8 Then CheckBox10.Checked = True Else CheckBox10.Checked = False
        abi3 = ListVal(21, 216)
        ' Bits 0 to 6 map to CheckBox1 to CheckBox7; for example abi3 = 5 checks CheckBox1 and
        ' CheckBox3 only.
        If abi3 And 2 ^ 0 Then CheckBox1.Checked = True Else CheckBox1.Checked = False
        If abi3 And 2 ^ 1 Then CheckBox2.Checked = True Else CheckBox2.Checked = False
        If abi3 And 2 ^ 2 Then CheckBox3.Checked = True Else CheckBox3.Checked = False
        If abi3 And 2 ^ 3 Then CheckBox4.Checked = True Else CheckBox4.Checked = False
        If abi3 And 2 ^ 4 Then CheckBox5.Checked = True Else CheckBox5.Checked = False
        If abi3 And 2 ^ 5 Then CheckBox6.Checked = True Else CheckBox6.Checked = False
        If abi3 And 2 ^ 6 Then CheckBox7.Checked = True Else CheckBox7.Checked = False
        abi4 = ListVal(21, 215)
        If abi4 And 1 Then CheckBox13.Checked = True Else CheckBox13.Checked = False
        If abi4 And 2 Then CheckBox14.Checked = True Else CheckBox14.Checked = False

        ' This is called after TipoFrigo and TipoVista are set, so the enable rules use the
        ' freshly loaded values.
        EnDisableCtrl()
    End Sub

    Private Sub EnDisableCtrl()
        '***VAR a CO
        If TipoFrigo = 2 Then
            Label4_3.Enabled = True : FullCtr4.Enabled = True
            Label4_4.Enabled = True : FullCtr5.Enabled = True
            Label5.Enabled = True : CheckBox10.Enabled = True : GroupBox4.Enabled = True
        Else
            Label4_3.Enabled = False : FullCtr4.Enabled = False
            Label4_4.Enabled = False : FullCtr5.Enabled = False
            Label5.Enabled = False : CheckBox10.Enabled = False : GroupBox4.Enabled = False
        End If

        ' When offline, the rules that depend on the board code below are skipped, and those
        ' controls keep their current state.
        If offline Then Exit Sub

        '***Tvarbar
        If CodiceSchedaSlave4 = 652 Then
            Label4_1.Enabled = False : FullCtr2.Enabled = False
        End If
        '***TempVisualizzata
        If CodiceSchedaSlave4 <> 652 Then
            Label228.Enabled = False : FullCtr81.Enabled = False
        End If
        '***Allarmi a monitor
        GroupBox8.Enabled = (CodiceSchedaSlave4 = 652)
        '***Ingresso Allarme A/B termico
        If CodiceSchedaSlave4 = 652 OrElse TipoFrigo <> 2 Then
            Label4_6.Enabled = True : FullCtr7.Enabled = True
        Else
            Label4_6.Enabled = False : FullCtr7.Enabled = False
        End If
        '***Vista Inox Solo Display
        If CodiceSchedaSlave4 = 652 AndAlso TipoVista = 2 Then
            Label230.Enabled = True : CheckBox13.Enabled = True
            Label229.Enabled = True : CheckBox14.Enabled = True
            FullCtr7.Minimum = 0 : FullCtr7.Maximum = 7
        Else
            Label230.Enabled = False : CheckBox13.Enabled = False
            Label229.Enabled = False : CheckBox14.Enabled = False
            FullCtr7.Minimum = 1 : FullCtr7.Maximum = 30
        End If

    End Sub

    ''' <summary>
    ''' This has no Handles clause, so it runs only for controls whose events are attached to it at
    ''' run time.
    ''' </summary>
    Private Sub FullCtr_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        If OnInit Then Exit Sub
        ' getPar looks up the Par whose control is the sender, giving the group and id to write.
        Dim prm As Par = getPar(ListPar, sender)

        writeNumeric(prm.Controllo, prm.Gruppo, prm.IDPar)
    End Sub

    Private Sub CheckBoxAb1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox9.CheckedChanged, CheckBox8.CheckedChanged, CheckBox12.CheckedChanged, CheckBox11.CheckedChanged
        If OnInit Then Exit Sub
        ' sender is typed Object, so .name and .checked are resolved by late binding.
        Select Case sender.name
            Case CheckBox8.Name
                ' Or sets the bit and And Not clears it, leaving the other bits alone; for example
                ' abi1 = 9 with CheckBox8 unchecked becomes 8.
                If sender.checked Then abi1 = abi1 Or 1 Else abi1 = abi1 And (Not 1)
            Case CheckBox11.Name
                If sender.checked Then abi1 = abi1 Or 2 : Label232.Enabled = True : FullCtr82.Enabled = True : Label231.Enabled = True : FullCtr83.Enabled = True Else abi1 = abi1 And (Not 2) : Label232.Enabled = False : FullCtr82.Enabled = False : Label231.Enabled = False : FullCtr83.Enabled = False
            Case CheckBox12.Name
                If sender.checked Then abi1 = abi1 Or 4 Else abi1 = abi1 And (Not 4)
            Case CheckBox9.Name
                If sender.checked Then abi1 = abi1 Or 8 Else abi1 = abi1 And (Not 8)
        End Select
        ' The whole mask is written on every change, not just the changed bit.
        writePar(21, 1, abi1)
    End Sub

    Private Sub CheckBoxAb2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox10.CheckedChanged
        If OnInit Then Exit Sub
        Select Case sender.name
            Case CheckBox10.Name
                If sender.checked Then abi2 = abi2 Or 8 Else abi2 = abi2 And (Not 8)
        End Select
        writePar(21, 2, abi2)
    End Sub

    Private Sub CheckBoxAb3_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox7.CheckedChanged, CheckBox6.CheckedChanged, CheckBox5.CheckedChanged, CheckBox4.CheckedChanged, CheckBox3.CheckedChanged, CheckBox2.CheckedChanged, CheckBox1.CheckedChanged
        If OnInit Then Exit Sub
        Select Case sender.name
            Case CheckBox1.Name
                ' For example, abi3 = 0 with CheckBox3 checked becomes 4, and that value is
                ' written as parameter 216.
                If sender.checked Then abi3 = abi3 Or (2 ^ 0) Else abi3 = abi3 And Not (2 ^ 0)
            Case CheckBox2.Name
                If sender.checked Then abi3 = abi3 Or (2 ^ 1) Else abi3 = abi3 And Not (2 ^ 1)
            Case CheckBox3.Name
                If sender.checked Then abi3 = abi3 Or (2 ^ 2) Else abi3 = abi3 And Not (2 ^ 2)
            Case CheckBox4.Name
                If sender.checked Then abi3 = abi3 Or (2 ^ 3) Else abi3 = abi3 And Not (2 ^ 3)
            Case CheckBox5.Name
                If sender.checked Then abi3 = abi3 Or (2 ^ 4) Else abi3 = abi3 And Not (2 ^ 4)
            Case CheckBox6.Name
                If sender.checked Then abi3 = abi3 Or (2 ^ 5) Else abi3 = abi3 And Not (2 ^ 5)
            Case CheckBox7.Name
                If sender.checked Then abi3 = abi3 Or (2 ^ 6) Else abi3 = abi3 And Not (2 ^ 6)
        End Select
        writePar(21, 216, abi3)
    End Sub

    Private Sub CheckBoxAb4_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox14.CheckedChanged, CheckBox13.CheckedChanged
        If OnInit Then Exit Sub
        Select Case sender.name
            Case CheckBox13.Name
                If sender.checked Then abi4 = abi4 Or 1 Else abi4 = abi4 And (Not 1)
            Case CheckBox14.Name
                If sender.checked Then abi4 = abi4 Or 2 Else abi4 = abi4 And (Not 2)
        End Select
        writePar(21, 215, abi4)
    End Sub

    Private Sub RadioButton_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged, RadioButton2.CheckedChanged, RadioButton1.CheckedChanged
        ' Switching radio buttons raises CheckedChanged on both of them; only the newly checked
        ' one goes on to write.
        If OnInit OrElse sender.checked = False Then Exit Sub
        Select Case sender.name
            Case RadioButton1.Name
                If sender.checked Then TipoFrigo = 0
            Case RadioButton2.Name
                If sender.checked Then TipoFrigo = 1
            Case RadioButton3.Name
                If sender.checked Then TipoFrigo = 2
        End Select
        writePar(21, 0, TipoFrigo)
        ' The enable rules are recomputed at once, because they depend on TipoFrigo.
        EnDisableCtrl()
    End Sub

    Private Sub RadioButtonTV_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton4.CheckedChanged, RadioButton5.CheckedChanged, RadioButton6.CheckedChanged, RadioButton7.CheckedChanged
        If OnInit OrElse sender.checked = False Then Exit Sub
        Select Case sender.name
            Case RadioButton6.Name
                If sender.checked Then TipoVista = 0
            Case RadioButton5.Name
                If sender.checked Then TipoVista = 1
            Case RadioButton4.Name
                If sender.checked Then TipoVista = 2
            Case RadioButton7.Name
                If sender.checked Then TipoVista = 3
        End Select
        writePar(21, 222, TipoVista)
        EnDisableCtrl()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim i As Integer
        ' Counter polling is paused so Timer2 does not read group 21 while the reset writes run.
        Timer2.Enabled = False
        ' Refresh paints the disabled button before the blocking write loop starts.
        Button1.Enabled = False : Button1.Refresh()
        ' This loop makes 70 writes, for parameters 22 to 91 inclusive, each set to zero.
        For i = 22 To 91
            writePar(21, i, 0)
        Next
        writePar(21, 110, 0)
        writePar(21, 111, 0)

        'carico a zero tutti i campi
        OnInit = True
        For Each obj In GroupBox6.Controls
            If TypeOf obj Is FullCtr Then obj.value = 0
        Next
        FullCtr80s.Value = 0 : FullCtr81s.Value = 0
        OnInit = False

        Button1.Enabled = True
        ' Polling resumes only if the counter tab is still selected after the reset.
        If TabControl1.SelectedIndex = 2 Then Timer2.Enabled = True 'else è stato cambiato tab.
    End Sub

    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        ' When offline, polling never starts.
        If offline Then Exit Sub

        If TabControl1.SelectedIndex = 2 Then Timer2.Enabled = True Else Timer2.Enabled = False
    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        If busy Then Exit Sub
        Timer2.Enabled = False
        ' Only group 21 is re-read here, unlike Timer1, which reads both groups.
        If ReadGroup(21, True) Then
            Dim prm As Par
            'carica solo i campi contatori senza aggiornare gli altri
            For Each p As Par In ListPar
                prm = p
                ' A name ending in "s" (such as FullCtr80s) marks a counter control; the others
                ' are left as the user set them.
                If prm.Controllo.Name(prm.Controllo.Name.Length - 1) = "s" Then
                    setNumeric(prm.Controllo, prm.Gruppo, prm.IDPar)
                End If
            Next
            ' If the read fails, Timer2 stays off until the tab is selected again.
            If TabControl1.SelectedIndex = 2 Then Timer2.Enabled = True
        End If
    End Sub

End Class
