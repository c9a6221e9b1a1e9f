' Keeps 70 settings, at addresses 8467 through 8536, in step with 70 numbered scroll bar and label
' pairs. Timer1_Tick runs once and passes each address to Seriale.Ondat. Address and value pairs
' then arrive as text in Slabel0 and Slabel1, and the TextChanged handler routes each pair to its
' bar and label. The shared NoWrite flag is raised while that handler moves a bar, so the
' ValueChanged handler does not send a value that was just received back through WriteControl.
' Once contatore reaches 70 accepted updates, the bars in GroupBox1 are enabled, and from then on
' moving a bar writes its value to the matching address.
Partial Public Class frmExtratempi3
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fires when either label's text changes, so one handler covers a change to the address or to
    ''' the value. Slabel0 holds the address and Slabel1 holds the value, and both labels are read
    ''' on every call.
    ''' </summary>
    Private Sub LabelA_TextChanged(sender As Object, e As EventArgs) Handles Slabel0.TextChanged, Slabel1.TextChanged

        ' If the label that raised the event is disabled, the handler leaves at once: no control
        ' changes, the counter stays the same and NoWrite keeps its value.
        If sender.Enabled = False Then Exit Sub

        ' Setting a bar's Value below raises its ValueChanged event. With NoWrite set, that
        ' handler exits early, so a value coming in is shown but not written back.
        NoWrite = True

        ' Val returns 0 for empty or non-numeric text, so an unreadable address falls outside the
        ' handled range and changes nothing.
        Dim Add As Long = Val(Slabel0.Text)
        ' The value is kept raw here. It is scaled only for display, and the bar gets the unscaled
        ' number.
        Dim Vl As Long = Val(Slabel1.Text)

        ' Only addresses 8467 to 8536 are handled; any other address skips the update and the
        ' counter.
        Select Case Add
            Case 8467 To 8536
                ' Values above 7 are ignored for an address in range, so the label, the bar and
                ' contatore all stay as they were.
                If Vl <= 7 Then
                    ' Each address maps to the control pair numbered address minus 8466, so 8467
                    ' goes to Label2_1 and HScrollBar1_1, and 8536 goes to Label2_70 and
                    ' HScrollBar1_70.
                    Select Case Add
                        Case 8467
                            ' The label shows a tenth of the raw value with one decimal place. For
                            ' example, address 8470 with value 5 sets Label2_4 to 0.5 (using the
                            ' current culture's decimal sign) and HScrollBar1_4.Value to 5.
                            Label2_1.Text = Format(Vl / 10, "0.0")
                            HScrollBar1_1.Value = Vl
                        Case 8468
                            Label2_2.Text = Format(Vl / 10, "0.0")
                            HScrollBar1_2.Value = Vl
                        Case 8469
                            Label2_3.Text = Format(Vl / 10, "0.0")
                            HScrollBar1_3.Value = Vl
                        Case 8470
                            Label2_4.Text = Format(Vl / 10, "0.0")
                            HScrollBar1_4.Value = Vl
                        Case 8471
                            Label2_5.Text = Format(Vl / 10, "0.0")
                            HScrollBar1_5.Value = Vl
                        Case 8472
                            Label2_6.Text = Format(Vl / 10, "0.0")
                            HScrollBar1_6.Value = Vl
                        Case 8473
                            Label2_7.Text = Format(Vl / 10, "0.0")
                            HScrollBar1_7.Value = Vl
                        Case 8474
                            Label2_8.Text = Format(Vl / 10, "0.0")
                            HScrollBar1_8.Value = Vl
                        Case 8475
                            Label2_9.Text = Format(Vl / 10, "0.0")
                            HScrollBar1_9.Value = Vl
                        Case 8476
                            Label2_10.Text = Format(Vl / 10, "0.0")
                            HScrollBar1_10.Value = Vl
                        Case 8477
                            Label2_11.Text = Format(Vl / 10, "0.0")
                            HScrollBar1_11.Value = Vl
                        Case 8478
                            Label2_12.Text = Format(Vl / 10, "0.0")
                            HScrollBar1_12.Value = Vl
                        Case 8479
                            Label2_13.Text = Format(Vl / 10, "0.0")
                            HScrollBar1_13.Value = Vl
                        Case 8480
                            Label2_14.Text = Format(Vl / 10, "0.0")
                            HScrollBar1_14.Value = Vl
                        Case 8481
                            Label2_15.Text = Format(Vl / 10, "0.0")
                            HScrollBar1_15.Value = Vl
                        Case 8482
                            Label2_16.Text = Format(Vl / 10, "0.0")
                            HScrollBar1_16.Value = Vl
                        Case 8483
                            Label2_17.Text = Format(Vl / 10, "0.0")
                            HScrollBar1_17.Value = Vl
                        Case 8484
                            Label2_18.Text = Format(Vl / 10, "0.0")
                            HScrollBar1_18.Value = Vl
                        Case 8485
                            Label2_19.Text = Format(Vl / 10, "0.0")
                            HScrollBar1_19.Value = Vl
                        Case 8486
                            Label2_20.Text = Format(Vl / 10, "0.0")
                            HScrollBar1_20.Value = Vl
                        Case 8487
                            Label2_21.Text = Format(Vl / 10, "0.0")
                            HScrollBar1_21.Value = Vl
                        Case 8488
                            Label2_22.Text = Format(Vl / 10, "0.0")
                            HScrollBar1_22.Value = Vl
                        Case 8489
                            Label2_23.Text = Format(Vl / 10, "0.0")
                            HScrollBar1_23.Value = Vl
                        Case 8490
                            Label2_24.Text = Format(Vl / 10, "0.0")
                            HScrollBar1_24.Value = Vl
                        Case 8491
                            Label2_25.Text = Format(Vl / 10, "0.0")
                            HScrollBar1_25.Value = Vl
                        Case 8492
                            Label2_26.Text = Format(Vl / 10, "0.0")
                            HScrollBar1_26.Value = Vl
                        Case 8493
                            Label2_27.Text = Format(Vl / 10, "0.0")
                            HScrollBar1_27.Value = Vl
                        Case 8494
                            Label2_28.Text = Format(Vl / 10, "0.0")
                            HScrollBar1_28.Value = Vl
                        Case 8495
                            Label2_29.Text = Format(Vl / 10, "0.0")
                            HScrollBar1_29.Value = Vl
                        Case 8496
                            Label2_30.Text = Format(Vl / 10, "0.0")
                            HScrollBar1_30.Value = Vl
                        Case 8497
                            Label2_31.Text = Format(Vl / 10, "0.0")
                            HScrollBar1_31.Value = Vl
                        Case 8498
                            Label2_32.Text = Format(Vl / 10, "0.0")
                            HScrollBar1_32.Value = Vl
                        Case 8499
                            Label2_33.Text = Format(Vl / 10, "0.0")
                            HScrollBar1_33.Value = Vl
                        Case 8500
                            Label2_34.Text = Format(Vl / 10, "0.0")
                            HScrollBar1_34.Value = Vl
                        Case 8501
                            Label2_35.Text = Format(Vl / 10, "0.0")
                            HScrollBar1_35.Value = Vl
                        Case 8502
                            Label2_36.Text = Format(Vl / 10, "0.0")
                            HScrollBar1_36.Value = Vl
                        Case 8503
                            Label2_37.Text = Format(Vl / 10, "0.0")
                            HScrollBar1_37.Value = Vl
                        Case 8504
                            Label2_38.Text = Format(Vl / 10, "0.0")
                            HScrollBar1_38.Value = Vl
                        Case 8505
                            Label2_39.Text = Format(Vl / 10, "0.0")
                            HScrollBar1_39.Value = Vl
                        Case 8506
                            Label2_40.Text = Format(Vl / 10, "0.0")
                            HScrollBar1_40.Value = Vl
                        Case 8507
                            Label2_41.Text = Format(Vl / 10, "0.0")
                            HScrollBar1_41.Value = Vl
                        Case 8508
                            Label2_42.Text = Format(Vl / 10, "0.0")
                            HScrollBar1_42.Value = Vl
                        Case 8509
                            Label2_43.Text = Format(Vl / 10, "0.0")
                            HScrollBar1_43.Value = Vl
                        Case 8510
                            Label2_44.Text = Format(Vl / 10, "0.0")
                            HScrollBar1_44.Value = Vl
                        Case 8511
                            Label2_45.Text = Format(Vl / 10, "0.0")
                            HScrollBar1_45.Value = Vl
                        Case 8512
                            Label2_46.Text = Format(Vl / 10, "0.0")
                            HScrollBar1_46.Value = Vl
                        Case 8513
                            Label2_47.Text = Format(Vl / 10, "0.0")
                            HScrollBar1_47.Value = Vl
                        Case 8514
                            Label2_48.Text = Format(Vl / 10, "0.0")
                            HScrollBar1_48.Value = Vl
                        Case 8515
                            Label2_49.Text = Format(Vl / 10, "0.0")
                            HScrollBar1_49.Value = Vl
                        Case 8516
                            Label2_50.Text = Format(Vl / 10, "0.0")
                            HScrollBar1_50.Value = Vl
                        Case 8517
                            Label2_51.Text = Format(Vl / 10, "0.0")
                            HScrollBar1_51.Value = Vl
                        Case 8518
                            Label2_52.Text = Format(Vl / 10, "0.0")
                            HScrollBar1_52.Value = Vl
                        Case 8519
                            Label2_53.Text = Format(Vl / 10, "0.0")
                            HScrollBar1_53.Value = Vl
                        Case 8520
                            Label2_54.Text = Format(Vl / 10, "0.0")
                            HScrollBar1_54.Value = Vl
                        Case 8521
                            Label2_55.Text = Format(Vl / 10, "0.0")
                            HScrollBar1_55.Value = Vl
                        Case 8522
                            Label2_56.Text = Format(Vl / 10, "0.0")
                            HScrollBar1_56.Value = Vl
                        Case 8523
                            Label2_57.Text = Format(Vl / 10, "0.0")
                            HScrollBar1_57.Value = Vl
                        Case 8524
                            Label2_58.Text = Format(Vl / 10, "0.0")
                            HScrollBar1_58.Value = Vl
                        Case 8525
                            Label2_59.Text = Format(Vl / 10, "0.0")
                            HScrollBar1_59.Value = Vl
                        Case 8526
                            Label2_60.Text = Format(Vl / 10, "0.0")
                            HScrollBar1_60.Value = Vl
                        Case 8527
                            Label2_61.Text = Format(Vl / 10, "0.0")
                            HScrollBar1_61.Value = Vl
                        Case 8528
                            Label2_62.Text = Format(Vl / 10, "0.0")
                            HScrollBar1_62.Value = Vl
                        Case 8529
                            Label2_63.Text = Format(Vl / 10, "0.0")
                            HScrollBar1_63.Value = Vl
                        Case 8530
                            Label2_64.Text = Format(Vl / 10, "0.0")
                            HScrollBar1_64.Value = Vl
                        Case 8531
                            Label2_65.Text = Format(Vl / 10, "0.0")
                            HScrollBar1_65.Value = Vl
                        Case 8532
                            Label2_66.Text = Format(Vl / 10, "0.0")
                            HScrollBar1_66.Value = Vl
                        Case 8533
                            Label2_67.Text = Format(Vl / 10, "0.0")
                            HScrollBar1_67.Value = Vl
                        Case 8534
                            Label2_68.Text = Format(Vl / 10, "0.0")
                            HScrollBar1_68.Value = Vl
                        Case 8535
                            Label2_69.Text = Format(Vl / 10, "0.0")
                            HScrollBar1_69.Value = Vl
                        Case 8536
                            Label2_70.Text = Format(Vl / 10, "0.0")
                            HScrollBar1_70.Value = Vl
                    End Select

                    ' Counts every accepted update, not distinct addresses, so the same address
                    ' arriving twice counts twice.
                    contatore = contatore + 1

                End If
        End Select

        ' The test is for exactly 70, so the enabling loop runs on the update that brings the
        ' count to 70; later updates do not repeat it. Until the count reaches 70, this handler
        ' does not enable any bar.
        If contatore = 70 Then
            ' Controls lists only GroupBox1's direct children. Bars placed in a nested container
            ' are not found, and any direct child whose name contains HScrollBar1 is enabled.
            For Each ctrl In GroupBox1.Controls
                If ctrl.Name.Contains("HScrollBar1") Then
                    ctrl.Enabled = True
                End If
            Next
        End If

        ' Cleared only after every bar change above, so moves made by the user from now on reach
        ' WriteControl again.
        NoWrite = False

    End Sub

    ''' <summary>
    ''' Starts the read of all 70 addresses whose replies feed the TextChanged handler above.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick

        ' Turning the timer off first makes this a single pass, run once per time the timer is
        ' enabled.
        Timer1.Enabled = False

        ' i runs from 0 to 69, so the addresses go from 8467 + 0 = 8467 up to 8467 + 69 = 8536,
        ' the same range the TextChanged handler accepts.
        For i As Integer = 0 To 69
            'read PB add from 8467 to 8536
            Seriale.Ondat(8467 + i)
        Next

    End Sub

    ''' <summary>
    ''' One handler serves all 70 bars. It finds out which bar moved from the number after the
    ''' underscore in the sender's name, so each bar must keep the HScrollBar1_n naming pattern.
    ''' </summary>
    Private Sub frmExtratempi3_ValueChanged(sender As Object, e As EventArgs) Handles HScrollBar1_1.ValueChanged, _
        HScrollBar1_2.ValueChanged, HScrollBar1_3.ValueChanged, HScrollBar1_4.ValueChanged, HScrollBar1_5.ValueChanged, _
        HScrollBar1_6.ValueChanged, HScrollBar1_7.ValueChanged, HScrollBar1_8.ValueChanged, HScrollBar1_9.ValueChanged, _
        HScrollBar1_10.ValueChanged, HScrollBar1_11.ValueChanged, HScrollBar1_12.ValueChanged, HScrollBar1_13.ValueChanged, _
        HScrollBar1_14.ValueChanged, HScrollBar1_15.ValueChanged, HScrollBar1_16.ValueChanged, HScrollBar1_17.ValueChanged, _
        HScrollBar1_18.ValueChanged, HScrollBar1_19.ValueChanged, HScrollBar1_20.ValueChanged, HScrollBar1_21.ValueChanged, _
        HScrollBar1_22.ValueChanged, HScrollBar1_23.ValueChanged, HScrollBar1_24.ValueChanged, HScrollBar1_25.ValueChanged, _
        HScrollBar1_26.ValueChanged, HScrollBar1_27.ValueChanged, HScrollBar1_28.ValueChanged, HScrollBar1_29.ValueChanged, _
        HScrollBar1_30.ValueChanged, HScrollBar1_31.ValueChanged, HScrollBar1_32.ValueChanged, HScrollBar1_33.ValueChanged, _
        HScrollBar1_34.ValueChanged, HScrollBar1_35.ValueChanged, HScrollBar1_36.ValueChanged, HScrollBar1_37.ValueChanged, _
        HScrollBar1_38.ValueChanged, HScrollBar1_39.ValueChanged, HScrollBar1_40.ValueChanged, HScrollBar1_41.ValueChanged, _
        HScrollBar1_42.ValueChanged, HScrollBar1_43.ValueChanged, HScrollBar1_44.ValueChanged, HScrollBar1_45.ValueChanged, _
        HScrollBar1_46.ValueChanged, HScrollBar1_47.ValueChanged, HScrollBar1_48.ValueChanged, HScrollBar1_49.ValueChanged, _
        HScrollBar1_50.ValueChanged, HScrollBar1_51.ValueChanged, HScrollBar1_52.ValueChanged, HScrollBar1_53.ValueChanged, _
        HScrollBar1_54.ValueChanged, HScrollBar1_55.ValueChanged, HScrollBar1_56.ValueChanged, HScrollBar1_57.ValueChanged, _
        HScrollBar1_58.ValueChanged, HScrollBar1_59.ValueChanged, HScrollBar1_60.ValueChanged, HScrollBar1_61.ValueChanged, _
        HScrollBar1_62.ValueChanged, HScrollBar1_63.ValueChanged, HScrollBar1_64.ValueChanged, HScrollBar1_65.ValueChanged, _
        HScrollBar1_66.ValueChanged, HScrollBar1_67.ValueChanged, HScrollBar1_68.ValueChanged, HScrollBar1_69.ValueChanged, _
        HScrollBar1_70.ValueChanged

        ' Skips changes made by the TextChanged handler while it shows received values, so only
        ' user moves after that point are written.
        If NoWrite = True Then Exit Sub

        Nome = sender.Name
        ' The bar's raw value is sent, not the tenth shown in the label.
        Valore = sender.Value
        ' Takes everything after the first underscore. For HScrollBar1_12, InStr gives 12 and Len
        ' gives 14, so Mid starts at character 13 and takes 2 characters, giving "12".
        Indice = Mid(Nome, InStr(Nome, "_") + 1, Len(Nome) - InStr(Nome, "_"))
        ' Reverses the address-to-bar mapping used when values arrive: index 12 gives 8467 + 12 -
        ' 1 = 8478, the same address whose value is shown on HScrollBar1_12.
        NAdd = 8467 + CInt(Indice) - 1
        ' Passes the computed address, a fixed 0 and the bar's value to WriteControl for each move
        ' made outside the NoWrite window.
        WriteControl(NAdd, 0, Valore)

    End Sub

End Class
