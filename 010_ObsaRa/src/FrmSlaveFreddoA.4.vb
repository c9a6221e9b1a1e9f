' A settings form that, on its first Timer1 tick, reads parameter groups 20 and 22 and fills its
' controls from them, then writes any value the user changes back to group 20. Numeric controls
' are matched to parameters through the Par entries in ListPar, and flag checkboxes are packed
' into the abi1 to abi4 bit masks. The OnInit flag must be set while controls are filled in code,
' so that the change handlers do not write values back. Timer2 polls group 20 only while the third
' tab is selected and refreshes the controls whose names end in "s".
Imports System.Windows.Forms
Imports ObsaRa.Costanti
Imports ObsaRa.ReadWrite
Imports ObsaRa.Routine

Partial Public Class FrmSlaveFreddoA
    Inherits System.Windows.Forms.Form

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' A tick that arrives while busy is set is skipped and leaves the timer running, so the
        ' read is tried again on a later tick.
        If busy = True Then
            Exit Sub
        End If
        ' The timer turns itself off before reading, so a successful load happens once and the
        ' handlers that follow do not reload it.
        Timer1.Enabled = False
        ' Both groups must read successfully, and AndAlso skips the read of group 22 when group 20
        ' fails. Either failure disables the form's controls.
        If ReadGroup(20, True) AndAlso ReadGroup(22, True) Then
            loadValues()
            ' EnabComp runs after loadValues and its EnDisableCtrl call, and it changes only the
            ' form's direct children.
            EnabComp(True)
            CheckBox9.Enabled = False
            Label4.Enabled = False
            'modifiche Freddo13.9
            If CheckBox11.Checked Then
                Label232.Enabled = True 'set_c inferiore
                FullCtr82.Enabled = True 'set_c inferiore
                Label231.Enabled = True 'set_pb inf
                FullCtr83.Enabled = True 'set_pb inf
            Else
                Label232.Enabled = False 'set_c inferiore
                FullCtr82.Enabled = False 'set_c inferiore
                Label231.Enabled = False 'set_pb inf
                FullCtr83.Enabled = False 'set_pb inf
            End If
        Else
            EnabComp(False)
        End If
        ' OnInit is cleared on both the success and the failure path, so later user edits reach
        ' the write handlers.
        OnInit = False
    End Sub

    Private Sub EnabComp(ByVal flag As Boolean)
        Dim C As Control

        ' Only top-level controls are visited. Controls inside containers follow the Enabled state
        ' of their container.
        For Each C In Me.Controls
            C.Enabled = flag
        Next
    End Sub

    Private Sub loadValues()
        Dim parItem As Par
        ' Each Par entry links a control to a group and parameter ID, so every listed numeric
        ' control is filled the same way.
        For Each parItem In ListPar
            setNumeric(parItem.Controllo, parItem.Gruppo, parItem.IDPar)
        Next

        TipoFrigo = ListVal(20, 0)
        ' All three buttons are cleared first. A TipoFrigo outside 0 to 2 leaves none of them
        ' checked.
        RadioButton1.Checked = False
        RadioButton2.Checked = False
        RadioButton3.Checked = False
        Select Case TipoFrigo
            Case 0
                RadioButton1.Checked = True
            Case 1
                RadioButton2.Checked = True
            Case 2
                RadioButton3.Checked = True
        End Select

        TipoVista = ListVal(20, 222)
        RadioButton4.Checked = False
        RadioButton5.Checked = False
        RadioButton6.Checked = False
        RadioButton7.Checked = False

        ' The order is not the order of the button names. RadioButton6 is 0, 5 is 1, 4 is 2 and 7
        ' is 3, so ListVal(20, 222) = 2 checks RadioButton4.
        Select Case TipoVista
            Case 0
                RadioButton6.Checked = True
            Case 1
                RadioButton5.Checked = True
            Case 2
                RadioButton4.Checked = True
            Case 3
                RadioButton7.Checked = True
        End Select

        ' The low four bits of parameter 1 map to CheckBox8, 11, 12 and 9. For example, abi1 = 5
        ' (&H1 + &H4) checks CheckBox8 and CheckBox12 and unchecks the other two.
        abi1 = ListVal(20, 1)
        If (abi1 And &H1) <> 0 Then
            CheckBox8.Checked = True
        Else
            CheckBox8.Checked = False
        End If
        If (abi1 And &H2) <> 0 Then
            CheckBox11.Checked = True
        Else
            CheckBox11.Checked = False
        End If
        If (abi1 And &H4) <> 0 Then
            CheckBox12.Checked = True
        Else
            CheckBox12.Checked = False
        End If
        If (abi1 And &H8) <> 0 Then
            CheckBox9.Checked = True
        Else
            CheckBox9.Checked = False
        End If

        ' Only bit &H4 of parameter 2 is shown, on CheckBox10. The other bits stay in abi2 and are
        ' written back unchanged.
        abi2 = ListVal(20, 2)
        If (abi2 And &H4) <> 0 Then
            CheckBox10.Checked = True
        Else
            CheckBox10.Checked = False
        End If

        ' Bits &H1 to &H40 of parameter 216 map in order to CheckBox1 through CheckBox7.
        abi3 = ListVal(20, 216)

        If (abi3 And &H1) <> 0 Then
            CheckBox1.Checked = True
        Else
            CheckBox1.Checked = False
        End If

        If (abi3 And &H2) <> 0 Then
            CheckBox2.Checked = True
        Else
            CheckBox2.Checked = False
        End If

        If (abi3 And &H4) <> 0 Then
            CheckBox3.Checked = True
        Else
            CheckBox3.Checked = False
        End If

        If (abi3 And &H8) <> 0 Then
            CheckBox4.Checked = True
        Else
            CheckBox4.Checked = False
        End If

        If (abi3 And &H10) <> 0 Then
            CheckBox5.Checked = True
        Else
            CheckBox5.Checked = False
        End If

        If (abi3 And &H20) <> 0 Then
            CheckBox6.Checked = True
        Else
            CheckBox6.Checked = False
        End If

        If (abi3 And &H40) <> 0 Then
            CheckBox7.Checked = True
        Else
            CheckBox7.Checked = False
        End If

        ' Bits &H1 and &H2 of parameter 215 map to CheckBox13 and CheckBox14.
        abi4 = ListVal(20, 215)
        If (abi4 And &H1) <> 0 Then
            CheckBox13.Checked = True
        Else
            CheckBox13.Checked = False
        End If

        If (abi4 And &H2) <> 0 Then
            CheckBox14.Checked = True
        Else
            CheckBox14.Checked = False
        End If


        ' EnDisableCtrl runs last because it depends on the TipoFrigo and TipoVista values just
        ' loaded.
        EnDisableCtrl()
    End Sub

    Private Sub EnDisableCtrl()
        ' The controls for TipoFrigo 2, including GroupBox4, are enabled only for that type.
        If TipoFrigo = 2 Then
            Label4_3.Enabled = True
            FullCtr4.Enabled = True
            Label4_4.Enabled = True
            FullCtr5.Enabled = True
            Label5.Enabled = True
            CheckBox10.Enabled = True
            GroupBox4.Enabled = True
        Else
            Label4_3.Enabled = False
            FullCtr4.Enabled = False
            Label4_4.Enabled = False
            FullCtr5.Enabled = False
            Label5.Enabled = False
            CheckBox10.Enabled = False
            GroupBox4.Enabled = False
        End If
        ' When offline, the rules that depend on CodiceSchedaSlave3 are skipped, and FullCtr7
        ' keeps its current range.
        If offline Then
            Exit Sub
        End If

        'modifiche Freddo13 6
        If CodiceSchedaSlave3 = 652 Then
            Label4_1.Enabled = False
            FullCtr2.Enabled = False
        End If

        If CodiceSchedaSlave3 <> 652 Then
            Label228.Enabled = False
            FullCtr81.Enabled = False
        End If


        'modifiche Freddo13.8
        If CodiceSchedaSlave3 = 652 Then
            GroupBox8.Enabled = True
        Else
            GroupBox8.Enabled = False
        End If

        'modifiche Freddo13.9
        If CodiceSchedaSlave3 = 652 OrElse TipoFrigo <> 2 Then
            Label4_6.Enabled = True
            FullCtr7.Enabled = True
        Else
            Label4_6.Enabled = False
            FullCtr7.Enabled = False
        End If

        ' The range of FullCtr7 depends on the view. It is 0 to 7 for board 652 with TipoVista 2,
        ' and 1 to 30 in every other case.
        If CodiceSchedaSlave3 = 652 AndAlso TipoVista = 2 Then
            Label230.Enabled = True
            CheckBox13.Enabled = True
            Label229.Enabled = True
            CheckBox14.Enabled = True
            FullCtr7.Minimum = 0
            FullCtr7.Maximum = 7
        Else
            Label230.Enabled = False
            CheckBox13.Enabled = False
            Label229.Enabled = False
            CheckBox14.Enabled = False
            FullCtr7.Minimum = 1
            FullCtr7.Maximum = 30
        End If

    End Sub

    Private Sub FullCtr_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Changes made in code while OnInit is set are ignored. Only user edits are written back.
        If OnInit Then Return
        ' getPar finds the Par entry for the control that raised the event, and that entry
        ' supplies the group and parameter ID to write.
        Dim parItem As Par = getPar(ListPar, sender)
        writeNumeric(parItem.Controllo, parItem.Gruppo, parItem.IDPar)
    End Sub

    Private Sub CheckBoxAb1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox8.CheckedChanged, _
        CheckBox11.CheckedChanged, CheckBox12.CheckedChanged, CheckBox9.CheckedChanged

        If OnInit Then Return
        ' One handler serves four checkboxes. The sender's name selects which bit of abi1 to
        ' change.
        Dim nome = sender.name

        If nome = CheckBox8.Name Then
            If sender.checked Then
                abi1 = abi1 Or &H1
            Else
                ' Each clear mask is the inverse of its bit within one byte. For example, abi1 =
                ' &H0B with CheckBox8 cleared becomes &H0A.
                abi1 = abi1 And &HFE
            End If
        ElseIf nome = CheckBox11.Name Then
            If sender.checked Then
                abi1 = abi1 Or &H2
                'modifiche Freddo13.9
                Label232.Enabled = True 'set_c inferiore
                FullCtr82.Enabled = True 'set_c inferiore
                Label231.Enabled = True 'set_pb inf
                FullCtr83.Enabled = True 'set_pb inf

            Else
                abi1 = abi1 And &HFD
                'modifiche Freddo13.9
                Label232.Enabled = False 'set_c inferiore
                FullCtr82.Enabled = False 'set_c inferiore
                Label231.Enabled = False 'set_pb inf
                FullCtr83.Enabled = False 'set_pb inf

            End If
        ElseIf nome = CheckBox12.Name Then
            If sender.checked Then
                abi1 = abi1 Or &H4
            Else
                abi1 = abi1 And &HFB
            End If
        ElseIf nome = CheckBox9.Name Then
            If sender.checked Then
                abi1 = abi1 Or &H8
            Else
                abi1 = abi1 And &HF7
            End If
        End If
        ' The whole abi1 byte is written back, so the bits of the other checkboxes are sent again
        ' with their current values.
        writePar(20, 1, abi1)
    End Sub

    Private Sub CheckBoxAb2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox10.CheckedChanged
        If OnInit Then Return
        Dim nome = sender.name

        If nome = CheckBox10.Name Then
            If sender.checked Then
                abi2 = abi2 Or &H4
            Else
                abi2 = abi2 And &HFB
            End If
        End If
        ' Only bit &H4 changes here. The rest of abi2 is written back as it was loaded.
        writePar(20, 2, abi2)
    End Sub

    Private Sub CheckBoxAb3_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged, _
            CheckBox2.CheckedChanged, CheckBox3.CheckedChanged, CheckBox4.CheckedChanged, CheckBox5.CheckedChanged, CheckBox6.CheckedChanged, _
            CheckBox7.CheckedChanged
        If OnInit Then Return
        Dim nome = sender.name


        If nome = CheckBox1.Name Then
            If sender.checked Then
                abi3 = abi3 Or &H1
            Else
                abi3 = abi3 And &HFE
            End If
        ElseIf nome = CheckBox2.Name Then
            If sender.checked Then
                abi3 = abi3 Or &H2
            Else
                abi3 = abi3 And &HFD
            End If
        ElseIf nome = CheckBox3.Name Then
            If sender.checked Then
                abi3 = abi3 Or &H4
            Else
                abi3 = abi3 And &HFB
            End If
        ElseIf nome = CheckBox4.Name Then
            If sender.checked Then
                abi3 = abi3 Or &H8
            Else
                abi3 = abi3 And &HF7
            End If
        ElseIf nome = CheckBox5.Name Then
            If sender.checked Then
                abi3 = abi3 Or &H10
            Else
                abi3 = abi3 And &HEF
            End If
        ElseIf nome = CheckBox6.Name Then
            If sender.checked Then
                abi3 = abi3 Or &H20
            Else
                abi3 = abi3 And &HDF
            End If
        ElseIf nome = CheckBox7.Name Then
            If sender.checked Then
                abi3 = abi3 Or &H40
            Else
                abi3 = abi3 And &HBF
            End If
        End If

        ' The full abi3 mask goes back to parameter 216 after a single bit changes.
        writePar(20, 216, abi3)
    End Sub



    Private Sub CheckBoxAb4_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
            Handles CheckBox13.CheckedChanged, CheckBox14.CheckedChanged
        If OnInit Then Return
        Dim nome = sender.name

        If nome = CheckBox13.Name Then
            If sender.checked Then
                abi4 = abi4 Or &H1
            Else
                abi4 = abi4 And &HFE
            End If
        ElseIf nome = CheckBox14.Name Then
            If sender.checked Then
                abi4 = abi4 Or &H2
            Else
                abi4 = abi4 And &HFD
            End If
        End If

        ' The full abi4 mask goes back to parameter 215.
        writePar(20, 215, abi4)
    End Sub

    Private Sub RadioButtonTF_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles RadioButton1.CheckedChanged, RadioButton2.CheckedChanged, RadioButton3.CheckedChanged

        If OnInit Then Return
        ' Changing the selection raises CheckedChanged on both the old and the new button. Only
        ' the newly checked button writes.
        If sender.checked = False Then Exit Sub
        Dim nome = sender.name


        If nome = RadioButton1.Name Then
            If sender.checked Then
                TipoFrigo = 0
            End If
        ElseIf nome = RadioButton2.Name Then
            If sender.checked Then
                TipoFrigo = 1
            End If
        ElseIf nome = RadioButton3.Name Then
            If sender.checked Then
                TipoFrigo = 2
            End If
        End If
        ' The new type is written to parameter 0, and the dependent enable rules are recomputed at
        ' once.
        writePar(20, 0, TipoFrigo)
        EnDisableCtrl()
    End Sub

    Private Sub RadioButtonTV_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles RadioButton4.CheckedChanged, RadioButton5.CheckedChanged, RadioButton6.CheckedChanged, RadioButton7.CheckedChanged

        If OnInit Then Return
        If sender.checked = False Then Exit Sub

        Dim nome = sender.name

        If nome = RadioButton6.Name Then
            If sender.checked Then
                TipoVista = 0
            End If
        ElseIf nome = RadioButton5.Name Then
            If sender.checked Then
                TipoVista = 1
            End If
        ElseIf nome = RadioButton4.Name Then
            If sender.checked Then
                TipoVista = 2
            End If
        ElseIf nome = RadioButton7.Name Then
            If sender.checked Then
                TipoVista = 3
            End If
        End If

        ' The view is written to parameter 222. EnDisableCtrl then resets which controls are
        ' enabled and the range of FullCtr7.
        writePar(20, 222, TipoVista)
        EnDisableCtrl()
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Polling is stopped so that Timer2 does not read group 20 while the reset writes are
        ' running.
        Timer2.Enabled = False

        Button1.Enabled = False
        ' Refresh repaints the disabled button at once, because the writes that follow block the
        ' UI thread.
        Button1.Refresh()
        ' Parameters 22 to 91 (70 writes), followed by 110 and 111, are set to zero.
        For idPar As Integer = 22 To 91
            writePar(20, idPar, 0)
        Next
        writePar(20, 110, 0)
        writePar(20, 111, 0)
        ' OnInit is set while the displayed controls are zeroed, so their ValueChanged handlers do
        ' not write each value a second time.
        OnInit = True
        For Each obj In GroupBox6.Controls
            If TypeOf obj Is FullCtr Then
                obj.value = 0
            End If
        Next

        FullCtr80s.Value = 0
        FullCtr81s.Value = 0

        OnInit = False
        Button1.Enabled = True

        ' Polling resumes only when Connect is true and the third tab is still selected.
        If Connect AndAlso TabControl1.SelectedIndex = 2 Then Timer2.Enabled = True
    End Sub

    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        If offline Then
            Exit Sub
        End If
        ' Polling runs only on the third tab, and not at all when offline.
        If TabControl1.SelectedIndex = 2 Then
            Timer2.Enabled = True
        Else
            Timer2.Enabled = False
        End If
    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        If busy = True Then
            Exit Sub
        End If
        ' The timer is paused during the read so that ticks do not overlap.
        Timer2.Enabled = False
        If ReadGroup(20, True) Then
            Dim parItem As Par
            For Each parItem In ListPar
                ' Only controls whose names end in "s" are refreshed, so editable settings on
                ' other tabs are not overwritten while polling.
                If parItem.Controllo.Name(parItem.Controllo.Name.Length - 1) = "s" Then
                    setNumeric(parItem.Controllo, parItem.Gruppo, parItem.IDPar)
                End If
            Next
            ' The timer is re-enabled only after a successful read on the third tab. A failed read
            ' stops polling until the tab is selected again.
            If TabControl1.SelectedIndex = 2 Then
                Timer2.Enabled = True
            End If
        End If
    End Sub
End Class
