' Keeps 70 horizontal scroll bars and their labels in step with the 70 consecutive addresses from
' 8367, where bar N maps to address 8367 + N - 1. Timer1 requests each address once through
' Seriale.Ondat. Each change to Slabel0 (address) or Slabel1 (value) is read as a pair, shown on
' the matching label as tenths and copied into the matching bar. The bars in GroupBox1 are enabled
' once 70 updates have been counted. Moving a bar sends its value through WriteControl, and the
' shared NoWrite flag stops this form's own updates from being sent back.
Partial Public Class frmExtratempi2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs when either label's text changes, so a pair written one label at a time triggers two
    ''' runs, and each run that passes the checks below is counted. An address outside 8367 to 8436
    ''' or a value above 7 leaves the display and the counter untouched.
    ''' </summary>
    Private Sub LabelA_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Slabel0.TextChanged, Slabel1.TextChanged
        Dim Ande As Long
        Dim Valo As Long
        ' Late-bound read of the sending label's Enabled property; while that label is disabled
        ' its text changes are ignored entirely, including the counter and the re-enable step, and
        ' NoWrite is left as it was.
        If sender.Enabled = False Then Exit Sub
        ' Raised before any bar is moved, because setting a bar's Value below raises its
        ' ValueChanged handler, which checks this flag and so does not send the received value
        ' straight back through WriteControl.
        NoWrite = True
        ' Val reads the leading number of the text, so empty or non-numeric text gives 0, which
        ' falls outside the address range and changes nothing.
        Ande = Val(Slabel0.Text)
        Valo = Val(Slabel1.Text)
        ' Only the 70 addresses 8367 to 8436 are handled; both ends of the Case range are
        ' included.
        Select Case Ande
            Case 8367 To 8436
                ' Values above 7 are dropped without touching the display or the counter.
                If Valo <= 7 Then
                    ' The offset from 8367 picks the control pair, offset K updating Label2_(K+1)
                    ' and HScrollBar1_(K+1). Example: address 8370 with value 5 gives offset 3, so
                    ' Label2_4 shows 0.5 (with the current culture's decimal separator) and
                    ' HScrollBar1_4 is set to 5.
                    Select Case Ande - 8367
                        Case 0
                            ' The label shows the raw value in tenths, so value 7 is displayed as
                            ' 0.7 and value 0 as 0.0, while the bar keeps the raw value.
                            Label2_1.Text = Format(Valo / 10, "0.0")
                            HScrollBar1_1.Value = Valo
                        Case 1
                            Label2_2.Text = Format(Valo / 10, "0.0")
                            HScrollBar1_2.Value = Valo
                        Case 2
                            Label2_3.Text = Format(Valo / 10, "0.0")
                            HScrollBar1_3.Value = Valo
                        Case 3
                            Label2_4.Text = Format(Valo / 10, "0.0")
                            HScrollBar1_4.Value = Valo
                        Case 4
                            Label2_5.Text = Format(Valo / 10, "0.0")
                            HScrollBar1_5.Value = Valo
                        Case 5
                            Label2_6.Text = Format(Valo / 10, "0.0")
                            HScrollBar1_6.Value = Valo
                        Case 6
                            Label2_7.Text = Format(Valo / 10, "0.0")
                            HScrollBar1_7.Value = Valo
                        Case 7
                            Label2_8.Text = Format(Valo / 10, "0.0")
                            HScrollBar1_8.Value = Valo
                        Case 8
                            Label2_9.Text = Format(Valo / 10, "0.0")
                            HScrollBar1_9.Value = Valo
                        Case 9
                            Label2_10.Text = Format(Valo / 10, "0.0")
                            HScrollBar1_10.Value = Valo
                        Case 10
                            Label2_11.Text = Format(Valo / 10, "0.0")
                            HScrollBar1_11.Value = Valo
                        Case 11
                            Label2_12.Text = Format(Valo / 10, "0.0")
                            HScrollBar1_12.Value = Valo
                        Case 12
                            Label2_13.Text = Format(Valo / 10, "0.0")
                            HScrollBar1_13.Value = Valo
                        Case 13
                            Label2_14.Text = Format(Valo / 10, "0.0")
                            HScrollBar1_14.Value = Valo
                        Case 14
                            Label2_15.Text = Format(Valo / 10, "0.0")
                            HScrollBar1_15.Value = Valo
                        Case 15
                            Label2_16.Text = Format(Valo / 10, "0.0")
                            HScrollBar1_16.Value = Valo
                        Case 16
                            Label2_17.Text = Format(Valo / 10, "0.0")
                            HScrollBar1_17.Value = Valo
                        Case 17
                            Label2_18.Text = Format(Valo / 10, "0.0")
                            HScrollBar1_18.Value = Valo
                        Case 18
                            Label2_19.Text = Format(Valo / 10, "0.0")
                            HScrollBar1_19.Value = Valo
                        Case 19
                            Label2_20.Text = Format(Valo / 10, "0.0")
                            HScrollBar1_20.Value = Valo
                        Case 20
                            Label2_21.Text = Format(Valo / 10, "0.0")
                            HScrollBar1_21.Value = Valo
                        Case 21
                            Label2_22.Text = Format(Valo / 10, "0.0")
                            HScrollBar1_22.Value = Valo
                        Case 22
                            Label2_23.Text = Format(Valo / 10, "0.0")
                            HScrollBar1_23.Value = Valo
                        Case 23
                            Label2_24.Text = Format(Valo / 10, "0.0")
                            HScrollBar1_24.Value = Valo
                        Case 24
                            Label2_25.Text = Format(Valo / 10, "0.0")
                            HScrollBar1_25.Value = Valo
                        Case 25
                            Label2_26.Text = Format(Valo / 10, "0.0")
                            HScrollBar1_26.Value = Valo
                        Case 26
                            Label2_27.Text = Format(Valo / 10, "0.0")
                            HScrollBar1_27.Value = Valo
                        Case 27
                            Label2_28.Text = Format(Valo / 10, "0.0")
                            HScrollBar1_28.Value = Valo
                        Case 28
                            Label2_29.Text = Format(Valo / 10, "0.0")
                            HScrollBar1_29.Value = Valo
                        Case 29
                            Label2_30.Text = Format(Valo / 10, "0.0")
                            HScrollBar1_30.Value = Valo
                        Case 30
                            Label2_31.Text = Format(Valo / 10, "0.0")
                            HScrollBar1_31.Value = Valo
                        Case 31
                            Label2_32.Text = Format(Valo / 10, "0.0")
                            HScrollBar1_32.Value = Valo
                        Case 32
                            Label2_33.Text = Format(Valo / 10, "0.0")
                            HScrollBar1_33.Value = Valo
                        Case 33
                            Label2_34.Text = Format(Valo / 10, "0.0")
                            HScrollBar1_34.Value = Valo
                        Case 34
                            Label2_35.Text = Format(Valo / 10, "0.0")
                            HScrollBar1_35.Value = Valo
                        Case 35
                            Label2_36.Text = Format(Valo / 10, "0.0")
                            HScrollBar1_36.Value = Valo
                        Case 36
                            Label2_37.Text = Format(Valo / 10, "0.0")
                            HScrollBar1_37.Value = Valo
                        Case 37
                            Label2_38.Text = Format(Valo / 10, "0.0")
                            HScrollBar1_38.Value = Valo
                        Case 38
                            Label2_39.Text = Format(Valo / 10, "0.0")
                            HScrollBar1_39.Value = Valo
                        Case 39
                            Label2_40.Text = Format(Valo / 10, "0.0")
                            HScrollBar1_40.Value = Valo
                        Case 40
                            Label2_41.Text = Format(Valo / 10, "0.0")
                            HScrollBar1_41.Value = Valo
                        Case 41
                            Label2_42.Text = Format(Valo / 10, "0.0")
                            HScrollBar1_42.Value = Valo
                        Case 42
                            Label2_43.Text = Format(Valo / 10, "0.0")
                            HScrollBar1_43.Value = Valo
                        Case 43
                            Label2_44.Text = Format(Valo / 10, "0.0")
                            HScrollBar1_44.Value = Valo
                        Case 44
                            Label2_45.Text = Format(Valo / 10, "0.0")
                            HScrollBar1_45.Value = Valo
                        Case 45
                            Label2_46.Text = Format(Valo / 10, "0.0")
                            HScrollBar1_46.Value = Valo
                        Case 46
                            Label2_47.Text = Format(Valo / 10, "0.0")
                            HScrollBar1_47.Value = Valo
                        Case 47
                            Label2_48.Text = Format(Valo / 10, "0.0")
                            HScrollBar1_48.Value = Valo
                        Case 48
                            Label2_49.Text = Format(Valo / 10, "0.0")
                            HScrollBar1_49.Value = Valo
                        Case 49
                            Label2_50.Text = Format(Valo / 10, "0.0")
                            HScrollBar1_50.Value = Valo
                        Case 50
                            Label2_51.Text = Format(Valo / 10, "0.0")
                            HScrollBar1_51.Value = Valo
                        Case 51
                            Label2_52.Text = Format(Valo / 10, "0.0")
                            HScrollBar1_52.Value = Valo
                        Case 52
                            Label2_53.Text = Format(Valo / 10, "0.0")
                            HScrollBar1_53.Value = Valo
                        Case 53
                            Label2_54.Text = Format(Valo / 10, "0.0")
                            HScrollBar1_54.Value = Valo
                        Case 54
                            Label2_55.Text = Format(Valo / 10, "0.0")
                            HScrollBar1_55.Value = Valo
                        Case 55
                            Label2_56.Text = Format(Valo / 10, "0.0")
                            HScrollBar1_56.Value = Valo
                        Case 56
                            Label2_57.Text = Format(Valo / 10, "0.0")
                            HScrollBar1_57.Value = Valo
                        Case 57
                            Label2_58.Text = Format(Valo / 10, "0.0")
                            HScrollBar1_58.Value = Valo
                        Case 58
                            Label2_59.Text = Format(Valo / 10, "0.0")
                            HScrollBar1_59.Value = Valo
                        Case 59
                            Label2_60.Text = Format(Valo / 10, "0.0")
                            HScrollBar1_60.Value = Valo
                        Case 60
                            Label2_61.Text = Format(Valo / 10, "0.0")
                            HScrollBar1_61.Value = Valo
                        Case 61
                            Label2_62.Text = Format(Valo / 10, "0.0")
                            HScrollBar1_62.Value = Valo
                        Case 62
                            Label2_63.Text = Format(Valo / 10, "0.0")
                            HScrollBar1_63.Value = Valo
                        Case 63
                            Label2_64.Text = Format(Valo / 10, "0.0")
                            HScrollBar1_64.Value = Valo
                        Case 64
                            Label2_65.Text = Format(Valo / 10, "0.0")
                            HScrollBar1_65.Value = Valo
                        Case 65
                            Label2_66.Text = Format(Valo / 10, "0.0")
                            HScrollBar1_66.Value = Valo
                        Case 66
                            Label2_67.Text = Format(Valo / 10, "0.0")
                            HScrollBar1_67.Value = Valo
                        Case 67
                            Label2_68.Text = Format(Valo / 10, "0.0")
                            HScrollBar1_68.Value = Valo
                        Case 68
                            Label2_69.Text = Format(Valo / 10, "0.0")
                            HScrollBar1_69.Value = Valo
                        Case 69
                            Label2_70.Text = Format(Valo / 10, "0.0")
                            HScrollBar1_70.Value = Valo
                    End Select
                    ' Counts accepted updates, not distinct addresses, so a repeated reply for the
                    ' same address also advances the count.
                    contatore = contatore + 1
                End If
        End Select
        ' Equality test, so this block runs only on a pass where the count is exactly 70.
        If contatore = 70 Then
            ' Matches by name, so every control in GroupBox1 whose name contains HScrollBar1 is
            ' enabled; controls outside GroupBox1 are not touched.
            For Each ctrl In GroupBox1.Controls
                If ctrl.Name.Contains("HScrollBar1") Then
                    ctrl.Enabled = True
                End If
            Next
        End If
        ' Cleared only at the end, after each bar change made above has already raised its
        ' ValueChanged event, so those events all saw the flag set.
        NoWrite = False
    End Sub
    ''' <summary>
    ''' Sends one request per address, 8367 through 8436 in order, each through Seriale.Ondat.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Dim CanAddr As Integer
        ' Stopped first so that each time the timer is enabled it fires once and the 70 requests
        ' are not repeated on every interval.
        Timer1.Enabled = False
        ' CanAddr 0 to 69 covers all 70 addresses, matching bars 1 to 70.
        For CanAddr = 0 To 69
            Call Seriale.Ondat(8367 + CanAddr)
        Next
    End Sub
    ''' <summary>
    ''' Handles all 70 bars; each bar is identified from its own name rather than from a lookup
    ''' table, so a bar's address depends on the number after the underscore in its name.
    ''' </summary>
    Private Sub frmExtratempi2_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles HScrollBar1_70.ValueChanged, HScrollBar1_69.ValueChanged, HScrollBar1_68.ValueChanged, HScrollBar1_67.ValueChanged, HScrollBar1_66.ValueChanged, HScrollBar1_65.ValueChanged, HScrollBar1_64.ValueChanged, HScrollBar1_63.ValueChanged, HScrollBar1_62.ValueChanged, HScrollBar1_61.ValueChanged, HScrollBar1_60.ValueChanged, HScrollBar1_59.ValueChanged, HScrollBar1_58.ValueChanged, HScrollBar1_57.ValueChanged, HScrollBar1_56.ValueChanged, HScrollBar1_55.ValueChanged, HScrollBar1_54.ValueChanged, HScrollBar1_53.ValueChanged, HScrollBar1_52.ValueChanged, HScrollBar1_51.ValueChanged, HScrollBar1_50.ValueChanged, HScrollBar1_49.ValueChanged, HScrollBar1_48.ValueChanged, HScrollBar1_47.ValueChanged, HScrollBar1_46.ValueChanged, HScrollBar1_45.ValueChanged, HScrollBar1_44.ValueChanged, HScrollBar1_43.ValueChanged, HScrollBar1_42.ValueChanged, HScrollBar1_41.ValueChanged, HScrollBar1_40.ValueChanged, HScrollBar1_39.ValueChanged, HScrollBar1_38.ValueChanged, HScrollBar1_37.ValueChanged, HScrollBar1_36.ValueChanged, HScrollBar1_35.ValueChanged, HScrollBar1_34.ValueChanged, HScrollBar1_33.ValueChanged, HScrollBar1_32.ValueChanged, HScrollBar1_31.ValueChanged, HScrollBar1_30.ValueChanged, HScrollBar1_29.ValueChanged, HScrollBar1_28.ValueChanged, HScrollBar1_27.ValueChanged, HScrollBar1_26.ValueChanged, HScrollBar1_25.ValueChanged, HScrollBar1_24.ValueChanged, HScrollBar1_23.ValueChanged, HScrollBar1_22.ValueChanged, HScrollBar1_21.ValueChanged, HScrollBar1_20.ValueChanged, HScrollBar1_19.ValueChanged, HScrollBar1_18.ValueChanged, HScrollBar1_17.ValueChanged, HScrollBar1_16.ValueChanged, HScrollBar1_15.ValueChanged, HScrollBar1_14.ValueChanged, HScrollBar1_13.ValueChanged, HScrollBar1_12.ValueChanged, HScrollBar1_11.ValueChanged, HScrollBar1_10.ValueChanged, HScrollBar1_9.ValueChanged, HScrollBar1_8.ValueChanged, HScrollBar1_7.ValueChanged, HScrollBar1_6.ValueChanged, HScrollBar1_5.ValueChanged, HScrollBar1_4.ValueChanged, HScrollBar1_3.ValueChanged, HScrollBar1_2.ValueChanged, HScrollBar1_1.ValueChanged
        ' Skips writing while LabelA_TextChanged is updating bars from received values, so only
        ' bar changes made outside that handler are sent.
        If NoWrite = False Then
            Nome = sender.Name
            Valore = sender.Value
            ' Takes the text after the first underscore as the bar number. Example:
            ' "HScrollBar1_12" has its underscore at position 12 of 14 characters, so Mid starts
            ' at 13 with length 2 and yields "12".
            Indice = Mid(Nome, InStr(Nome, "_") + 1, Len(Nome) - InStr(Nome, "_"))
            ' Inverse of the mapping in LabelA_TextChanged: bar 12 gives 8367 + 12 - 1 = 8378,
            ' whose offset 11 points back to Label2_12 and HScrollBar1_12.
            NAdd = 8367 + CInt(Indice) - 1
            ' Sends the raw bar value, not the tenths shown on the label, with 0 as the middle
            ' argument on every call from this handler.
            Call WriteControl(NAdd, 0, Valore)
        End If
    End Sub
End Class
