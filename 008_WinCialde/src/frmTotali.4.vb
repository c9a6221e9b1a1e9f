' Formats numeric values that arrive as code/value pairs into rows of labels spread over four
' group boxes on a totals form. Each change to Slabel0 or Slabel1 is read as a pair: a code that
' picks a target label, and a raw integer. EditPunto divides that integer by 10 raised to the
' shared decimal count RPUNTO before it is shown. Code 50 sets that decimal count. Once Label6_60
' holds text, code 50 also rescales the values already displayed so they match the new count.
' Ardec records the count the displayed values were last scaled with, and must stay in step with
' RPUNTO for rescaling to give the right figures.
Option Strict Off
Option Explicit On 
Partial Public Class frmTotali
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Decimal count the displayed values currently reflect, starting at 0. It is set after a
    ''' rescale or when Label6_60 is written, and code 50 compares it with RPUNTO to find how far
    ''' the values must be shifted.
    ''' </summary>
    Dim Ardec As Byte

    ''' <summary>
    ''' Both source labels route here, so a change to either one re-reads both texts. A change to
    ''' Slabel0 is processed with whatever Slabel1 holds at that moment, and the reverse is also
    ''' true.
    ''' </summary>
    Private Sub LabelA_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Slabel0.TextChanged, Slabel1.TextChanged
        ' Enabled is resolved late-bound because Option Strict is off. When the sender is
        ' disabled, the change is ignored: no label is written and nothing is rescaled.
        If sender.Enabled = False Then Exit Sub

        ' Val reads up to the first non-numeric character and gives 0 for empty text, so a blank
        ' code matches no case. A fractional result is rounded on its way into Long.
        Dim com As Long, N As Byte, Nd As Long
        com = Val(Slabel0.Text)
        Nd = Val(Slabel1.Text)

        Select Case com
            Case 50
                ' Decimal counts above 3 fall back to 0, so code 50 with value 5 means no
                ' decimals.
                If Nd > 3 Then Nd = 0
                ' RPUNTO is updated before the Label6_60 check, so later EditPunto calls use the
                ' new count even when no rescale runs.
                RPUNTO = Nd
                ' While Label6_60 is empty, only RPUNTO changes and Ardec keeps its value; the
                ' next write to Label6_60 brings Ardec in line.
                If Label6_60.Text = "" Then Exit Sub
                ' Example with Ardec 0 and a new RPUNTO of 2: the exponent is 2, so "1234" becomes
                ' 12.34. Going back from 2 to 0 gives an exponent of -2, so 12.34 becomes 1234.
                ' Converting both counts to Single lets the exponent go negative.
                If RPUNTO <> Ardec Then
                    For Each ctrl In GroupBox1.Controls
                        ' Name(5) is the sixth character, which is the group digit in names like
                        ' Label4_7. Only controls whose sixth character is 4 are touched here.
                        If ctrl.Name(5) = "4" Then
                            ' Substring(7) is the index after the "LabelN_" prefix. Only indexes 1
                            ' to 9 are rescaled, because Label4_10 to Label4_13 (codes 8696 to
                            ' 8699) hold unscaled integers. CDbl throws if a matched label's text
                            ' is not a number.
                            If Val(ctrl.Name.Substring(7)) < 10 Then
                                ctrl.Text = CDbl(ctrl.Text) / 10 ^ (CSng(RPUNTO) - CSng(Ardec))
                            End If
                        End If
                    Next

                    ' Group 8 follows the same rule as group 4. Only indexes 1 to 9 are rescaled,
                    ' since Label8_10 to Label8_13 (codes 8769 to 8772) are shown raw.
                    For Each ctrl In GroupBox4.Controls
                        If ctrl.Name(5) = "8" Then
                            If Val(ctrl.Name.Substring(7)) < 10 Then
                                ctrl.Text = CDbl(ctrl.Text) / 10 ^ (CSng(RPUNTO) - CSng(Ardec))
                            End If
                        End If
                    Next

                    ' Groups 6 and 2 hold only scaled values, so every control with the matching
                    ' digit is rescaled, with no index filter.
                    For Each ctrl In GroupBox3.Controls
                        If ctrl.Name(5) = "6" Then
                            ctrl.Text = CDbl(ctrl.Text) / 10 ^ (CSng(RPUNTO) - CSng(Ardec))
                        End If
                    Next

                    For Each ctrl In GroupBox2.Controls
                        If ctrl.Name(5) = "2" Then
                            ctrl.Text = CDbl(ctrl.Text) / 10 ^ (CSng(RPUNTO) - CSng(Ardec))
                        End If
                    Next

                    ' Recording the new count means a repeat of code 50 with the same value does
                    ' nothing.
                    Ardec = RPUNTO
                End If

            ' Codes 8687 to 8699 map in order onto Label4_1 to Label4_13. For example, 8690 gives
            ' N = 3 and writes Label4_4. The first nine labels show the value scaled by EditPunto
            ' and the last four show the integer as received.
            Case 8687 To 8699
                ' N is a Byte; the range test above keeps the offset between 0 and 12, so it
                ' always fits.
                N = com - 8687
                Select Case N
                    Case 0
                        ' The Double from EditPunto becomes text through the current culture, so
                        ' the decimal separator follows regional settings; CDbl reads it back the
                        ' same way during rescaling.
                        Label4_1.Text = EditPunto(Nd)
                    Case 1
                        Label4_2.Text = EditPunto(Nd)
                    Case 2
                        Label4_3.Text = EditPunto(Nd)
                    Case 3
                        Label4_4.Text = EditPunto(Nd)
                    Case 4
                        Label4_5.Text = EditPunto(Nd)
                    Case 5
                        Label4_6.Text = EditPunto(Nd)
                    Case 6
                        Label4_7.Text = EditPunto(Nd)
                    Case 7
                        Label4_8.Text = EditPunto(Nd)
                    Case 8
                        Label4_9.Text = EditPunto(Nd)
                    Case 9
                        Label4_10.Text = CStr(Nd)
                    Case 10
                        Label4_11.Text = CStr(Nd)
                    Case 11
                        Label4_12.Text = CStr(Nd)
                    Case 12
                        Label4_13.Text = CStr(Nd)
                End Select
            ' Codes 8760 to 8772 fill Label8_1 to Label8_13 with the same split. For example, 8768
            ' (N = 8) writes Label8_9 scaled, and 8769 writes Label8_10 raw. The ranges do not
            ' overlap, so the order of these cases does not affect which one matches.
            Case 8760 To 8772
                N = com - 8760
                Select Case N
                    Case 0
                        Label8_1.Text = EditPunto(Nd)
                    Case 1
                        Label8_2.Text = EditPunto(Nd)
                    Case 2
                        Label8_3.Text = EditPunto(Nd)
                    Case 3
                        Label8_4.Text = EditPunto(Nd)
                    Case 4
                        Label8_5.Text = EditPunto(Nd)
                    Case 5
                        Label8_6.Text = EditPunto(Nd)
                    Case 6
                        Label8_7.Text = EditPunto(Nd)
                    Case 7
                        Label8_8.Text = EditPunto(Nd)
                    Case 8
                        Label8_9.Text = EditPunto(Nd)
                    Case 9
                        Label8_10.Text = CStr(Nd)
                    Case 10
                        Label8_11.Text = CStr(Nd)
                    Case 11
                        Label8_12.Text = CStr(Nd)
                    Case 12
                        Label8_13.Text = CStr(Nd)
                End Select
            ' Codes 8700 to 8759 cover Label2_1 to Label2_60, all scaled. For example, 8759 gives
            ' N = 59 and writes Label2_60.
            Case 8700 To 8759
                N = com - 8700
                Select Case N
                    Case 0
                        Label2_1.Text = EditPunto(Nd)
                    Case 1
                        Label2_2.Text = EditPunto(Nd)
                    Case 2
                        Label2_3.Text = EditPunto(Nd)
                    Case 3
                        Label2_4.Text = EditPunto(Nd)
                    Case 4
                        Label2_5.Text = EditPunto(Nd)
                    Case 5
                        Label2_6.Text = EditPunto(Nd)
                    Case 6
                        Label2_7.Text = EditPunto(Nd)
                    Case 7
                        Label2_8.Text = EditPunto(Nd)
                    Case 8
                        Label2_9.Text = EditPunto(Nd)
                    Case 9
                        Label2_10.Text = EditPunto(Nd)
                    Case 10
                        Label2_11.Text = EditPunto(Nd)
                    Case 11
                        Label2_12.Text = EditPunto(Nd)
                    Case 12
                        Label2_13.Text = EditPunto(Nd)
                    Case 13
                        Label2_14.Text = EditPunto(Nd)
                    Case 14
                        Label2_15.Text = EditPunto(Nd)
                    Case 15
                        Label2_16.Text = EditPunto(Nd)
                    Case 16
                        Label2_17.Text = EditPunto(Nd)
                    Case 17
                        Label2_18.Text = EditPunto(Nd)
                    Case 18
                        Label2_19.Text = EditPunto(Nd)
                    Case 19
                        Label2_20.Text = EditPunto(Nd)
                    Case 20
                        Label2_21.Text = EditPunto(Nd)
                    Case 21
                        Label2_22.Text = EditPunto(Nd)
                    Case 22
                        Label2_23.Text = EditPunto(Nd)
                    Case 23
                        Label2_24.Text = EditPunto(Nd)
                    Case 24
                        Label2_25.Text = EditPunto(Nd)
                    Case 25
                        Label2_26.Text = EditPunto(Nd)
                    Case 26
                        Label2_27.Text = EditPunto(Nd)
                    Case 27
                        Label2_28.Text = EditPunto(Nd)
                    Case 28
                        Label2_29.Text = EditPunto(Nd)
                    Case 29
                        Label2_30.Text = EditPunto(Nd)
                    Case 30
                        Label2_31.Text = EditPunto(Nd)
                    Case 31
                        Label2_32.Text = EditPunto(Nd)
                    Case 32
                        Label2_33.Text = EditPunto(Nd)
                    Case 33
                        Label2_34.Text = EditPunto(Nd)
                    Case 34
                        Label2_35.Text = EditPunto(Nd)
                    Case 35
                        Label2_36.Text = EditPunto(Nd)
                    Case 36
                        Label2_37.Text = EditPunto(Nd)
                    Case 37
                        Label2_38.Text = EditPunto(Nd)
                    Case 38
                        Label2_39.Text = EditPunto(Nd)
                    Case 39
                        Label2_40.Text = EditPunto(Nd)
                    Case 40
                        Label2_41.Text = EditPunto(Nd)
                    Case 41
                        Label2_42.Text = EditPunto(Nd)
                    Case 42
                        Label2_43.Text = EditPunto(Nd)
                    Case 43
                        Label2_44.Text = EditPunto(Nd)
                    Case 44
                        Label2_45.Text = EditPunto(Nd)
                    Case 45
                        Label2_46.Text = EditPunto(Nd)
                    Case 46
                        Label2_47.Text = EditPunto(Nd)
                    Case 47
                        Label2_48.Text = EditPunto(Nd)
                    Case 48
                        Label2_49.Text = EditPunto(Nd)
                    Case 49
                        Label2_50.Text = EditPunto(Nd)
                    Case 50
                        Label2_51.Text = EditPunto(Nd)
                    Case 51
                        Label2_52.Text = EditPunto(Nd)
                    Case 52
                        Label2_53.Text = EditPunto(Nd)
                    Case 53
                        Label2_54.Text = EditPunto(Nd)
                    Case 54
                        Label2_55.Text = EditPunto(Nd)
                    Case 55
                        Label2_56.Text = EditPunto(Nd)
                    Case 56
                        Label2_57.Text = EditPunto(Nd)
                    Case 57
                        Label2_58.Text = EditPunto(Nd)
                    Case 58
                        Label2_59.Text = EditPunto(Nd)
                    Case 59
                        Label2_60.Text = EditPunto(Nd)
                End Select
            ' Codes 8773 to 8832 cover Label6_1 to Label6_60, all scaled. Code 8832, the last one,
            ' also drives the Ardec bookkeeping below.
            Case 8773 To 8832
                N = com - 8773
                Select Case N
                    Case 0
                        Label6_1.Text = EditPunto(Nd)
                    Case 1
                        Label6_2.Text = EditPunto(Nd)
                    Case 2
                        Label6_3.Text = EditPunto(Nd)
                    Case 3
                        Label6_4.Text = EditPunto(Nd)
                    Case 4
                        Label6_5.Text = EditPunto(Nd)
                    Case 5
                        Label6_6.Text = EditPunto(Nd)
                    Case 6
                        Label6_7.Text = EditPunto(Nd)
                    Case 7
                        Label6_8.Text = EditPunto(Nd)
                    Case 8
                        Label6_9.Text = EditPunto(Nd)
                    Case 9
                        Label6_10.Text = EditPunto(Nd)
                    Case 10
                        Label6_11.Text = EditPunto(Nd)
                    Case 11
                        Label6_12.Text = EditPunto(Nd)
                    Case 12
                        Label6_13.Text = EditPunto(Nd)
                    Case 13
                        Label6_14.Text = EditPunto(Nd)
                    Case 14
                        Label6_15.Text = EditPunto(Nd)
                    Case 15
                        Label6_16.Text = EditPunto(Nd)
                    Case 16
                        Label6_17.Text = EditPunto(Nd)
                    Case 17
                        Label6_18.Text = EditPunto(Nd)
                    Case 18
                        Label6_19.Text = EditPunto(Nd)
                    Case 19
                        Label6_20.Text = EditPunto(Nd)
                    Case 20
                        Label6_21.Text = EditPunto(Nd)
                    Case 21
                        Label6_22.Text = EditPunto(Nd)
                    Case 22
                        Label6_23.Text = EditPunto(Nd)
                    Case 23
                        Label6_24.Text = EditPunto(Nd)
                    Case 24
                        Label6_25.Text = EditPunto(Nd)
                    Case 25
                        Label6_26.Text = EditPunto(Nd)
                    Case 26
                        Label6_27.Text = EditPunto(Nd)
                    Case 27
                        Label6_28.Text = EditPunto(Nd)
                    Case 28
                        Label6_29.Text = EditPunto(Nd)
                    Case 29
                        Label6_30.Text = EditPunto(Nd)
                    Case 30
                        Label6_31.Text = EditPunto(Nd)
                    Case 31
                        Label6_32.Text = EditPunto(Nd)
                    Case 32
                        Label6_33.Text = EditPunto(Nd)
                    Case 33
                        Label6_34.Text = EditPunto(Nd)
                    Case 34
                        Label6_35.Text = EditPunto(Nd)
                    Case 35
                        Label6_36.Text = EditPunto(Nd)
                    Case 36
                        Label6_37.Text = EditPunto(Nd)
                    Case 37
                        Label6_38.Text = EditPunto(Nd)
                    Case 38
                        Label6_39.Text = EditPunto(Nd)
                    Case 39
                        Label6_40.Text = EditPunto(Nd)
                    Case 40
                        Label6_41.Text = EditPunto(Nd)
                    Case 41
                        Label6_42.Text = EditPunto(Nd)
                    Case 42
                        Label6_43.Text = EditPunto(Nd)
                    Case 43
                        Label6_44.Text = EditPunto(Nd)
                    Case 44
                        Label6_45.Text = EditPunto(Nd)
                    Case 45
                        Label6_46.Text = EditPunto(Nd)
                    Case 46
                        Label6_47.Text = EditPunto(Nd)
                    Case 47
                        Label6_48.Text = EditPunto(Nd)
                    Case 48
                        Label6_49.Text = EditPunto(Nd)
                    Case 49
                        Label6_50.Text = EditPunto(Nd)
                    Case 50
                        Label6_51.Text = EditPunto(Nd)
                    Case 51
                        Label6_52.Text = EditPunto(Nd)
                    Case 52
                        Label6_53.Text = EditPunto(Nd)
                    Case 53
                        Label6_54.Text = EditPunto(Nd)
                    Case 54
                        Label6_55.Text = EditPunto(Nd)
                    Case 55
                        Label6_56.Text = EditPunto(Nd)
                    Case 56
                        Label6_57.Text = EditPunto(Nd)
                    Case 57
                        Label6_58.Text = EditPunto(Nd)
                    Case 58
                        Label6_59.Text = EditPunto(Nd)
                    Case 59
                        Label6_60.Text = EditPunto(Nd)
                        ' Writing Label6_60 marks the displayed values as scaled with the current
                        ' RPUNTO. It also makes Label6_60 non-empty, which lets the next code 50
                        ' with a different count rescale the labels.
                        Ardec = RPUNTO
                End Select
        End Select

    End Sub

    ''' <summary>
    ''' Turns a raw integer into its displayed amount by dividing by 10 to the power RPUNTO. With
    ''' RPUNTO 2, 1234 becomes 12.34; with RPUNTO 0 the value is unchanged. The parameter has no
    ''' type, so it is Object and the division is late-bound. The result depends on RPUNTO at the
    ''' moment of the call.
    ''' </summary>
    Function EditPunto(ByVal CGdat) As Double
        EditPunto = CGdat / (10 ^ RPUNTO)
    End Function

End Class
