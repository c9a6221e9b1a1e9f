' Shows and edits a block of 70 numeric values at addresses 8267 to 8336, each with a label and a
' horizontal scroll bar whose name suffix is the address offset plus one. Timer1 fires once and
' passes each of those addresses to Seriale.Ondat. Address and value pairs come back as text in
' Slabel0 and Slabel1. The text-changed handler copies each value into its label and scroll bar
' while NoWrite is True, so the scroll-bar handler ignores these changes instead of writing them
' back. After 70 such text changes the bars in GroupBox1 are enabled, and from then on moving a
' bar sends its address and new value to WriteControl.
Partial Public Class frmItemNumber3
    Inherits System.Windows.Forms.Form

#Region "Codice generato da Progettazione Windows Form "
#End Region

    ''' <summary>
    ''' Runs whenever either Slabel0 (the address) or Slabel1 (the value) changes, so one incoming
    ''' pair can fire it twice. It reads both texts each time and only acts when the address falls
    ''' in this form's block.
    ''' </summary>
    Private Sub LabelA_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Slabel0.TextChanged, Slabel1.TextChanged
        ' Sender is late-bound here, so Enabled is read at run time from whichever label raised
        ' the event. A disabled label skips the whole handler, and the counter below does not
        ' advance.
        If sender.Enabled = False Then Return
        ' Set before any scroll bar is touched. Assigning a different Value raises ValueChanged at
        ' once, and without this flag that handler would write the received value straight back
        ' through WriteControl.
        NoWrite = True
        ' Val stops at the first character that isn't part of a number and returns 0 for empty
        ' text. A blank or non-numeric address therefore matches no case, and nothing is updated.
        Dim NAdd As Long = Val(Slabel0.Text)
        Dim NVal As Long = Val(Slabel1.Text)
        Select Case NAdd
            ' Inclusive range of 70 addresses, 8267 through 8336, the same block Timer1_Tick walks
            ' through.
            Case 8267 To 8267 + 69
                ' A value above 254 leaves both the label and the bar unchanged, but the call
                ' still counts toward contatore.
                If NVal <= 254 Then
                    ' Address minus 8267 gives a zero-based offset, and offset n updates the
                    ' controls with suffix n + 1. For example, address 8270 with value 120 gives
                    ' offset 3, so Label2_4 shows "120" and HScrollBar1_4.Value becomes 120.
                    Select Case NAdd - 8267
                        Case 0
                            Label2_1.Text = CStr(NVal)
                            ' Every value up to 254 can reach a scroll bar's Value. A Value
                            ' outside the bar's Minimum to Maximum range raises
                            ' ArgumentOutOfRangeException from Windows Forms.
                            HScrollBar1_1.Value = NVal

                        ' Each case below repeats the same two assignments for the next offset.
                        ' Adding or removing a channel means changing this table, the outer range,
                        ' the ValueChanged Handles list and the count of 70 together.
                        Case 1
                            Label2_2.Text = CStr(NVal)
                            HScrollBar1_2.Value = NVal
                        Case 2
                            Label2_3.Text = CStr(NVal)
                            HScrollBar1_3.Value = NVal
                        Case 3
                            Label2_4.Text = CStr(NVal)
                            HScrollBar1_4.Value = NVal
                        Case 4
                            Label2_5.Text = CStr(NVal)
                            HScrollBar1_5.Value = NVal
                        Case 5
                            Label2_6.Text = CStr(NVal)
                            HScrollBar1_6.Value = NVal
                        Case 6
                            Label2_7.Text = CStr(NVal)
                            HScrollBar1_7.Value = NVal
                        Case 7
                            Label2_8.Text = CStr(NVal)
                            HScrollBar1_8.Value = NVal
                        Case 8
                            Label2_9.Text = CStr(NVal)
                            HScrollBar1_9.Value = NVal
                        Case 9
                            Label2_10.Text = CStr(NVal)
                            HScrollBar1_10.Value = NVal
                        Case 10
                            Label2_11.Text = CStr(NVal)
                            HScrollBar1_11.Value = NVal
                        Case 11
                            Label2_12.Text = CStr(NVal)
                            HScrollBar1_12.Value = NVal
                        Case 12
                            Label2_13.Text = CStr(NVal)
                            HScrollBar1_13.Value = NVal
                        Case 13
                            Label2_14.Text = CStr(NVal)
                            HScrollBar1_14.Value = NVal
                        Case 14
                            Label2_15.Text = CStr(NVal)
                            HScrollBar1_15.Value = NVal
                        Case 15
                            Label2_16.Text = CStr(NVal)
                            HScrollBar1_16.Value = NVal
                        Case 16
                            Label2_17.Text = CStr(NVal)
                            HScrollBar1_17.Value = NVal
                        Case 17
                            Label2_18.Text = CStr(NVal)
                            HScrollBar1_18.Value = NVal
                        Case 18
                            Label2_19.Text = CStr(NVal)
                            HScrollBar1_19.Value = NVal
                        Case 19
                            Label2_20.Text = CStr(NVal)
                            HScrollBar1_20.Value = NVal
                        Case 20
                            Label2_21.Text = CStr(NVal)
                            HScrollBar1_21.Value = NVal
                        Case 21
                            Label2_22.Text = CStr(NVal)
                            HScrollBar1_22.Value = NVal
                        Case 22
                            Label2_23.Text = CStr(NVal)
                            HScrollBar1_23.Value = NVal
                        Case 23
                            Label2_24.Text = CStr(NVal)
                            HScrollBar1_24.Value = NVal
                        Case 24
                            Label2_25.Text = CStr(NVal)
                            HScrollBar1_25.Value = NVal
                        Case 25
                            Label2_26.Text = CStr(NVal)
                            HScrollBar1_26.Value = NVal
                        Case 26
                            Label2_27.Text = CStr(NVal)
                            HScrollBar1_27.Value = NVal
                        Case 27
                            Label2_28.Text = CStr(NVal)
                            HScrollBar1_28.Value = NVal
                        Case 28
                            Label2_29.Text = CStr(NVal)
                            HScrollBar1_29.Value = NVal
                        Case 29
                            Label2_30.Text = CStr(NVal)
                            HScrollBar1_30.Value = NVal
                        Case 30
                            Label2_31.Text = CStr(NVal)
                            HScrollBar1_31.Value = NVal
                        Case 31
                            Label2_32.Text = CStr(NVal)
                            HScrollBar1_32.Value = NVal
                        Case 32
                            Label2_33.Text = CStr(NVal)
                            HScrollBar1_33.Value = NVal
                        Case 33
                            Label2_34.Text = CStr(NVal)
                            HScrollBar1_34.Value = NVal
                        Case 34
                            Label2_35.Text = CStr(NVal)
                            HScrollBar1_35.Value = NVal
                        Case 35
                            Label2_36.Text = CStr(NVal)
                            HScrollBar1_36.Value = NVal
                        Case 36
                            Label2_37.Text = CStr(NVal)
                            HScrollBar1_37.Value = NVal
                        Case 37
                            Label2_38.Text = CStr(NVal)
                            HScrollBar1_38.Value = NVal
                        Case 38
                            Label2_39.Text = CStr(NVal)
                            HScrollBar1_39.Value = NVal
                        Case 39
                            Label2_40.Text = CStr(NVal)
                            HScrollBar1_40.Value = NVal
                        Case 40
                            Label2_41.Text = CStr(NVal)
                            HScrollBar1_41.Value = NVal
                        Case 41
                            Label2_42.Text = CStr(NVal)
                            HScrollBar1_42.Value = NVal
                        Case 42
                            Label2_43.Text = CStr(NVal)
                            HScrollBar1_43.Value = NVal
                        Case 43
                            Label2_44.Text = CStr(NVal)
                            HScrollBar1_44.Value = NVal
                        Case 44
                            Label2_45.Text = CStr(NVal)
                            HScrollBar1_45.Value = NVal
                        Case 45
                            Label2_46.Text = CStr(NVal)
                            HScrollBar1_46.Value = NVal
                        Case 46
                            Label2_47.Text = CStr(NVal)
                            HScrollBar1_47.Value = NVal
                        Case 47
                            Label2_48.Text = CStr(NVal)
                            HScrollBar1_48.Value = NVal
                        Case 48
                            Label2_49.Text = CStr(NVal)
                            HScrollBar1_49.Value = NVal
                        Case 49
                            Label2_50.Text = CStr(NVal)
                            HScrollBar1_50.Value = NVal
                        Case 50
                            Label2_51.Text = CStr(NVal)
                            HScrollBar1_51.Value = NVal
                        Case 51
                            Label2_52.Text = CStr(NVal)
                            HScrollBar1_52.Value = NVal
                        Case 52
                            Label2_53.Text = CStr(NVal)
                            HScrollBar1_53.Value = NVal
                        Case 53
                            Label2_54.Text = CStr(NVal)
                            HScrollBar1_54.Value = NVal
                        Case 54
                            Label2_55.Text = CStr(NVal)
                            HScrollBar1_55.Value = NVal
                        Case 55
                            Label2_56.Text = CStr(NVal)
                            HScrollBar1_56.Value = NVal
                        Case 56
                            Label2_57.Text = CStr(NVal)
                            HScrollBar1_57.Value = NVal
                        Case 57
                            Label2_58.Text = CStr(NVal)
                            HScrollBar1_58.Value = NVal
                        Case 58
                            Label2_59.Text = CStr(NVal)
                            HScrollBar1_59.Value = NVal
                        Case 59
                            Label2_60.Text = CStr(NVal)
                            HScrollBar1_60.Value = NVal
                        Case 60
                            Label2_61.Text = CStr(NVal)
                            HScrollBar1_61.Value = NVal
                        Case 61
                            Label2_62.Text = CStr(NVal)
                            HScrollBar1_62.Value = NVal
                        Case 62
                            Label2_63.Text = CStr(NVal)
                            HScrollBar1_63.Value = NVal
                        Case 63
                            Label2_64.Text = CStr(NVal)
                            HScrollBar1_64.Value = NVal
                        Case 64
                            Label2_65.Text = CStr(NVal)
                            HScrollBar1_65.Value = NVal
                        Case 65
                            Label2_66.Text = CStr(NVal)
                            HScrollBar1_66.Value = NVal
                        Case 66
                            Label2_67.Text = CStr(NVal)
                            HScrollBar1_67.Value = NVal
                        Case 67
                            Label2_68.Text = CStr(NVal)
                            HScrollBar1_68.Value = NVal
                        Case 68
                            Label2_69.Text = CStr(NVal)
                            HScrollBar1_69.Value = NVal
                        Case 69
                            Label2_70.Text = CStr(NVal)
                            ' Offset 69 is address 8336, the last in the block.
                            HScrollBar1_70.Value = NVal
                    End Select
                End If
        End Select
        ' Counted outside the Select, so calls with out-of-range addresses or values above 254
        ' also add to the total.
        contatore = contatore + 1
        ' Tested for equality, so the bars are enabled once, on the 70th counted change. Later
        ' calls pass by this block unless contatore is reset somewhere else.
        If contatore = 70 Then
            For Each ctrl In GroupBox1.Controls
                ' Matches by name, not by type. All 70 bars qualify, and so would any other
                ' control in GroupBox1 whose name contains this text.
                If ctrl.Name.Contains("HScrollBar1") Then
                    ctrl.Enabled = True
                End If
            Next
        End If
        ' Cleared only at the end. Changes to the bars from this point on come from the user and
        ' are written out.
        NoWrite = False
    End Sub


    ''' <summary>
    ''' Starts the reading of the block by passing each of the 70 addresses to Seriale.Ondat.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Dim i As Integer
        ' Turned off before the loop, so one enabling of Timer1 gives exactly one pass over the
        ' addresses.
        Timer1.Enabled = False
        ' Ascending order from 8267 to 8336, the same addresses the text-changed handler maps onto
        ' labels and bars.
        For i = 8267 To 8267 + 69
            Seriale.Ondat(i)
        Next
    End Sub

    ''' <summary>
    ''' One handler serves all 70 bars. It works out which address to write from the name of the bar
    ''' that raised the event.
    ''' </summary>
    Private Sub frmItemNumber3_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
HScrollBar1_70.ValueChanged, HScrollBar1_69.ValueChanged, HScrollBar1_68.ValueChanged, HScrollBar1_67.ValueChanged _
, HScrollBar1_66.ValueChanged, HScrollBar1_65.ValueChanged, HScrollBar1_64.ValueChanged, HScrollBar1_63.ValueChanged _
, HScrollBar1_62.ValueChanged, HScrollBar1_61.ValueChanged, HScrollBar1_60.ValueChanged, HScrollBar1_59.ValueChanged _
, HScrollBar1_58.ValueChanged, HScrollBar1_57.ValueChanged, HScrollBar1_56.ValueChanged, HScrollBar1_55.ValueChanged _
, HScrollBar1_54.ValueChanged, HScrollBar1_53.ValueChanged, HScrollBar1_52.ValueChanged, HScrollBar1_51.ValueChanged _
, HScrollBar1_50.ValueChanged, HScrollBar1_49.ValueChanged, HScrollBar1_48.ValueChanged, HScrollBar1_47.ValueChanged _
, HScrollBar1_46.ValueChanged, HScrollBar1_45.ValueChanged, HScrollBar1_44.ValueChanged, HScrollBar1_43.ValueChanged _
, HScrollBar1_42.ValueChanged, HScrollBar1_41.ValueChanged, HScrollBar1_40.ValueChanged, HScrollBar1_39.ValueChanged _
, HScrollBar1_38.ValueChanged, HScrollBar1_37.ValueChanged, HScrollBar1_36.ValueChanged, HScrollBar1_35.ValueChanged _
, HScrollBar1_34.ValueChanged, HScrollBar1_33.ValueChanged, HScrollBar1_32.ValueChanged, HScrollBar1_31.ValueChanged _
, HScrollBar1_30.ValueChanged, HScrollBar1_29.ValueChanged, HScrollBar1_28.ValueChanged, HScrollBar1_27.ValueChanged _
, HScrollBar1_26.ValueChanged, HScrollBar1_25.ValueChanged, HScrollBar1_24.ValueChanged, HScrollBar1_23.ValueChanged _
, HScrollBar1_22.ValueChanged, HScrollBar1_21.ValueChanged, HScrollBar1_20.ValueChanged, HScrollBar1_19.ValueChanged _
, HScrollBar1_18.ValueChanged, HScrollBar1_17.ValueChanged, HScrollBar1_16.ValueChanged, HScrollBar1_15.ValueChanged _
, HScrollBar1_14.ValueChanged, HScrollBar1_13.ValueChanged, HScrollBar1_12.ValueChanged, HScrollBar1_11.ValueChanged _
, HScrollBar1_10.ValueChanged, HScrollBar1_9.ValueChanged, HScrollBar1_8.ValueChanged, HScrollBar1_7.ValueChanged _
, HScrollBar1_6.ValueChanged, HScrollBar1_5.ValueChanged, HScrollBar1_4.ValueChanged, HScrollBar1_3.ValueChanged _
, HScrollBar1_2.ValueChanged, HScrollBar1_1.ValueChanged
        ' Skips changes made by the text-changed handler, so values just received are not written
        ' back.
        If NoWrite = True Then Return
        Variabili.Nome = sender.Name
        Variabili.Valore = sender.Value
        ' Takes everything after the first underscore in the name. For "HScrollBar1_12", InStr
        ' finds "_" at position 12 and Len is 14, so Mid starts at 13 and takes 2 characters,
        ' giving "12".
        Variabili.Indice = Mid(Variabili.Nome, InStr(Variabili.Nome, "_") + 1, Len(Variabili.Nome) - InStr(Variabili.Nome, "_"))
        ' Reverses the offset mapping of the text-changed handler: suffix 12 gives 8267 + 12 - 1 =
        ' 8278, which that handler maps back to HScrollBar1_12.
        Variabili.NAdd = 8267 + CInt(Variabili.Indice) - 1
        ' The target address comes only from the bar's name, so renaming a bar changes which
        ' address it writes to. The second argument is the same 0 for every bar.
        Call WriteControl(Variabili.NAdd, 0, Variabili.Valore)
    End Sub

End Class
