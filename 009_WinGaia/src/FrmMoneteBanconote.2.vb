' Copies pairs of numbers from the texts of two labels into two sets of 16 value rows (text box
' plus scroll bar) and two groups of NumericUpDown switches with On/Off labels. The first label's
' number chooses the branch and the second supplies the value. The handler shares form-level
' fields with the rest of the class: the decimal count RPUNTO, the last applied count J, two bit
' masks, the counter H and the flags NoWrite and Prima. Each run that lands on a value row adds
' one to H. When H reaches 32, the form re-enables every control in both group boxes and calls
' EnableComponent for both masks.
Imports System.Windows.Forms.DataVisualization.Charting
Partial Public Class FrmMoneteBanconote
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Both labels raise this handler, and each run rereads both texts. Changing the first label
    ''' and then the second runs the branch twice: first with the old value, then with the new one.
    ''' </summary>
    Private Sub LabelA_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Slabel0.TextChanged, Slabel1.TextChanged

        Dim Cntrl As Control
        Dim VirtualValue1 As Long
        Dim VirtualValue2 As Long

        ' sender is typed Object, so Enabled is resolved at run time. A disabled label ends the
        ' run before NoWrite is set and before H is checked.
        If sender.Enabled = False Then Exit Sub
        ' NoWrite stays True while the controls below are filled in. It is cleared after the
        ' Select, so anything that reads it during this run sees an update in progress.
        NoWrite = True

        ' Val parses only the leading numeric part of the text and gives 0 for empty or
        ' non-numeric text. Storing the Double in a Long rounds it. A first value of 0 matches no
        ' Case, so that run only reaches the H check.
        VirtualValue1 = Val(Slabel0.Text)
        VirtualValue2 = Val(Slabel1.Text)

        '-------------------------------------------------------------------------------------------
        '//  Valutazione per lo Start del Byte e Cambio Decimali
        '-------------------------------------------------------------------------------------------

        Select Case VirtualValue1

            ' Sets how many decimal places every row value is shown with.
            Case 3152

                RPUNTO = VirtualValue2

                ' J holds the decimal count last applied, so all 32 boxes are rebuilt only when
                ' the count changes. Receiving the same count again does nothing.
                If RPUNTO <> J Then

                    ' Each box is rebuilt from its own scroll bar as (Value + 32768) / 10^RPUNTO.
                    ' For example, a Value of -31768 gives 1000, and with RPUNTO = 2 the box shows
                    ' 10. The Double becomes text implicitly, so the decimal separator follows the
                    ' current culture.
                    TextBox1_0.Text = ((HScrollBar1_0.Value + 32768) / ((10 ^ RPUNTO)))
                    TextBox1_1.Text = ((HScrollBar1_1.Value + 32768) / ((10 ^ RPUNTO)))
                    TextBox1_2.Text = ((HScrollBar1_2.Value + 32768) / ((10 ^ RPUNTO)))
                    TextBox1_3.Text = ((HScrollBar1_3.Value + 32768) / ((10 ^ RPUNTO)))
                    TextBox1_4.Text = ((HScrollBar1_4.Value + 32768) / ((10 ^ RPUNTO)))
                    TextBox1_5.Text = ((HScrollBar1_5.Value + 32768) / ((10 ^ RPUNTO)))
                    TextBox1_6.Text = ((HScrollBar1_6.Value + 32768) / ((10 ^ RPUNTO)))
                    TextBox1_7.Text = ((HScrollBar1_7.Value + 32768) / ((10 ^ RPUNTO)))
                    TextBox1_8.Text = ((HScrollBar1_8.Value + 32768) / ((10 ^ RPUNTO)))
                    TextBox1_9.Text = ((HScrollBar1_9.Value + 32768) / ((10 ^ RPUNTO)))
                    TextBox1_10.Text = ((HScrollBar1_10.Value + 32768) / ((10 ^ RPUNTO)))
                    TextBox1_11.Text = ((HScrollBar1_11.Value + 32768) / ((10 ^ RPUNTO)))
                    TextBox1_12.Text = ((HScrollBar1_12.Value + 32768) / ((10 ^ RPUNTO)))
                    TextBox1_13.Text = ((HScrollBar1_13.Value + 32768) / ((10 ^ RPUNTO)))
                    TextBox1_14.Text = ((HScrollBar1_14.Value + 32768) / ((10 ^ RPUNTO)))
                    TextBox1_15.Text = ((HScrollBar1_15.Value + 32768) / ((10 ^ RPUNTO)))

                    ' The same rebuild for the second set of 16 rows, with the same offset and
                    ' scale.
                    TextBox2_0.Text = ((HScrollBar2_0.Value + 32768) / ((10 ^ RPUNTO)))
                    TextBox2_1.Text = ((HScrollBar2_1.Value + 32768) / ((10 ^ RPUNTO)))
                    TextBox2_2.Text = ((HScrollBar2_2.Value + 32768) / ((10 ^ RPUNTO)))
                    TextBox2_3.Text = ((HScrollBar2_3.Value + 32768) / ((10 ^ RPUNTO)))
                    TextBox2_4.Text = ((HScrollBar2_4.Value + 32768) / ((10 ^ RPUNTO)))
                    TextBox2_5.Text = ((HScrollBar2_5.Value + 32768) / ((10 ^ RPUNTO)))
                    TextBox2_6.Text = ((HScrollBar2_6.Value + 32768) / ((10 ^ RPUNTO)))
                    TextBox2_7.Text = ((HScrollBar2_7.Value + 32768) / ((10 ^ RPUNTO)))
                    TextBox2_8.Text = ((HScrollBar2_8.Value + 32768) / ((10 ^ RPUNTO)))
                    TextBox2_9.Text = ((HScrollBar2_9.Value + 32768) / ((10 ^ RPUNTO)))
                    TextBox2_10.Text = ((HScrollBar2_10.Value + 32768) / ((10 ^ RPUNTO)))
                    TextBox2_11.Text = ((HScrollBar2_11.Value + 32768) / ((10 ^ RPUNTO)))
                    TextBox2_12.Text = ((HScrollBar2_12.Value + 32768) / ((10 ^ RPUNTO)))
                    TextBox2_13.Text = ((HScrollBar2_13.Value + 32768) / ((10 ^ RPUNTO)))
                    TextBox2_14.Text = ((HScrollBar2_14.Value + 32768) / ((10 ^ RPUNTO)))
                    TextBox2_15.Text = ((HScrollBar2_15.Value + 32768) / ((10 ^ RPUNTO)))

                    ' Recorded only after all 32 boxes are rewritten, so a later identical count
                    ' is skipped.
                    J = RPUNTO

                End If

            Case 3202

                ' Bit n of this mask drives the GroupBox1 switch whose name ends in _n and, for n
                ' from 0 to 15, the label ENAML_n.
                ABIMONETA = VirtualValue2

                ' Only NumericUpDown children of GroupBox1 are visited. Any other control in the
                ' box is left unchanged.
                For Each Cntrl In GroupBox1.Controls

                    If TypeOf Cntrl Is NumericUpDown Then

                        Nome = CType(Cntrl, NumericUpDown).Name
                        ' The index is everything after the first underscore. For a name like
                        ' X_12, InStr returns 2 and Mid takes 2 characters from position 3, giving
                        ' "12". A name with no underscore yields the whole name, and CInt then
                        ' fails on it.
                        Indice = Mid(Nome, InStr(Nome, "_") + 1, Len(Nome) - InStr(Nome, "_"))

                        ' 2 ^ n is a Double and is converted to Long for the bitwise And. With a
                        ' mask of 5, indices 0 and 2 test non-zero and are set On, while index 1
                        ' tests zero and is set Off.
                        If (ABIMONETA And (2 ^ CInt(Indice))) <> 0 Then

                            ' The switch shows the bit as 1, and the matching label below shows
                            ' On.
                            CType(Cntrl, NumericUpDown).Value = 1

                            ' Only indices 0 to 15 have a label here. A switch with a higher index
                            ' still gets its value but changes no label.
                            Select Case Indice

                                Case 0
                                    ENAML_0.Text = "On"
                                Case 1
                                    ENAML_1.Text = "On"
                                Case 2
                                    ENAML_2.Text = "On"
                                Case 3
                                    ENAML_3.Text = "On"
                                Case 4
                                    ENAML_4.Text = "On"
                                Case 5
                                    ENAML_5.Text = "On"
                                Case 6
                                    ENAML_6.Text = "On"
                                Case 7
                                    ENAML_7.Text = "On"
                                Case 8
                                    ENAML_8.Text = "On"
                                Case 9
                                    ENAML_9.Text = "On"
                                Case 10
                                    ENAML_10.Text = "On"
                                Case 11
                                    ENAML_11.Text = "On"
                                Case 12
                                    ENAML_12.Text = "On"
                                Case 13
                                    ENAML_13.Text = "On"
                                Case 14
                                    ENAML_14.Text = "On"
                                Case 15
                                    ENAML_15.Text = "On"

                            End Select

                        Else

                            ' The bit is clear, so the switch shows 0 and its label below shows
                            ' Off.
                            CType(Cntrl, NumericUpDown).Value = 0

                            Select Case Indice

                                Case 0
                                    ENAML_0.Text = "Off"
                                Case 1
                                    ENAML_1.Text = "Off"
                                Case 2
                                    ENAML_2.Text = "Off"
                                Case 3
                                    ENAML_3.Text = "Off"
                                Case 4
                                    ENAML_4.Text = "Off"
                                Case 5
                                    ENAML_5.Text = "Off"
                                Case 6
                                    ENAML_6.Text = "Off"
                                Case 7
                                    ENAML_7.Text = "Off"
                                Case 8
                                    ENAML_8.Text = "Off"
                                Case 9
                                    ENAML_9.Text = "Off"
                                Case 10
                                    ENAML_10.Text = "Off"
                                Case 11
                                    ENAML_11.Text = "Off"
                                Case 12
                                    ENAML_12.Text = "Off"
                                Case 13
                                    ENAML_13.Text = "Off"
                                Case 14
                                    ENAML_14.Text = "Off"
                                Case 15
                                    ENAML_15.Text = "Off"

                            End Select

                        End If

                    End If

                Next

                ' While Prima is True this call is skipped. EnableComponent runs for this mask
                ' once H reaches 32.
                If Prima = False Then Call EnableComponent(3202)

            ' Sixteen consecutive first values address the first set of rows, and the offset from
            ' the start of the range picks the row. For example, 3173 gives row 3.
            Case 3170 To 3185

                Indice = VirtualValue1 - 3170

                Select Case Indice

                    Case 0
                        ' EditControl gets the box, its scroll bar and the raw value. The box text
                        ' is then overwritten with the scaled value: 1250 with RPUNTO = 2 shows
                        ' 12.5. No 32768 offset is applied in this branch.
                        Call EditControl(TextBox1_0, HScrollBar1_0, VirtualValue2, False, True)
                        TextBox1_0.Text = (VirtualValue2 / (10 ^ RPUNTO))
                    Case 1
                        Call EditControl(TextBox1_1, HScrollBar1_1, VirtualValue2, False, True)
                        TextBox1_1.Text = (VirtualValue2 / (10 ^ RPUNTO))
                    Case 2
                        Call EditControl(TextBox1_2, HScrollBar1_2, VirtualValue2, False, True)
                        TextBox1_2.Text = (VirtualValue2 / (10 ^ RPUNTO))
                    Case 3
                        Call EditControl(TextBox1_3, HScrollBar1_3, VirtualValue2, False, True)
                        TextBox1_3.Text = (VirtualValue2 / (10 ^ RPUNTO))
                    Case 4
                        Call EditControl(TextBox1_4, HScrollBar1_4, VirtualValue2, False, True)
                        TextBox1_4.Text = (VirtualValue2 / (10 ^ RPUNTO))
                    Case 5
                        Call EditControl(TextBox1_5, HScrollBar1_5, VirtualValue2, False, True)
                        TextBox1_5.Text = (VirtualValue2 / (10 ^ RPUNTO))
                    Case 6
                        Call EditControl(TextBox1_6, HScrollBar1_6, VirtualValue2, False, True)
                        TextBox1_6.Text = (VirtualValue2 / (10 ^ RPUNTO))
                    Case 7
                        Call EditControl(TextBox1_7, HScrollBar1_7, VirtualValue2, False, True)
                        TextBox1_7.Text = (VirtualValue2 / (10 ^ RPUNTO))
                    Case 8
                        Call EditControl(TextBox1_8, HScrollBar1_8, VirtualValue2, False, True)
                        TextBox1_8.Text = (VirtualValue2 / (10 ^ RPUNTO))
                    Case 9
                        Call EditControl(TextBox1_9, HScrollBar1_9, VirtualValue2, False, True)
                        TextBox1_9.Text = (VirtualValue2 / (10 ^ RPUNTO))
                    Case 10
                        Call EditControl(TextBox1_10, HScrollBar1_10, VirtualValue2, False, True)
                        TextBox1_10.Text = (VirtualValue2 / (10 ^ RPUNTO))
                    Case 11
                        Call EditControl(TextBox1_11, HScrollBar1_11, VirtualValue2, False, True)
                        TextBox1_11.Text = (VirtualValue2 / (10 ^ RPUNTO))
                    Case 12
                        Call EditControl(TextBox1_12, HScrollBar1_12, VirtualValue2, False, True)
                        TextBox1_12.Text = (VirtualValue2 / (10 ^ RPUNTO))
                    Case 13
                        Call EditControl(TextBox1_13, HScrollBar1_13, VirtualValue2, False, True)
                        TextBox1_13.Text = (VirtualValue2 / (10 ^ RPUNTO))
                    Case 14
                        Call EditControl(TextBox1_14, HScrollBar1_14, VirtualValue2, False, True)
                        TextBox1_14.Text = (VirtualValue2 / (10 ^ RPUNTO))
                    Case 15
                        Call EditControl(TextBox1_15, HScrollBar1_15, VirtualValue2, False, True)
                        TextBox1_15.Text = (VirtualValue2 / (10 ^ RPUNTO))


                End Select

                ' H counts every run that lands in either row range, including repeats of the same
                ' row and runs caused by either label. It does not count distinct rows.
                H = H + 1

            ' Second mask, handled like the first one but over GroupBox2 and the labels ENABL_n.
            Case 3236

                ABIBANCONOTE = VirtualValue2

                For Each Cntrl In GroupBox2.Controls

                    If TypeOf Cntrl Is NumericUpDown Then

                        Nome = CType(Cntrl, NumericUpDown).Name
                        ' The index is parsed from the name the same way as for the first group,
                        ' so a name without an underscore fails in CInt.
                        Indice = Mid(Nome, InStr(Nome, "_") + 1, Len(Nome) - InStr(Nome, "_"))

                        ' Same bit test as for the first group. A mask of 6 sets indices 1 and 2
                        ' On and leaves index 0 and the rest Off.
                        If (ABIBANCONOTE And (2 ^ CInt(Indice))) <> 0 Then

                            CType(Cntrl, NumericUpDown).Value = 1

                            ' As in the first group, only indices 0 to 15 get a label update.
                            Select Case Indice

                                Case 0
                                    ENABL_0.Text = "On"
                                Case 1
                                    ENABL_1.Text = "On"
                                Case 2
                                    ENABL_2.Text = "On"
                                Case 3
                                    ENABL_3.Text = "On"
                                Case 4
                                    ENABL_4.Text = "On"
                                Case 5
                                    ENABL_5.Text = "On"
                                Case 6
                                    ENABL_6.Text = "On"
                                Case 7
                                    ENABL_7.Text = "On"
                                Case 8
                                    ENABL_8.Text = "On"
                                Case 9
                                    ENABL_9.Text = "On"
                                Case 10
                                    ENABL_10.Text = "On"
                                Case 11
                                    ENABL_11.Text = "On"
                                Case 12
                                    ENABL_12.Text = "On"
                                Case 13
                                    ENABL_13.Text = "On"
                                Case 14
                                    ENABL_14.Text = "On"
                                Case 15
                                    ENABL_15.Text = "On"

                            End Select

                        Else

                            CType(Cntrl, NumericUpDown).Value = 0

                            Select Case Indice

                                Case 0
                                    ENABL_0.Text = "Off"
                                Case 1
                                    ENABL_1.Text = "Off"
                                Case 2
                                    ENABL_2.Text = "Off"
                                Case 3
                                    ENABL_3.Text = "Off"
                                Case 4
                                    ENABL_4.Text = "Off"
                                Case 5
                                    ENABL_5.Text = "Off"
                                Case 6
                                    ENABL_6.Text = "Off"
                                Case 7
                                    ENABL_7.Text = "Off"
                                Case 8
                                    ENABL_8.Text = "Off"
                                Case 9
                                    ENABL_9.Text = "Off"
                                Case 10
                                    ENABL_10.Text = "Off"
                                Case 11
                                    ENABL_11.Text = "Off"
                                Case 12
                                    ENABL_12.Text = "Off"
                                Case 13
                                    ENABL_13.Text = "Off"
                                Case 14
                                    ENABL_14.Text = "Off"
                                Case 15
                                    ENABL_15.Text = "Off"

                            End Select

                        End If

                    End If

                Next

                ' EnableComponent for this mask is deferred while Prima is True, exactly as for
                ' the first mask.
                If Prima = False Then Call EnableComponent(3236)

            ' Sixteen first values for the second set of rows; the row is the first value minus
            ' 3204, so 3219 gives row 15.
            Case 3204 To 3219

                ' Values outside 0 to 15 cannot occur here because the Case range above bounds the
                ' offset.
                Indice = VirtualValue1 - 3204

                Select Case Indice

                    Case 0
                        Call EditControl(TextBox2_0, HScrollBar2_0, VirtualValue2, False, True)
                        ' The same scaled display as in the first set: the raw value divided by
                        ' 10^RPUNTO, with no offset.
                        TextBox2_0.Text = (VirtualValue2 / (10 ^ RPUNTO))
                    Case 1
                        Call EditControl(TextBox2_1, HScrollBar2_1, VirtualValue2, False, True)
                        TextBox2_1.Text = (VirtualValue2 / (10 ^ RPUNTO))
                    Case 2
                        Call EditControl(TextBox2_2, HScrollBar2_2, VirtualValue2, False, True)
                        TextBox2_2.Text = (VirtualValue2 / (10 ^ RPUNTO))
                    Case 3
                        Call EditControl(TextBox2_3, HScrollBar2_3, VirtualValue2, False, True)
                        TextBox2_3.Text = (VirtualValue2 / (10 ^ RPUNTO))
                    Case 4
                        Call EditControl(TextBox2_4, HScrollBar2_4, VirtualValue2, False, True)
                        TextBox2_4.Text = (VirtualValue2 / (10 ^ RPUNTO))
                    Case 5
                        Call EditControl(TextBox2_5, HScrollBar2_5, VirtualValue2, False, True)
                        TextBox2_5.Text = (VirtualValue2 / (10 ^ RPUNTO))
                    Case 6
                        Call EditControl(TextBox2_6, HScrollBar2_6, VirtualValue2, False, True)
                        TextBox2_6.Text = (VirtualValue2 / (10 ^ RPUNTO))
                    Case 7
                        Call EditControl(TextBox2_7, HScrollBar2_7, VirtualValue2, False, True)
                        TextBox2_7.Text = (VirtualValue2 / (10 ^ RPUNTO))
                    Case 8
                        Call EditControl(TextBox2_8, HScrollBar2_8, VirtualValue2, False, True)
                        TextBox2_8.Text = (VirtualValue2 / (10 ^ RPUNTO))
                    Case 9
                        Call EditControl(TextBox2_9, HScrollBar2_9, VirtualValue2, False, True)
                        TextBox2_9.Text = (VirtualValue2 / (10 ^ RPUNTO))
                    Case 10
                        Call EditControl(TextBox2_10, HScrollBar2_10, VirtualValue2, False, True)
                        TextBox2_10.Text = (VirtualValue2 / (10 ^ RPUNTO))
                    Case 11
                        Call EditControl(TextBox2_11, HScrollBar2_11, VirtualValue2, False, True)
                        TextBox2_11.Text = (VirtualValue2 / (10 ^ RPUNTO))
                    Case 12
                        Call EditControl(TextBox2_12, HScrollBar2_12, VirtualValue2, False, True)
                        TextBox2_12.Text = (VirtualValue2 / (10 ^ RPUNTO))
                    Case 13
                        Call EditControl(TextBox2_13, HScrollBar2_13, VirtualValue2, False, True)
                        TextBox2_13.Text = (VirtualValue2 / (10 ^ RPUNTO))
                    Case 14
                        Call EditControl(TextBox2_14, HScrollBar2_14, VirtualValue2, False, True)
                        TextBox2_14.Text = (VirtualValue2 / (10 ^ RPUNTO))
                    Case 15
                        Call EditControl(TextBox2_15, HScrollBar2_15, VirtualValue2, False, True)
                        TextBox2_15.Text = (VirtualValue2 / (10 ^ RPUNTO))
                End Select

                ' Both row ranges add to the same H, so the 32 runs can come from either set in
                ' any mix.
                H = H + 1

            Case 3132

                ' Both group boxes are enabled only for values 0, 4 or 5. Any other value disables
                ' them, and a disabled GroupBox also blocks input to the controls inside it.
                If VirtualValue2 = 0 Or VirtualValue2 = 4 Or VirtualValue2 = 5 Then
                    GroupBox1.Enabled = True
                    GroupBox2.Enabled = True
                Else
                    GroupBox1.Enabled = False
                    GroupBox2.Enabled = False
                End If

        End Select

        ' Cleared after every branch, including runs whose first value matched no Case.
        NoWrite = False

        ' This check runs after every run that gets past the Enabled test, not only after row
        ' runs. H grows by one at a time, so it stops exactly at 32.
        If H = 32 Then

            ' Resetting H starts a new count of 32 row runs. Setting Prima to False lets the mask
            ' branches call EnableComponent directly from now on.
            H = 0 : Prima = False

            ' Every child of both boxes is re-enabled, not only the switches. This happens
            ' regardless of whether the boxes themselves are currently enabled.
            For Each Cntrl In GroupBox1.Controls
                Cntrl.Enabled = True
            Next

            For Each Cntrl In GroupBox2.Controls
                Cntrl.Enabled = True
            Next

            ' Applies both masks now, since the mask branches skipped these calls while Prima was
            ' True.
            Call EnableComponent(3202)
            Call EnableComponent(3236)

        End If

    End Sub

End Class
