' Updates a form's read-out labels from a pair of text boxes each time either one changes: Slabel0
' carries a numeric selector and Slabel1 a value. Selectors 9450–9519 and 9651–9720 pick one of
' seventy Label2_n or Label6_n labels and write the value scaled by EditPunto. Selectors 9389 and
' 9590 write the value unscaled to Label3 and Label4. Selector 50 sets the decimal shift RPUNTO.
' The field ag remembers which shift the shown labels were last scaled with, so a later change of
' RPUNTO rescales the existing labels in place instead of waiting for fresh values.
Imports iStripChartX
Imports System.Math
Partial Public Class frmProvaS2
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Decimal shift already applied to the Label2_ and Label6_ texts. It starts at 0, is set when
    ''' Label6_70 is written and after each rescale, and is the baseline for the ratio 10^(RPUNTO -
    ''' ag).
    ''' </summary>
    Dim ag As Byte

    ''' <summary>
    ''' Fires for a change to either box, so writing a new selector and then a new value runs it
    ''' twice. The first run pairs the old value with the new selector, and the target holds the
    ''' right number only once the second box has been written.
    ''' </summary>
    Private Sub LabelA_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Slabel0.TextChanged, Slabel1.TextChanged
        ' This late-bound check on the sender lets the writer disable a box so its text can be
        ' filled in without triggering this handler.
        If sender.Enabled = False Then Exit Sub
        ' Val reads the leading number with a period as decimal separator and yields 0 for empty
        ' or non-numeric text. Since 0 matches no branch, such input is ignored; the Double is
        ' then rounded into a Long.
        Dim imin As Long = Val(Slabel0.Text)
        Dim ival As Long = Val(Slabel1.Text)
        ' Selector 50 changes the scale rather than filling a label.
        If imin = 50 Then
            ' Only shifts 0 to 3 are accepted; anything larger falls back to 0, which means no
            ' scaling.
            If ival > 3 Then ival = 0
            RPUNTO = ival
            ' Until Label6_70, the last label filled, has text, only RPUNTO is stored. In that
            ' case ag is left for the case-69 branch to set once the labels are complete.
            If Label6_70.Text = "" Then Exit Sub
            ' Every shown value is rescaled by 10^(RPUNTO - ag) rather than waiting for the values
            ' to be sent again. With ag 0 and RPUNTO 2 the text 1234 becomes 12.34; going back
            ' from 2 to 1 divides by 0.1, so 12.34 becomes 123.4.
            If RPUNTO <> ag Then
                For Each ctrl In GroupBox2.Controls
                    ' Character 5 of the name is the digit right after "Label", so only Label2_n
                    ' controls are rescaled and other controls in the group are skipped. Each
                    ' matching label must hold numeric text or CDbl throws; CStr and CDbl both use
                    ' the current culture, so the text converts back and forth consistently.
                    If ctrl.Name(5) = "2" Then
                        ctrl.Text = CStr(CDbl(ctrl.Text) / (10 ^ (RPUNTO - ag)))
                    End If
                Next
                For Each ctrl In GroupBox3.Controls
                    ' Same rescale for the Label6_n controls, picked by the digit 6 at the same
                    ' position.
                    If ctrl.Name(5) = "6" Then
                        ctrl.Text = CStr(CDbl(ctrl.Text) / (10 ^ (RPUNTO - ag)))
                    End If
                Next
                ' Records the new baseline, so a repeated selector-50 write with the same shift
                ' leaves the labels untouched.
                ag = RPUNTO
            End If
        ElseIf imin = 9389 Then
            ' Written as the raw integer, without EditPunto scaling, so RPUNTO never affects
            ' Label3 or Label4.
            Label3.Text = ival
        ElseIf imin = 9590 Then
            Label4.Text = ival
        ElseIf imin >= 9450 AndAlso imin <= 9519 Then
            ' The offset 0 to 69 maps to label suffix offset+1; for example, selector 9452 gives
            ' offset 2 and fills Label2_3. CByte cannot overflow here because the range check
            ' keeps the offset within 0 to 69.
            Select Case CByte(imin - 9450)
                Case 0
                    Label2_1.Text = EditPunto(ival)
                Case 1
                    Label2_2.Text = EditPunto(ival)
                Case 2
                    Label2_3.Text = EditPunto(ival)
                Case 3
                    Label2_4.Text = EditPunto(ival)
                Case 4
                    Label2_5.Text = EditPunto(ival)
                Case 5
                    Label2_6.Text = EditPunto(ival)
                Case 6
                    Label2_7.Text = EditPunto(ival)
                Case 7
                    Label2_8.Text = EditPunto(ival)
                Case 8
                    Label2_9.Text = EditPunto(ival)
                Case 9
                    Label2_10.Text = EditPunto(ival)
                Case 10
                    Label2_11.Text = EditPunto(ival)
                Case 11
                    Label2_12.Text = EditPunto(ival)
                Case 12
                    Label2_13.Text = EditPunto(ival)
                Case 13
                    Label2_14.Text = EditPunto(ival)
                Case 14
                    Label2_15.Text = EditPunto(ival)
                Case 15
                    Label2_16.Text = EditPunto(ival)
                Case 16
                    Label2_17.Text = EditPunto(ival)
                Case 17
                    Label2_18.Text = EditPunto(ival)
                Case 18
                    Label2_19.Text = EditPunto(ival)
                Case 19
                    Label2_20.Text = EditPunto(ival)
                Case 20
                    Label2_21.Text = EditPunto(ival)
                Case 21
                    Label2_22.Text = EditPunto(ival)
                Case 22
                    Label2_23.Text = EditPunto(ival)
                Case 23
                    Label2_24.Text = EditPunto(ival)
                Case 24
                    Label2_25.Text = EditPunto(ival)
                Case 25
                    Label2_26.Text = EditPunto(ival)
                Case 26
                    Label2_27.Text = EditPunto(ival)
                Case 27
                    Label2_28.Text = EditPunto(ival)
                Case 28
                    Label2_29.Text = EditPunto(ival)
                Case 29
                    Label2_30.Text = EditPunto(ival)
                Case 30
                    Label2_31.Text = EditPunto(ival)
                Case 31
                    Label2_32.Text = EditPunto(ival)
                Case 32
                    Label2_33.Text = EditPunto(ival)
                Case 33
                    Label2_34.Text = EditPunto(ival)
                Case 34
                    Label2_35.Text = EditPunto(ival)
                Case 35
                    Label2_36.Text = EditPunto(ival)
                Case 36
                    Label2_37.Text = EditPunto(ival)
                Case 37
                    Label2_38.Text = EditPunto(ival)
                Case 38
                    Label2_39.Text = EditPunto(ival)
                Case 39
                    Label2_40.Text = EditPunto(ival)
                Case 40
                    Label2_41.Text = EditPunto(ival)
                Case 41
                    Label2_42.Text = EditPunto(ival)
                Case 42
                    Label2_43.Text = EditPunto(ival)
                Case 43
                    Label2_44.Text = EditPunto(ival)
                Case 44
                    Label2_45.Text = EditPunto(ival)
                Case 45
                    Label2_46.Text = EditPunto(ival)
                Case 46
                    Label2_47.Text = EditPunto(ival)
                Case 47
                    Label2_48.Text = EditPunto(ival)
                Case 48
                    Label2_49.Text = EditPunto(ival)
                Case 49
                    Label2_50.Text = EditPunto(ival)
                Case 50
                    Label2_51.Text = EditPunto(ival)
                Case 51
                    Label2_52.Text = EditPunto(ival)
                Case 52
                    Label2_53.Text = EditPunto(ival)
                Case 53
                    Label2_54.Text = EditPunto(ival)
                Case 54
                    Label2_55.Text = EditPunto(ival)
                Case 55
                    Label2_56.Text = EditPunto(ival)
                Case 56
                    Label2_57.Text = EditPunto(ival)
                Case 57
                    Label2_58.Text = EditPunto(ival)
                Case 58
                    Label2_59.Text = EditPunto(ival)
                Case 59
                    Label2_60.Text = EditPunto(ival)
                Case 60
                    Label2_61.Text = EditPunto(ival)
                Case 61
                    Label2_62.Text = EditPunto(ival)
                Case 62
                    Label2_63.Text = EditPunto(ival)
                Case 63
                    Label2_64.Text = EditPunto(ival)
                Case 64
                    Label2_65.Text = EditPunto(ival)
                Case 65
                    Label2_66.Text = EditPunto(ival)
                Case 66
                    Label2_67.Text = EditPunto(ival)
                Case 67
                    Label2_68.Text = EditPunto(ival)
                Case 68
                    Label2_69.Text = EditPunto(ival)
                Case 69
                    Label2_70.Text = EditPunto(ival)
            End Select
        ElseIf imin >= 9651 AndAlso imin <= 9720 Then
            ' Second block of seventy: selector 9651 fills Label6_1 and 9720 fills Label6_70.
            Select Case CByte(imin - 9651)
                Case 0
                    Label6_1.Text = EditPunto(ival)
                Case 1
                    Label6_2.Text = EditPunto(ival)
                Case 2
                    Label6_3.Text = EditPunto(ival)
                Case 3
                    Label6_4.Text = EditPunto(ival)
                Case 4
                    Label6_5.Text = EditPunto(ival)
                Case 5
                    Label6_6.Text = EditPunto(ival)
                Case 6
                    Label6_7.Text = EditPunto(ival)
                Case 7
                    Label6_8.Text = EditPunto(ival)
                Case 8
                    Label6_9.Text = EditPunto(ival)
                Case 9
                    Label6_10.Text = EditPunto(ival)
                Case 10
                    Label6_11.Text = EditPunto(ival)
                Case 11
                    Label6_12.Text = EditPunto(ival)
                Case 12
                    Label6_13.Text = EditPunto(ival)
                Case 13
                    Label6_14.Text = EditPunto(ival)
                Case 14
                    Label6_15.Text = EditPunto(ival)
                Case 15
                    Label6_16.Text = EditPunto(ival)
                Case 16
                    Label6_17.Text = EditPunto(ival)
                Case 17
                    Label6_18.Text = EditPunto(ival)
                Case 18
                    Label6_19.Text = EditPunto(ival)
                Case 19
                    Label6_20.Text = EditPunto(ival)
                Case 20
                    Label6_21.Text = EditPunto(ival)
                Case 21
                    Label6_22.Text = EditPunto(ival)
                Case 22
                    Label6_23.Text = EditPunto(ival)
                Case 23
                    Label6_24.Text = EditPunto(ival)
                Case 24
                    Label6_25.Text = EditPunto(ival)
                Case 25
                    Label6_26.Text = EditPunto(ival)
                Case 26
                    Label6_27.Text = EditPunto(ival)
                Case 27
                    Label6_28.Text = EditPunto(ival)
                Case 28
                    Label6_29.Text = EditPunto(ival)
                Case 29
                    Label6_30.Text = EditPunto(ival)
                Case 30
                    Label6_31.Text = EditPunto(ival)
                Case 31
                    Label6_32.Text = EditPunto(ival)
                Case 32
                    Label6_33.Text = EditPunto(ival)
                Case 33
                    Label6_34.Text = EditPunto(ival)
                Case 34
                    Label6_35.Text = EditPunto(ival)
                Case 35
                    Label6_36.Text = EditPunto(ival)
                Case 36
                    Label6_37.Text = EditPunto(ival)
                Case 37
                    Label6_38.Text = EditPunto(ival)
                Case 38
                    Label6_39.Text = EditPunto(ival)
                Case 39
                    Label6_40.Text = EditPunto(ival)
                Case 40
                    Label6_41.Text = EditPunto(ival)
                Case 41
                    Label6_42.Text = EditPunto(ival)
                Case 42
                    Label6_43.Text = EditPunto(ival)
                Case 43
                    Label6_44.Text = EditPunto(ival)
                Case 44
                    Label6_45.Text = EditPunto(ival)
                Case 45
                    Label6_46.Text = EditPunto(ival)
                Case 46
                    Label6_47.Text = EditPunto(ival)
                Case 47
                    Label6_48.Text = EditPunto(ival)
                Case 48
                    Label6_49.Text = EditPunto(ival)
                Case 49
                    Label6_50.Text = EditPunto(ival)
                Case 50
                    Label6_51.Text = EditPunto(ival)
                Case 51
                    Label6_52.Text = EditPunto(ival)
                Case 52
                    Label6_53.Text = EditPunto(ival)
                Case 53
                    Label6_54.Text = EditPunto(ival)
                Case 54
                    Label6_55.Text = EditPunto(ival)
                Case 55
                    Label6_56.Text = EditPunto(ival)
                Case 56
                    Label6_57.Text = EditPunto(ival)
                Case 57
                    Label6_58.Text = EditPunto(ival)
                Case 58
                    Label6_59.Text = EditPunto(ival)
                Case 59
                    Label6_60.Text = EditPunto(ival)
                Case 60
                    Label6_61.Text = EditPunto(ival)
                Case 61
                    Label6_62.Text = EditPunto(ival)
                Case 62
                    Label6_63.Text = EditPunto(ival)
                Case 63
                    Label6_64.Text = EditPunto(ival)
                Case 64
                    Label6_65.Text = EditPunto(ival)
                Case 65
                    Label6_66.Text = EditPunto(ival)
                Case 66
                    Label6_67.Text = EditPunto(ival)
                Case 67
                    Label6_68.Text = EditPunto(ival)
                Case 68
                    Label6_69.Text = EditPunto(ival)
                Case 69
                    Label6_70.Text = EditPunto(ival)
                    ' Label6_70 is the last label, so once it is written every shown value is
                    ' taken to carry the current RPUNTO. That shift becomes the baseline for later
                    ' rescales triggered by selector 50.
                    ag = RPUNTO
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Divides a raw integer by 10 to the power RPUNTO; for example, 1234 with RPUNTO 2 gives
    ''' 12.34, and RPUNTO 0 returns the value unchanged. The parameter is untyped, so the division
    ''' is late-bound, and the Double result becomes label text through implicit conversion.
    ''' </summary>
    Public Function EditPunto(ByVal CGdat) As Double
        EditPunto = CGdat / (10 ^ RPUNTO)
    End Function

End Class
