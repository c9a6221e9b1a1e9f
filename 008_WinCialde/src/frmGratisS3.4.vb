' Displays two blocks of 70 numeric readings plus two single values on a form, fed by a pair of
' labels: Slabel0 holds a variable index and Slabel1 its value. One TextChanged handler picks the
' target label from the index and writes the value, either raw or scaled by EditPunto according to
' the current decimal-point count RPUNTO. Index 50 changes that count. Once the label for the last
' index of the second block (Label6_70) has been written, the readings already shown are rescaled
' in place. The field oRPUNTO records the point count the shown readings were formatted with, so a
' later change can be applied relative to it.
Partial Public Class frmGratisS3
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Point count that the text currently shown in the Label2 and Label6 readings was scaled with.
    ''' It is set when Label6_70 is written and after each in-place rescale.
    ''' </summary>
    Dim oRPUNTO As Byte

    ''' <summary>
    ''' A change to either label reprocesses the current index and value pair. Setting the index and
    ''' then the value therefore runs this twice, and the first run sees the previous value.
    ''' </summary>
    Private Sub LabelA_TextChanged (ByVal sender As Object, ByVal e As System.EventArgs) Handles Slabel0.TextChanged, Slabel1.TextChanged
        ' Late-bound check on whichever label raised the event; disabling either one suppresses
        ' all processing of its changes.
        If sender.Enabled = False Then Exit Sub
        ' Val parses leading digits and yields 0 for non-numeric text, so an empty or garbled
        ' index matches no case and nothing is written.
        Dim VarIndex As Long = Val(Slabel0.Text)
        Dim ele As Long = Val(Slabel1.Text)
        Select Case VarIndex
            Case 50 'Punto
                ' Point counts above 3 are treated as 0. For example, a value of 5 leaves readings
                ' unscaled.
                If ele > 3 Then ele = 0
                RPUNTO = ele
                ' Before Label6_70 has been filled there is no baseline in oRPUNTO, so only RPUNTO
                ' is stored. Labels written later pick up the new count directly through
                ' EditPunto.
                If Label6_70.Text = "" Then Exit Sub
                If RPUNTO <> oRPUNTO Then
                    For Each ctrl In GroupBox2.Controls
                        ' Only controls whose sixth name character is "2", such as Label2_15, are
                        ' rescaled; other controls in the group keep their text.
                        If ctrl.Name (5) = "2" Then
                            ' The text is converted to a number, divided, and written back. With
                            ' oRPUNTO 0 and RPUNTO 2, a shown 1234 becomes 1234 / 10^2 = 12.34.
                            ' Going back from 2 to 0 gives exponent -2, which multiplies 12.34 by
                            ' 100 to restore 1234.
                            ctrl.Text = ctrl.Text / (10 ^ (RPUNTO - oRPUNTO))
                        End If
                    Next
                    For Each ctrl In GroupBox3.Controls
                        ' Same name filter for the second block: the sixth character "6" selects
                        ' the Label6 readings.
                        If ctrl.Name (5) = "6" Then
                            ctrl.Text = ctrl.Text / (10 ^ (RPUNTO - oRPUNTO))
                        End If
                    Next
                    ' Moves the baseline so the next point change is applied relative to what is
                    ' now displayed, not to the original raw values.
                    oRPUNTO = RPUNTO
                End If
            ' These two indices are shown raw, without decimal-point scaling.
            Case 8987
                Label3.Text = ele
            Case 9188
                Label4.Text = ele
            ' Seventy consecutive indices map to Label2_1 through Label2_70 by offset plus one.
            ' For example, 9120 gives offset 2 and writes Label2_3.
            Case 9118 To 9187
                Select Case VarIndex - 9118
                    Case 0 : Label2_1.Text = EditPunto(ele)
                    Case 1 : Label2_2.Text = EditPunto(ele)
                    Case 2 : Label2_3.Text = EditPunto(ele)
                    Case 3 : Label2_4.Text = EditPunto(ele)
                    Case 4 : Label2_5.Text = EditPunto(ele)
                    Case 5 : Label2_6.Text = EditPunto(ele)
                    Case 6 : Label2_7.Text = EditPunto(ele)
                    Case 7 : Label2_8.Text = EditPunto(ele)
                    Case 8 : Label2_9.Text = EditPunto(ele)
                    Case 9 : Label2_10.Text = EditPunto(ele)
                    Case 10 : Label2_11.Text = EditPunto(ele)
                    Case 11 : Label2_12.Text = EditPunto(ele)
                    Case 12 : Label2_13.Text = EditPunto(ele)
                    Case 13 : Label2_14.Text = EditPunto(ele)
                    Case 14 : Label2_15.Text = EditPunto(ele)
                    Case 15 : Label2_16.Text = EditPunto(ele)
                    Case 16 : Label2_17.Text = EditPunto(ele)
                    Case 17 : Label2_18.Text = EditPunto(ele)
                    Case 18 : Label2_19.Text = EditPunto(ele)
                    Case 19 : Label2_20.Text = EditPunto(ele)
                    Case 20 : Label2_21.Text = EditPunto(ele)
                    Case 21 : Label2_22.Text = EditPunto(ele)
                    Case 22 : Label2_23.Text = EditPunto(ele)
                    Case 23 : Label2_24.Text = EditPunto(ele)
                    Case 24 : Label2_25.Text = EditPunto(ele)
                    Case 25 : Label2_26.Text = EditPunto(ele)
                    Case 26 : Label2_27.Text = EditPunto(ele)
                    Case 27 : Label2_28.Text = EditPunto(ele)
                    Case 28 : Label2_29.Text = EditPunto(ele)
                    Case 29 : Label2_30.Text = EditPunto(ele)
                    Case 30 : Label2_31.Text = EditPunto(ele)
                    Case 31 : Label2_32.Text = EditPunto(ele)
                    Case 32 : Label2_33.Text = EditPunto(ele)
                    Case 33 : Label2_34.Text = EditPunto(ele)
                    Case 34 : Label2_35.Text = EditPunto(ele)
                    Case 35 : Label2_36.Text = EditPunto(ele)
                    Case 36 : Label2_37.Text = EditPunto(ele)
                    Case 37 : Label2_38.Text = EditPunto(ele)
                    Case 38 : Label2_39.Text = EditPunto(ele)
                    Case 39 : Label2_40.Text = EditPunto(ele)
                    Case 40 : Label2_41.Text = EditPunto(ele)
                    Case 41 : Label2_42.Text = EditPunto(ele)
                    Case 42 : Label2_43.Text = EditPunto(ele)
                    Case 43 : Label2_44.Text = EditPunto(ele)
                    Case 44 : Label2_45.Text = EditPunto(ele)
                    Case 45 : Label2_46.Text = EditPunto(ele)
                    Case 46 : Label2_47.Text = EditPunto(ele)
                    Case 47 : Label2_48.Text = EditPunto(ele)
                    Case 48 : Label2_49.Text = EditPunto(ele)
                    Case 49 : Label2_50.Text = EditPunto(ele)
                    Case 50 : Label2_51.Text = EditPunto(ele)
                    Case 51 : Label2_52.Text = EditPunto(ele)
                    Case 52 : Label2_53.Text = EditPunto(ele)
                    Case 53 : Label2_54.Text = EditPunto(ele)
                    Case 54 : Label2_55.Text = EditPunto(ele)
                    Case 55 : Label2_56.Text = EditPunto(ele)
                    Case 56 : Label2_57.Text = EditPunto(ele)
                    Case 57 : Label2_58.Text = EditPunto(ele)
                    Case 58 : Label2_59.Text = EditPunto(ele)
                    Case 59 : Label2_60.Text = EditPunto(ele)
                    Case 60 : Label2_61.Text = EditPunto(ele)
                    Case 61 : Label2_62.Text = EditPunto(ele)
                    Case 62 : Label2_63.Text = EditPunto(ele)
                    Case 63 : Label2_64.Text = EditPunto(ele)
                    Case 64 : Label2_65.Text = EditPunto(ele)
                    Case 65 : Label2_66.Text = EditPunto(ele)
                    Case 66 : Label2_67.Text = EditPunto(ele)
                    Case 67 : Label2_68.Text = EditPunto(ele)
                    Case 68 : Label2_69.Text = EditPunto(ele)
                    Case 69 : Label2_70.Text = EditPunto(ele)
                End Select
            ' Same mapping for the second block: 9319 writes Label6_1 and 9388 writes Label6_70.
            Case 9319 To 9388
                Select Case VarIndex - 9319
                    Case 0 : Label6_1.Text = EditPunto(ele)
                    Case 1 : Label6_2.Text = EditPunto(ele)
                    Case 2 : Label6_3.Text = EditPunto(ele)
                    Case 3 : Label6_4.Text = EditPunto(ele)
                    Case 4 : Label6_5.Text = EditPunto(ele)
                    Case 5 : Label6_6.Text = EditPunto(ele)
                    Case 6 : Label6_7.Text = EditPunto(ele)
                    Case 7 : Label6_8.Text = EditPunto(ele)
                    Case 8 : Label6_9.Text = EditPunto(ele)
                    Case 9 : Label6_10.Text = EditPunto(ele)
                    Case 10 : Label6_11.Text = EditPunto(ele)
                    Case 11 : Label6_12.Text = EditPunto(ele)
                    Case 12 : Label6_13.Text = EditPunto(ele)
                    Case 13 : Label6_14.Text = EditPunto(ele)
                    Case 14 : Label6_15.Text = EditPunto(ele)
                    Case 15 : Label6_16.Text = EditPunto(ele)
                    Case 16 : Label6_17.Text = EditPunto(ele)
                    Case 17 : Label6_18.Text = EditPunto(ele)
                    Case 18 : Label6_19.Text = EditPunto(ele)
                    Case 19 : Label6_20.Text = EditPunto(ele)
                    Case 20 : Label6_21.Text = EditPunto(ele)
                    Case 21 : Label6_22.Text = EditPunto(ele)
                    Case 22 : Label6_23.Text = EditPunto(ele)
                    Case 23 : Label6_24.Text = EditPunto(ele)
                    Case 24 : Label6_25.Text = EditPunto(ele)
                    Case 25 : Label6_26.Text = EditPunto(ele)
                    Case 26 : Label6_27.Text = EditPunto(ele)
                    Case 27 : Label6_28.Text = EditPunto(ele)
                    Case 28 : Label6_29.Text = EditPunto(ele)
                    Case 29 : Label6_30.Text = EditPunto(ele)
                    Case 30 : Label6_31.Text = EditPunto(ele)
                    Case 31 : Label6_32.Text = EditPunto(ele)
                    Case 32 : Label6_33.Text = EditPunto(ele)
                    Case 33 : Label6_34.Text = EditPunto(ele)
                    Case 34 : Label6_35.Text = EditPunto(ele)
                    Case 35 : Label6_36.Text = EditPunto(ele)
                    Case 36 : Label6_37.Text = EditPunto(ele)
                    Case 37 : Label6_38.Text = EditPunto(ele)
                    Case 38 : Label6_39.Text = EditPunto(ele)
                    Case 39 : Label6_40.Text = EditPunto(ele)
                    Case 40 : Label6_41.Text = EditPunto(ele)
                    Case 41 : Label6_42.Text = EditPunto(ele)
                    Case 42 : Label6_43.Text = EditPunto(ele)
                    Case 43 : Label6_44.Text = EditPunto(ele)
                    Case 44 : Label6_45.Text = EditPunto(ele)
                    Case 45 : Label6_46.Text = EditPunto(ele)
                    Case 46 : Label6_47.Text = EditPunto(ele)
                    Case 47 : Label6_48.Text = EditPunto(ele)
                    Case 48 : Label6_49.Text = EditPunto(ele)
                    Case 49 : Label6_50.Text = EditPunto(ele)
                    Case 50 : Label6_51.Text = EditPunto(ele)
                    Case 51 : Label6_52.Text = EditPunto(ele)
                    Case 52 : Label6_53.Text = EditPunto(ele)
                    Case 53 : Label6_54.Text = EditPunto(ele)
                    Case 54 : Label6_55.Text = EditPunto(ele)
                    Case 55 : Label6_56.Text = EditPunto(ele)
                    Case 56 : Label6_57.Text = EditPunto(ele)
                    Case 57 : Label6_58.Text = EditPunto(ele)
                    Case 58 : Label6_59.Text = EditPunto(ele)
                    Case 59 : Label6_60.Text = EditPunto(ele)
                    Case 60 : Label6_61.Text = EditPunto(ele)
                    Case 61 : Label6_62.Text = EditPunto(ele)
                    Case 62 : Label6_63.Text = EditPunto(ele)
                    Case 63 : Label6_64.Text = EditPunto(ele)
                    Case 64 : Label6_65.Text = EditPunto(ele)
                    Case 65 : Label6_66.Text = EditPunto(ele)
                    Case 66 : Label6_67.Text = EditPunto(ele)
                    Case 67 : Label6_68.Text = EditPunto(ele)
                    Case 68 : Label6_69.Text = EditPunto(ele)
                    ' Writing the last reading of the second block fixes the baseline point count.
                    ' It also lets the Label6_70 check in the point-count case pass, so later
                    ' point changes rescale the shown values.
                    Case 69
                        Label6_70.Text = EditPunto(ele)
                        oRPUNTO = RPUNTO
                End Select
        End Select
    End Sub

''' <summary>
''' Shifts a raw integer value right by RPUNTO decimal places. With CGdat 1234 and RPUNTO 2 this
''' returns 12.34; with RPUNTO 0 it returns 1234. The untyped parameter makes the division
''' late-bound.
''' </summary>
Public Function EditPunto(ByVal CGdat) As Double
    Dim R As Double = CGdat / (10 ^ RPUNTO)
    Return R
End Function
End Class
