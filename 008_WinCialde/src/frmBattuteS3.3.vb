' Copies a number from one label into one of 140 grid labels whenever either of two source labels
' changes its text. A numeric code in a second label picks the target. Slabel0 carries the code
' and Slabel1 the value, so other code fills this pair by setting their Text and the handler
' routes the value. Codes 9921 to 9990 address the Label2_ series and codes 10121 to 10190 the
' Label6_ series, one label per code in order. A change to either source label reruns the same
' routing, so the write that follows the later of the two changes is the one that uses both
' current values.
Partial Public Class frmBattuteS3
    Inherits System.Windows.Forms.Form

#Region "Codice generato da Progettazione Windows Form "

#End Region 'Codice generato da Progettazione Windows Form 

    ''' <summary>
    ''' Handles both source labels, so filling code and value one after the other runs this twice.
    ''' The first run writes into the label chosen by the current code using whatever value Slabel1
    ''' holds at that moment. The second run repeats the write with the matching pair. Setting Text
    ''' to the string it already holds raises no TextChanged, so if the second assignment repeats
    ''' the current text, the result of the first run is what remains on screen.
    ''' </summary>
    Private Sub LabelA_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Slabel0.TextChanged, Slabel1.TextChanged
        ' Only the label that raised the event is checked. Disabling a source label lets code set
        ' its Text without any write, while a change on the other, still enabled label goes on
        ' writing. Enabled is read through late binding on an Object, which relies on Option
        ' Strict being Off.
        If sender.Enabled = False Then Exit Sub
        ' Both are Long, so the Double returned by Val is rounded to the nearest whole number on
        ' assignment, with exact halves going to the even neighbour: "12.5" becomes 12 and "13.5"
        ' becomes 14.
        Dim ModF As Long, GiocatoreTratto As Long
        ' Val reads only the leading numeric part of the text, so "9925abc" reads as 9925. Empty
        ' or non-numeric text gives 0, which matches neither range, so nothing is written.
        ModF = Val(Slabel0.Text)
        ' The value is held as a Long and turned back into text on assignment, so a fraction in
        ' Slabel1 never reaches the target: "7.6" is shown as "8".
        GiocatoreTratto = Val(Slabel1.Text)
        ' Codes outside the two inclusive ranges match no case and leave every target label
        ' unchanged, with no error raised.
        Select Case ModF
            Case 9921 To 9990  ' 70 righe
                ' Subtracting the range start gives a zero-based offset, and the label suffix is
                ' that offset plus one. Both bounds are included, so code 9921 gives offset 0 and
                ' writes Label2_1, while 9990 gives offset 69 and writes Label2_70.
                Select Case (ModF - 9921)
                    Case 0
                        ' Each target gets the value in the same form, with no check of its range
                        ' or sign, so a negative or zero value in Slabel1 is written as it stands.
                        Me.Label2_1.Text = GiocatoreTratto
                    Case 1
                        Me.Label2_2.Text = GiocatoreTratto
                    Case 2
                        Me.Label2_3.Text = GiocatoreTratto
                    Case 3
                        Me.Label2_4.Text = GiocatoreTratto
                    Case 4
                        Me.Label2_5.Text = GiocatoreTratto
                    Case 5
                        Me.Label2_6.Text = GiocatoreTratto
                    Case 6
                        Me.Label2_7.Text = GiocatoreTratto
                    Case 7
                        Me.Label2_8.Text = GiocatoreTratto
                    Case 8
                        Me.Label2_9.Text = GiocatoreTratto
                    Case 9
                        Me.Label2_10.Text = GiocatoreTratto
                    Case 10
                        Me.Label2_11.Text = GiocatoreTratto
                    Case 11
                        Me.Label2_12.Text = GiocatoreTratto
                    Case 12
                        Me.Label2_13.Text = GiocatoreTratto
                    Case 13
                        Me.Label2_14.Text = GiocatoreTratto
                    Case 14
                        Me.Label2_15.Text = GiocatoreTratto
                    Case 15
                        Me.Label2_16.Text = GiocatoreTratto
                    Case 16
                        Me.Label2_17.Text = GiocatoreTratto
                    Case 17
                        Me.Label2_18.Text = GiocatoreTratto
                    Case 18
                        Me.Label2_19.Text = GiocatoreTratto
                    Case 19
                        Me.Label2_20.Text = GiocatoreTratto
                    Case 20
                        Me.Label2_21.Text = GiocatoreTratto
                    Case 21
                        Me.Label2_22.Text = GiocatoreTratto
                    Case 22
                        Me.Label2_23.Text = GiocatoreTratto
                    Case 23
                        Me.Label2_24.Text = GiocatoreTratto
                    Case 24
                        Me.Label2_25.Text = GiocatoreTratto
                    Case 25
                        Me.Label2_26.Text = GiocatoreTratto
                    Case 26
                        Me.Label2_27.Text = GiocatoreTratto
                    Case 27
                        Me.Label2_28.Text = GiocatoreTratto
                    Case 28
                        Me.Label2_29.Text = GiocatoreTratto
                    Case 29
                        Me.Label2_30.Text = GiocatoreTratto
                    Case 30
                        Me.Label2_31.Text = GiocatoreTratto
                    Case 31
                        Me.Label2_32.Text = GiocatoreTratto
                    Case 32
                        Me.Label2_33.Text = GiocatoreTratto
                    Case 33
                        Me.Label2_34.Text = GiocatoreTratto
                    Case 34
                        Me.Label2_35.Text = GiocatoreTratto
                    Case 35
                        Me.Label2_36.Text = GiocatoreTratto
                    Case 36
                        Me.Label2_37.Text = GiocatoreTratto
                    Case 37
                        Me.Label2_38.Text = GiocatoreTratto
                    Case 38
                        Me.Label2_39.Text = GiocatoreTratto
                    Case 39
                        Me.Label2_40.Text = GiocatoreTratto
                    Case 40
                        Me.Label2_41.Text = GiocatoreTratto
                    Case 41
                        Me.Label2_42.Text = GiocatoreTratto
                    Case 42
                        Me.Label2_43.Text = GiocatoreTratto
                    Case 43
                        Me.Label2_44.Text = GiocatoreTratto
                    Case 44
                        Me.Label2_45.Text = GiocatoreTratto
                    Case 45
                        Me.Label2_46.Text = GiocatoreTratto
                    Case 46
                        Me.Label2_47.Text = GiocatoreTratto
                    Case 47
                        Me.Label2_48.Text = GiocatoreTratto
                    Case 48
                        Me.Label2_49.Text = GiocatoreTratto
                    Case 49
                        Me.Label2_50.Text = GiocatoreTratto
                    Case 50
                        Me.Label2_51.Text = GiocatoreTratto
                    Case 51
                        Me.Label2_52.Text = GiocatoreTratto
                    Case 52
                        Me.Label2_53.Text = GiocatoreTratto
                    Case 53
                        Me.Label2_54.Text = GiocatoreTratto
                    Case 54
                        Me.Label2_55.Text = GiocatoreTratto
                    Case 55
                        Me.Label2_56.Text = GiocatoreTratto
                    Case 56
                        Me.Label2_57.Text = GiocatoreTratto
                    Case 57
                        Me.Label2_58.Text = GiocatoreTratto
                    Case 58
                        Me.Label2_59.Text = GiocatoreTratto
                    Case 59
                        Me.Label2_60.Text = GiocatoreTratto
                    Case 60
                        Me.Label2_61.Text = GiocatoreTratto
                    Case 61
                        Me.Label2_62.Text = GiocatoreTratto
                    Case 62
                        Me.Label2_63.Text = GiocatoreTratto
                    Case 63
                        Me.Label2_64.Text = GiocatoreTratto
                    Case 64
                        Me.Label2_65.Text = GiocatoreTratto
                    Case 65
                        Me.Label2_66.Text = GiocatoreTratto
                    Case 66
                        Me.Label2_67.Text = GiocatoreTratto
                    Case 67
                        Me.Label2_68.Text = GiocatoreTratto
                    Case 68
                        Me.Label2_69.Text = GiocatoreTratto
                    Case 69
                        ' Offset 69 is the largest this range can produce, so every reachable
                        ' offset has a target and no inner Case Else is needed.
                        Me.Label2_70.Text = GiocatoreTratto
                End Select
            ' Same scheme with a base of 10121. The codes between the two ranges, 9991 to 10120,
            ' fall through both cases and are ignored.
            Case 10121 To 10190  ' 70 righe 
                ' Code 10150 gives offset 29 and writes Label6_30. Code 10190 gives offset 69 and
                ' writes Label6_70. Adding targets means widening this outer range and adding the
                ' inner case together, or the new codes never arrive here.
                Select Case (ModF - 10121)
                    Case 0
                        ' The first code of this range, 10121, lands here; a Label2_ target is
                        ' never touched by a code from this range.
                        Me.Label6_1.Text = GiocatoreTratto
                    Case 1
                        Me.Label6_2.Text = GiocatoreTratto
                    Case 2
                        Me.Label6_3.Text = GiocatoreTratto
                    Case 3
                        Me.Label6_4.Text = GiocatoreTratto
                    Case 4
                        Me.Label6_5.Text = GiocatoreTratto
                    Case 5
                        Me.Label6_6.Text = GiocatoreTratto
                    Case 6
                        Me.Label6_7.Text = GiocatoreTratto
                    Case 7
                        Me.Label6_8.Text = GiocatoreTratto
                    Case 8
                        Me.Label6_9.Text = GiocatoreTratto
                    Case 9
                        Me.Label6_10.Text = GiocatoreTratto
                    Case 10
                        Me.Label6_11.Text = GiocatoreTratto
                    Case 11
                        Me.Label6_12.Text = GiocatoreTratto
                    Case 12
                        Me.Label6_13.Text = GiocatoreTratto
                    Case 13
                        Me.Label6_14.Text = GiocatoreTratto
                    Case 14
                        Me.Label6_15.Text = GiocatoreTratto
                    Case 15
                        Me.Label6_16.Text = GiocatoreTratto
                    Case 16
                        Me.Label6_17.Text = GiocatoreTratto
                    Case 17
                        Me.Label6_18.Text = GiocatoreTratto
                    Case 18
                        Me.Label6_19.Text = GiocatoreTratto
                    Case 19
                        Me.Label6_20.Text = GiocatoreTratto
                    Case 20
                        Me.Label6_21.Text = GiocatoreTratto
                    Case 21
                        Me.Label6_22.Text = GiocatoreTratto
                    Case 22
                        Me.Label6_23.Text = GiocatoreTratto
                    Case 23
                        Me.Label6_24.Text = GiocatoreTratto
                    Case 24
                        Me.Label6_25.Text = GiocatoreTratto
                    Case 25
                        Me.Label6_26.Text = GiocatoreTratto
                    Case 26
                        Me.Label6_27.Text = GiocatoreTratto
                    Case 27
                        Me.Label6_28.Text = GiocatoreTratto
                    Case 28
                        Me.Label6_29.Text = GiocatoreTratto
                    Case 29
                        Me.Label6_30.Text = GiocatoreTratto
                    Case 30
                        Me.Label6_31.Text = GiocatoreTratto
                    Case 31
                        Me.Label6_32.Text = GiocatoreTratto
                    Case 32
                        Me.Label6_33.Text = GiocatoreTratto
                    Case 33
                        Me.Label6_34.Text = GiocatoreTratto
                    Case 34
                        Me.Label6_35.Text = GiocatoreTratto
                    Case 35
                        Me.Label6_36.Text = GiocatoreTratto
                    Case 36
                        Me.Label6_37.Text = GiocatoreTratto
                    Case 37
                        Me.Label6_38.Text = GiocatoreTratto
                    Case 38
                        Me.Label6_39.Text = GiocatoreTratto
                    Case 39
                        Me.Label6_40.Text = GiocatoreTratto
                    Case 40
                        Me.Label6_41.Text = GiocatoreTratto
                    Case 41
                        Me.Label6_42.Text = GiocatoreTratto
                    Case 42
                        Me.Label6_43.Text = GiocatoreTratto
                    Case 43
                        Me.Label6_44.Text = GiocatoreTratto
                    Case 44
                        Me.Label6_45.Text = GiocatoreTratto
                    Case 45
                        Me.Label6_46.Text = GiocatoreTratto
                    Case 46
                        Me.Label6_47.Text = GiocatoreTratto
                    Case 47
                        Me.Label6_48.Text = GiocatoreTratto
                    Case 48
                        Me.Label6_49.Text = GiocatoreTratto
                    Case 49
                        Me.Label6_50.Text = GiocatoreTratto
                    Case 50
                        Me.Label6_51.Text = GiocatoreTratto
                    Case 51
                        Me.Label6_52.Text = GiocatoreTratto
                    Case 52
                        Me.Label6_53.Text = GiocatoreTratto
                    Case 53
                        Me.Label6_54.Text = GiocatoreTratto
                    Case 54
                        Me.Label6_55.Text = GiocatoreTratto
                    Case 55
                        Me.Label6_56.Text = GiocatoreTratto
                    Case 56
                        Me.Label6_57.Text = GiocatoreTratto
                    Case 57
                        Me.Label6_58.Text = GiocatoreTratto
                    Case 58
                        Me.Label6_59.Text = GiocatoreTratto
                    Case 59
                        Me.Label6_60.Text = GiocatoreTratto
                    Case 60
                        Me.Label6_61.Text = GiocatoreTratto
                    Case 61
                        Me.Label6_62.Text = GiocatoreTratto
                    Case 62
                        Me.Label6_63.Text = GiocatoreTratto
                    Case 63
                        Me.Label6_64.Text = GiocatoreTratto
                    Case 64
                        Me.Label6_65.Text = GiocatoreTratto
                    Case 65
                        Me.Label6_66.Text = GiocatoreTratto
                    Case 66
                        Me.Label6_67.Text = GiocatoreTratto
                    Case 67
                        Me.Label6_68.Text = GiocatoreTratto
                    Case 68
                        Me.Label6_69.Text = GiocatoreTratto
                    Case 69
                        ' This is the last reachable target, matching the top of the outer range
                        ' at code 10190.
                        Me.Label6_70.Text = GiocatoreTratto
                End Select
        End Select
    End Sub
End Class
