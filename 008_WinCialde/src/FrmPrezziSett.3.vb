Partial Public Class FrmPrezziSett
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Form-level counter of calls to the label handler below whose register fell in one of the
    ''' fourteen ranges. As an Integer field it starts at 0 when the form is created and keeps its
    ''' value between events, so one full read of seventy registers can arrive over many separate
    ''' TextChanged calls. Within this handler it is reset only when it reaches exactly 70. A read
    ''' that stops short leaves its partial count in place, and the next read adds to that count
    ''' instead of starting from zero.
    ''' </summary>
    Dim ae As Integer

    ''' <summary>
    ''' Handles a change to either label. Slabel0 carries the register number and Slabel1 the value
    ''' read from it, and both are read on every call. A pair is therefore processed once per label
    ''' change. A call made after only one label has changed works with one new text and one old
    ''' text, and the later call overwrites the field.
    ''' </summary>
    Private Sub LabelA_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Slabel1.TextChanged, Slabel0.TextChanged

        ' sender is late-bound here. The early Return comes before NoWrite and the ae check. A
        ' change on a disabled label neither writes a field nor counts, and it cannot unlock the
        ' screen.
        If sender.Enabled = False Then
            ' Enabled is resolved at run time because sender is typed as Object, which the
            ' language allows only when Option Strict is Off for this file. Both handled labels
            ' expose Enabled, so the lookup succeeds for them. A different sender wired to this
            ' handler without that member would raise MissingMemberException here, before NoWrite
            ' is touched.
            Return
        End If

        ' NoWrite stays True across every EditControl call below and goes back to False only at
        ' the end of the handler. With no Try/Finally here, an exception from EditControl leaves
        ' it True.
        NoWrite = True

        ' Long leaves room for any whole number Val can produce up to about nine quintillion. A
        ' text beyond that range makes the implicit Double-to-Long conversion throw
        ' OverflowException, and that happens after NoWrite has already been set to True.
        Dim iType As Long
        ' Holds the value passed unchanged to whichever EditControl call the register selects. It
        ' is computed even when the register matches no range, and in that case it is simply
        ' dropped when the handler ends.
        Dim iValue As Long

        ' Val reads the leading number of the text and gives 0 for empty or non-numeric text,
        ' which matches no range. The Double it returns is rounded into a Long, so "7200.6"
        ' becomes 7201.
        iType = Val(Slabel0.Text)
        ' The implicit conversion rounds halves to the nearest even whole number, as CLng does, so
        ' "7193.5" becomes 7194 and "7194.5" also becomes 7194. A leading minus sign is kept, so
        ' "-12" gives -12. Val stops at the first character it cannot read, so "15abc" gives 15.
        ' The handler applies no limit of its own to the value before passing it on.
        iValue = Val(Slabel1.Text)

        ' Two register blocks feed the same seventy fields: 7193-7262 and 7393-7462. Each maps, in
        ' runs of ten, onto groups 1 to 7. A number in the gap 7263-7392 or outside both blocks
        ' writes no field and does not count toward ae.
        Select Case iType

            ' Case ranges are inclusive at both ends, so each covers exactly ten registers. The
            ' fourteen ranges do not overlap, so at most one runs per call and their order in the
            ' list does not decide which one wins. A new range that overlapped an existing one
            ' would be shadowed by whichever came first.
            Case 7193 To 7202

                ' Index within group one. For example, 7193 gives 0 and 7202 gives 9.
                Select Case iType - 7193
                    ' The outer Case bounds iType to 7193-7202, so this difference is always 0 to
                    ' 9 and every possible value has its own Case. No Case Else is needed here or
                    ' in any of the thirteen inner Selects that follow, because each is bounded by
                    ' its outer Case in the same way.
                    Case 0
                        ' Each call passes a text box together with the scroll bar of the same
                        ' suffix, plus the same value and the same two False flags used in all
                        ' seventy calls. Only the control pair differs from one Case to the next.
                        ' If EditControl assigns the text box's Text, that box's TextChanged
                        ' handlers run synchronously inside this call while NoWrite is still True.
                        Routine.EditControl(TextBox1_0, HScrollBar1_0, iValue, False, False)
                        ' Tag is taken from Text after EditControl has run, so it holds the text
                        ' EditControl produced, not the raw iValue. The same three steps repeat
                        ' for every one of the seventy fields.
                        TextBox1_0.Tag = TextBox1_0.Text
                        ' Every load sets the color back to white, whatever it was before.
                        TextBox1_0.BackColor = Color.White
                    ' Case 1 is reached by register 7194 here and by 7394 in the mirrored block
                    ' further down. Both write TextBox1_1, so whichever arrives later sets its
                    ' text, Tag and color.
                    Case 1
                        Routine.EditControl(TextBox1_1, HScrollBar1_1, iValue, False, False)
                        TextBox1_1.Tag = TextBox1_1.Text
                        TextBox1_1.BackColor = Color.White
                    Case 2
                        Routine.EditControl(TextBox1_2, HScrollBar1_2, iValue, False, False)
                        TextBox1_2.Tag = TextBox1_2.Text
                        TextBox1_2.BackColor = Color.White
                    Case 3
                        Routine.EditControl(TextBox1_3, HScrollBar1_3, iValue, False, False)
                        TextBox1_3.Tag = TextBox1_3.Text
                        TextBox1_3.BackColor = Color.White
                    Case 4
                        Routine.EditControl(TextBox1_4, HScrollBar1_4, iValue, False, False)
                        TextBox1_4.Tag = TextBox1_4.Text
                        TextBox1_4.BackColor = Color.White
                    Case 5
                        Routine.EditControl(TextBox1_5, HScrollBar1_5, iValue, False, False)
                        TextBox1_5.Tag = TextBox1_5.Text
                        TextBox1_5.BackColor = Color.White
                    Case 6
                        Routine.EditControl(TextBox1_6, HScrollBar1_6, iValue, False, False)
                        TextBox1_6.Tag = TextBox1_6.Text
                        TextBox1_6.BackColor = Color.White
                    Case 7
                        Routine.EditControl(TextBox1_7, HScrollBar1_7, iValue, False, False)
                        TextBox1_7.Tag = TextBox1_7.Text
                        TextBox1_7.BackColor = Color.White
                    Case 8
                        Routine.EditControl(TextBox1_8, HScrollBar1_8, iValue, False, False)
                        TextBox1_8.Tag = TextBox1_8.Text
                        TextBox1_8.BackColor = Color.White
                    Case 9
                        Routine.EditControl(TextBox1_9, HScrollBar1_9, iValue, False, False)
                        TextBox1_9.Tag = TextBox1_9.Text
                        ' Case 9 is register 7202, the last of group one. Register 7203 falls to
                        ' the next outer Case and group two.
                        TextBox1_9.BackColor = Color.White
                End Select

                ' One increment per matched call. A repeated register, or a second call for the
                ' same register when its other label changes, counts again.
                ae += 1

            ' Group two covers 7203-7212 and writes the TextBox2_ and HScrollBar2_ pairs.
            Case 7203 To 7212

                ' This works out to iType - 7203. For example, 7206 gives 3, selecting TextBox2_3
                ' and HScrollBar2_3.
                Select Case iType - 7203 + 10 - 10
                    Case 0
                        ' Register 7203 arrives here as index 0. Like every other branch, this
                        ' step has no error handling around it. An exception from EditControl
                        ' skips the Tag and color steps for this field, and it also skips the ae
                        ' increment below.
                        Routine.EditControl(TextBox2_0, HScrollBar2_0, iValue, False, False)
                        ' Tag is typed Object and receives the Text string here, so any code that
                        ' reads it back gets a String boxed as Object.
                        TextBox2_0.Tag = TextBox2_0.Text
                        ' BackColor is set last, so any color EditControl might give the box
                        ' during the call is replaced with white.
                        TextBox2_0.BackColor = Color.White
                    Case 1
                        Routine.EditControl(TextBox2_1, HScrollBar2_1, iValue, False, False)
                        TextBox2_1.Tag = TextBox2_1.Text
                        TextBox2_1.BackColor = Color.White
                    Case 2
                        Routine.EditControl(TextBox2_2, HScrollBar2_2, iValue, False, False)
                        TextBox2_2.Tag = TextBox2_2.Text
                        TextBox2_2.BackColor = Color.White
                    Case 3
                        Routine.EditControl(TextBox2_3, HScrollBar2_3, iValue, False, False)
                        TextBox2_3.Tag = TextBox2_3.Text
                        TextBox2_3.BackColor = Color.White
                    Case 4
                        Routine.EditControl(TextBox2_4, HScrollBar2_4, iValue, False, False)
                        TextBox2_4.Tag = TextBox2_4.Text
                        TextBox2_4.BackColor = Color.White
                    Case 5
                        Routine.EditControl(TextBox2_5, HScrollBar2_5, iValue, False, False)
                        TextBox2_5.Tag = TextBox2_5.Text
                        TextBox2_5.BackColor = Color.White
                    Case 6
                        Routine.EditControl(TextBox2_6, HScrollBar2_6, iValue, False, False)
                        TextBox2_6.Tag = TextBox2_6.Text
                        TextBox2_6.BackColor = Color.White
                    Case 7
                        Routine.EditControl(TextBox2_7, HScrollBar2_7, iValue, False, False)
                        TextBox2_7.Tag = TextBox2_7.Text
                        TextBox2_7.BackColor = Color.White
                    Case 8
                        Routine.EditControl(TextBox2_8, HScrollBar2_8, iValue, False, False)
                        TextBox2_8.Tag = TextBox2_8.Text
                        TextBox2_8.BackColor = Color.White
                    Case 9
                        Routine.EditControl(TextBox2_9, HScrollBar2_9, iValue, False, False)
                        TextBox2_9.Tag = TextBox2_9.Text
                        TextBox2_9.BackColor = Color.White
                End Select

                ' The increment follows the inner Select, so it runs only after EditControl, Tag
                ' and BackColor have all completed for the selected field. An exception in any of
                ' them leaves ae unchanged for this call. Each outer Case carries its own
                ' increment, so a range added without one would write fields without counting
                ' toward the unlock.
                ae += 1

            ' Group three covers 7213-7222. The inner Select keeps 7193, the base of the first
            ' block, visible in its subtraction instead of using 7213 directly.
            Case 7213 To 7222

                ' For example, 7215 - 7193 - 20 = 2, selecting TextBox3_2 and HScrollBar3_2.
                Select Case iType - 7193 - 20
                    Case 0
                        ' Register 7213 gives 7213 - 7193 - 20 = 0, the first field of group
                        ' three.
                        Routine.EditControl(TextBox3_0, HScrollBar3_0, iValue, False, False)
                        TextBox3_0.Tag = TextBox3_0.Text
                        TextBox3_0.BackColor = Color.White
                    Case 1
                        Routine.EditControl(TextBox3_1, HScrollBar3_1, iValue, False, False)
                        TextBox3_1.Tag = TextBox3_1.Text
                        TextBox3_1.BackColor = Color.White
                    Case 2
                        Routine.EditControl(TextBox3_2, HScrollBar3_2, iValue, False, False)
                        TextBox3_2.Tag = TextBox3_2.Text
                        TextBox3_2.BackColor = Color.White
                    Case 3
                        Routine.EditControl(TextBox3_3, HScrollBar3_3, iValue, False, False)
                        TextBox3_3.Tag = TextBox3_3.Text
                        TextBox3_3.BackColor = Color.White
                    Case 4
                        Routine.EditControl(TextBox3_4, HScrollBar3_4, iValue, False, False)
                        TextBox3_4.Tag = TextBox3_4.Text
                        TextBox3_4.BackColor = Color.White
                    Case 5
                        Routine.EditControl(TextBox3_5, HScrollBar3_5, iValue, False, False)
                        TextBox3_5.Tag = TextBox3_5.Text
                        TextBox3_5.BackColor = Color.White
                    Case 6
                        Routine.EditControl(TextBox3_6, HScrollBar3_6, iValue, False, False)
                        TextBox3_6.Tag = TextBox3_6.Text
                        TextBox3_6.BackColor = Color.White
                    Case 7
                        Routine.EditControl(TextBox3_7, HScrollBar3_7, iValue, False, False)
                        TextBox3_7.Tag = TextBox3_7.Text
                        TextBox3_7.BackColor = Color.White
                    Case 8
                        Routine.EditControl(TextBox3_8, HScrollBar3_8, iValue, False, False)
                        TextBox3_8.Tag = TextBox3_8.Text
                        TextBox3_8.BackColor = Color.White
                    Case 9
                        Routine.EditControl(TextBox3_9, HScrollBar3_9, iValue, False, False)
                        TextBox3_9.Tag = TextBox3_9.Text
                        TextBox3_9.BackColor = Color.White
                End Select

                ae += 1

            ' Group four covers 7223-7232, so 7223 gives 0 after subtracting 7193 and 30, and 7232
            ' gives 9.
            Case 7223 To 7232

                ' For example, 7230 - 7193 - 30 = 7, selecting TextBox4_7.
                Select Case iType - 7193 - 30
                    Case 0
                        ' Register 7223 lands here and, in the second block, register 7423 reaches
                        ' the same pair.
                        Routine.EditControl(TextBox4_0, HScrollBar4_0, iValue, False, False)
                        TextBox4_0.Tag = TextBox4_0.Text
                        TextBox4_0.BackColor = Color.White
                    Case 1
                        Routine.EditControl(TextBox4_1, HScrollBar4_1, iValue, False, False)
                        TextBox4_1.Tag = TextBox4_1.Text
                        TextBox4_1.BackColor = Color.White
                    Case 2
                        Routine.EditControl(TextBox4_2, HScrollBar4_2, iValue, False, False)
                        TextBox4_2.Tag = TextBox4_2.Text
                        TextBox4_2.BackColor = Color.White
                    Case 3
                        Routine.EditControl(TextBox4_3, HScrollBar4_3, iValue, False, False)
                        TextBox4_3.Tag = TextBox4_3.Text
                        TextBox4_3.BackColor = Color.White
                    Case 4
                        Routine.EditControl(TextBox4_4, HScrollBar4_4, iValue, False, False)
                        TextBox4_4.Tag = TextBox4_4.Text
                        TextBox4_4.BackColor = Color.White
                    Case 5
                        Routine.EditControl(TextBox4_5, HScrollBar4_5, iValue, False, False)
                        TextBox4_5.Tag = TextBox4_5.Text
                        TextBox4_5.BackColor = Color.White
                    Case 6
                        Routine.EditControl(TextBox4_6, HScrollBar4_6, iValue, False, False)
                        TextBox4_6.Tag = TextBox4_6.Text
                        TextBox4_6.BackColor = Color.White
                    Case 7
                        Routine.EditControl(TextBox4_7, HScrollBar4_7, iValue, False, False)
                        TextBox4_7.Tag = TextBox4_7.Text
                        TextBox4_7.BackColor = Color.White
                    Case 8
                        Routine.EditControl(TextBox4_8, HScrollBar4_8, iValue, False, False)
                        TextBox4_8.Tag = TextBox4_8.Text
                        TextBox4_8.BackColor = Color.White
                    Case 9
                        Routine.EditControl(TextBox4_9, HScrollBar4_9, iValue, False, False)
                        TextBox4_9.Tag = TextBox4_9.Text
                        TextBox4_9.BackColor = Color.White
                End Select

                ae += 1

            ' Group five covers 7233-7242.
            Case 7233 To 7242

                ' For example, 7233 - 7193 - 40 = 0 selects TextBox5_0, and 7242 gives 9 and
                ' selects TextBox5_9.
                Select Case iType - 7193 - 40
                    Case 0
                        Routine.EditControl(TextBox5_0, HScrollBar5_0, iValue, False, False)
                        TextBox5_0.Tag = TextBox5_0.Text
                        TextBox5_0.BackColor = Color.White
                    Case 1
                        Routine.EditControl(TextBox5_1, HScrollBar5_1, iValue, False, False)
                        TextBox5_1.Tag = TextBox5_1.Text
                        TextBox5_1.BackColor = Color.White
                    Case 2
                        Routine.EditControl(TextBox5_2, HScrollBar5_2, iValue, False, False)
                        TextBox5_2.Tag = TextBox5_2.Text
                        TextBox5_2.BackColor = Color.White
                    Case 3
                        Routine.EditControl(TextBox5_3, HScrollBar5_3, iValue, False, False)
                        TextBox5_3.Tag = TextBox5_3.Text
                        TextBox5_3.BackColor = Color.White
                    Case 4
                        Routine.EditControl(TextBox5_4, HScrollBar5_4, iValue, False, False)
                        TextBox5_4.Tag = TextBox5_4.Text
                        TextBox5_4.BackColor = Color.White
                    Case 5
                        Routine.EditControl(TextBox5_5, HScrollBar5_5, iValue, False, False)
                        TextBox5_5.Tag = TextBox5_5.Text
                        TextBox5_5.BackColor = Color.White
                    Case 6
                        Routine.EditControl(TextBox5_6, HScrollBar5_6, iValue, False, False)
                        TextBox5_6.Tag = TextBox5_6.Text
                        TextBox5_6.BackColor = Color.White
                    Case 7
                        Routine.EditControl(TextBox5_7, HScrollBar5_7, iValue, False, False)
                        TextBox5_7.Tag = TextBox5_7.Text
                        TextBox5_7.BackColor = Color.White
                    Case 8
                        Routine.EditControl(TextBox5_8, HScrollBar5_8, iValue, False, False)
                        TextBox5_8.Tag = TextBox5_8.Text
                        TextBox5_8.BackColor = Color.White
                    Case 9
                        Routine.EditControl(TextBox5_9, HScrollBar5_9, iValue, False, False)
                        TextBox5_9.Tag = TextBox5_9.Text
                        TextBox5_9.BackColor = Color.White
                End Select

                ae += 1

            ' Group six covers 7243-7252.
            Case 7243 To 7252

                ' For example, 7249 - 7193 - 50 = 6 selects TextBox6_6 and HScrollBar6_6.
                Select Case iType - 7193 - 50
                    Case 0
                        Routine.EditControl(TextBox6_0, HScrollBar6_0, iValue, False, False)
                        TextBox6_0.Tag = TextBox6_0.Text
                        TextBox6_0.BackColor = Color.White
                    Case 1
                        Routine.EditControl(TextBox6_1, HScrollBar6_1, iValue, False, False)
                        TextBox6_1.Tag = TextBox6_1.Text
                        TextBox6_1.BackColor = Color.White
                    Case 2
                        Routine.EditControl(TextBox6_2, HScrollBar6_2, iValue, False, False)
                        TextBox6_2.Tag = TextBox6_2.Text
                        TextBox6_2.BackColor = Color.White
                    Case 3
                        Routine.EditControl(TextBox6_3, HScrollBar6_3, iValue, False, False)
                        TextBox6_3.Tag = TextBox6_3.Text
                        TextBox6_3.BackColor = Color.White
                    Case 4
                        Routine.EditControl(TextBox6_4, HScrollBar6_4, iValue, False, False)
                        TextBox6_4.Tag = TextBox6_4.Text
                        TextBox6_4.BackColor = Color.White
                    Case 5
                        Routine.EditControl(TextBox6_5, HScrollBar6_5, iValue, False, False)
                        TextBox6_5.Tag = TextBox6_5.Text
                        TextBox6_5.BackColor = Color.White
                    Case 6
                        Routine.EditControl(TextBox6_6, HScrollBar6_6, iValue, False, False)
                        TextBox6_6.Tag = TextBox6_6.Text
                        TextBox6_6.BackColor = Color.White
                    Case 7
                        Routine.EditControl(TextBox6_7, HScrollBar6_7, iValue, False, False)
                        TextBox6_7.Tag = TextBox6_7.Text
                        TextBox6_7.BackColor = Color.White
                    Case 8
                        Routine.EditControl(TextBox6_8, HScrollBar6_8, iValue, False, False)
                        TextBox6_8.Tag = TextBox6_8.Text
                        TextBox6_8.BackColor = Color.White
                    Case 9
                        Routine.EditControl(TextBox6_9, HScrollBar6_9, iValue, False, False)
                        TextBox6_9.Tag = TextBox6_9.Text
                        TextBox6_9.BackColor = Color.White
                End Select

                ae += 1

            ' Group seven, 7253-7262, is the last range of the first block. Every number from 7263
            ' up to 7392 matches no Case.
            Case 7253 To 7262

                ' For example, 7262 - 7193 - 60 = 9 selects TextBox7_9, the seventieth field.
                Select Case iType - 7193 - 60
                    Case 0
                        Routine.EditControl(TextBox7_0, HScrollBar7_0, iValue, False, False)
                        TextBox7_0.Tag = TextBox7_0.Text
                        TextBox7_0.BackColor = Color.White
                    Case 1
                        Routine.EditControl(TextBox7_1, HScrollBar7_1, iValue, False, False)
                        TextBox7_1.Tag = TextBox7_1.Text
                        TextBox7_1.BackColor = Color.White
                    Case 2
                        Routine.EditControl(TextBox7_2, HScrollBar7_2, iValue, False, False)
                        TextBox7_2.Tag = TextBox7_2.Text
                        TextBox7_2.BackColor = Color.White
                    Case 3
                        Routine.EditControl(TextBox7_3, HScrollBar7_3, iValue, False, False)
                        TextBox7_3.Tag = TextBox7_3.Text
                        TextBox7_3.BackColor = Color.White
                    Case 4
                        Routine.EditControl(TextBox7_4, HScrollBar7_4, iValue, False, False)
                        TextBox7_4.Tag = TextBox7_4.Text
                        TextBox7_4.BackColor = Color.White
                    Case 5
                        Routine.EditControl(TextBox7_5, HScrollBar7_5, iValue, False, False)
                        TextBox7_5.Tag = TextBox7_5.Text
                        TextBox7_5.BackColor = Color.White
                    Case 6
                        Routine.EditControl(TextBox7_6, HScrollBar7_6, iValue, False, False)
                        TextBox7_6.Tag = TextBox7_6.Text
                        TextBox7_6.BackColor = Color.White
                    Case 7
                        Routine.EditControl(TextBox7_7, HScrollBar7_7, iValue, False, False)
                        TextBox7_7.Tag = TextBox7_7.Text
                        TextBox7_7.BackColor = Color.White
                    Case 8
                        Routine.EditControl(TextBox7_8, HScrollBar7_8, iValue, False, False)
                        TextBox7_8.Tag = TextBox7_8.Text
                        TextBox7_8.BackColor = Color.White
                    Case 9
                        Routine.EditControl(TextBox7_9, HScrollBar7_9, iValue, False, False)
                        TextBox7_9.Tag = TextBox7_9.Text
                        TextBox7_9.BackColor = Color.White
                End Select

                ' With this range, the first block can reach all seventy fields, from TextBox1_0
                ' through TextBox7_9, one per register.
                ae += 1

            ' The second block repeats the same seven-by-ten layout. Register 7393 + 10 × (group −
            ' 1) + index reaches the text box of that group and index. For example, 7418 = 7393 +
            ' 20 + 5 reaches TextBox3_5.
            Case 7393 To 7402

                ' The second block sits 200 higher and mirrors the first. 7393 lands on TextBox1_0
                ' just as 7193 does, so a value from either block overwrites the same field.
                Select Case iType - 7393
                    Case 0
                        ' This is the same call made for register 7193. The handler keeps no
                        ' record of which block last filled a field.
                        Routine.EditControl(TextBox1_0, HScrollBar1_0, iValue, False, False)
                        TextBox1_0.Tag = TextBox1_0.Text
                        TextBox1_0.BackColor = Color.White
                    Case 1
                        Routine.EditControl(TextBox1_1, HScrollBar1_1, iValue, False, False)
                        TextBox1_1.Tag = TextBox1_1.Text
                        TextBox1_1.BackColor = Color.White
                    Case 2
                        Routine.EditControl(TextBox1_2, HScrollBar1_2, iValue, False, False)
                        TextBox1_2.Tag = TextBox1_2.Text
                        TextBox1_2.BackColor = Color.White
                    Case 3
                        Routine.EditControl(TextBox1_3, HScrollBar1_3, iValue, False, False)
                        TextBox1_3.Tag = TextBox1_3.Text
                        TextBox1_3.BackColor = Color.White
                    Case 4
                        Routine.EditControl(TextBox1_4, HScrollBar1_4, iValue, False, False)
                        TextBox1_4.Tag = TextBox1_4.Text
                        TextBox1_4.BackColor = Color.White
                    Case 5
                        Routine.EditControl(TextBox1_5, HScrollBar1_5, iValue, False, False)
                        TextBox1_5.Tag = TextBox1_5.Text
                        TextBox1_5.BackColor = Color.White
                    Case 6
                        Routine.EditControl(TextBox1_6, HScrollBar1_6, iValue, False, False)
                        TextBox1_6.Tag = TextBox1_6.Text
                        TextBox1_6.BackColor = Color.White
                    Case 7
                        Routine.EditControl(TextBox1_7, HScrollBar1_7, iValue, False, False)
                        TextBox1_7.Tag = TextBox1_7.Text
                        TextBox1_7.BackColor = Color.White
                    Case 8
                        Routine.EditControl(TextBox1_8, HScrollBar1_8, iValue, False, False)
                        TextBox1_8.Tag = TextBox1_8.Text
                        TextBox1_8.BackColor = Color.White
                    Case 9
                        Routine.EditControl(TextBox1_9, HScrollBar1_9, iValue, False, False)
                        TextBox1_9.Tag = TextBox1_9.Text
                        TextBox1_9.BackColor = Color.White
                End Select

                ' Both blocks add to the same ae. A read that takes 35 registers from one block
                ' and 35 from the other still reaches 70 and unlocks the screen, even if some
                ' fields were written twice and others not at all.
                ae += 1

            ' Group two of the second block covers 7403-7412.
            Case 7403 To 7412

                ' For example, 7405 - 7393 - 10 = 2, selecting TextBox2_2, the same field register
                ' 7205 reaches.
                Select Case iType - 7393 - 10
                    Case 0
                        Routine.EditControl(TextBox2_0, HScrollBar2_0, iValue, False, False)
                        TextBox2_0.Tag = TextBox2_0.Text
                        TextBox2_0.BackColor = Color.White
                    Case 1
                        Routine.EditControl(TextBox2_1, HScrollBar2_1, iValue, False, False)
                        TextBox2_1.Tag = TextBox2_1.Text
                        TextBox2_1.BackColor = Color.White
                    Case 2
                        Routine.EditControl(TextBox2_2, HScrollBar2_2, iValue, False, False)
                        TextBox2_2.Tag = TextBox2_2.Text
                        TextBox2_2.BackColor = Color.White
                    Case 3
                        Routine.EditControl(TextBox2_3, HScrollBar2_3, iValue, False, False)
                        TextBox2_3.Tag = TextBox2_3.Text
                        TextBox2_3.BackColor = Color.White
                    Case 4
                        Routine.EditControl(TextBox2_4, HScrollBar2_4, iValue, False, False)
                        TextBox2_4.Tag = TextBox2_4.Text
                        TextBox2_4.BackColor = Color.White
                    Case 5
                        Routine.EditControl(TextBox2_5, HScrollBar2_5, iValue, False, False)
                        TextBox2_5.Tag = TextBox2_5.Text
                        TextBox2_5.BackColor = Color.White
                    Case 6
                        Routine.EditControl(TextBox2_6, HScrollBar2_6, iValue, False, False)
                        TextBox2_6.Tag = TextBox2_6.Text
                        TextBox2_6.BackColor = Color.White
                    Case 7
                        Routine.EditControl(TextBox2_7, HScrollBar2_7, iValue, False, False)
                        TextBox2_7.Tag = TextBox2_7.Text
                        TextBox2_7.BackColor = Color.White
                    Case 8
                        Routine.EditControl(TextBox2_8, HScrollBar2_8, iValue, False, False)
                        TextBox2_8.Tag = TextBox2_8.Text
                        TextBox2_8.BackColor = Color.White
                    Case 9
                        Routine.EditControl(TextBox2_9, HScrollBar2_9, iValue, False, False)
                        TextBox2_9.Tag = TextBox2_9.Text
                        TextBox2_9.BackColor = Color.White
                End Select

                ae += 1

            ' Group three of the second block covers 7413-7422.
            Case 7413 To 7422

                ' For example, 7420 - 7393 - 20 = 7 selects TextBox3_7, the field that register
                ' 7220 also reaches.
                Select Case iType - 7393 - 20
                    Case 0
                        Routine.EditControl(TextBox3_0, HScrollBar3_0, iValue, False, False)
                        TextBox3_0.Tag = TextBox3_0.Text
                        TextBox3_0.BackColor = Color.White
                    Case 1
                        Routine.EditControl(TextBox3_1, HScrollBar3_1, iValue, False, False)
                        TextBox3_1.Tag = TextBox3_1.Text
                        TextBox3_1.BackColor = Color.White
                    Case 2
                        Routine.EditControl(TextBox3_2, HScrollBar3_2, iValue, False, False)
                        TextBox3_2.Tag = TextBox3_2.Text
                        TextBox3_2.BackColor = Color.White
                    Case 3
                        Routine.EditControl(TextBox3_3, HScrollBar3_3, iValue, False, False)
                        TextBox3_3.Tag = TextBox3_3.Text
                        TextBox3_3.BackColor = Color.White
                    Case 4
                        Routine.EditControl(TextBox3_4, HScrollBar3_4, iValue, False, False)
                        TextBox3_4.Tag = TextBox3_4.Text
                        TextBox3_4.BackColor = Color.White
                    Case 5
                        Routine.EditControl(TextBox3_5, HScrollBar3_5, iValue, False, False)
                        TextBox3_5.Tag = TextBox3_5.Text
                        TextBox3_5.BackColor = Color.White
                    Case 6
                        Routine.EditControl(TextBox3_6, HScrollBar3_6, iValue, False, False)
                        TextBox3_6.Tag = TextBox3_6.Text
                        TextBox3_6.BackColor = Color.White
                    Case 7
                        Routine.EditControl(TextBox3_7, HScrollBar3_7, iValue, False, False)
                        TextBox3_7.Tag = TextBox3_7.Text
                        TextBox3_7.BackColor = Color.White
                    Case 8
                        Routine.EditControl(TextBox3_8, HScrollBar3_8, iValue, False, False)
                        TextBox3_8.Tag = TextBox3_8.Text
                        TextBox3_8.BackColor = Color.White
                    Case 9
                        Routine.EditControl(TextBox3_9, HScrollBar3_9, iValue, False, False)
                        TextBox3_9.Tag = TextBox3_9.Text
                        TextBox3_9.BackColor = Color.White
                End Select

                ae += 1

            ' Group four of the second block covers 7423-7432.
            Case 7423 To 7432

                ' For example, 7423 - 7393 - 30 = 0 selects TextBox4_0, and 7432 gives 9.
                Select Case iType - 7393 - 30
                    Case 0
                        Routine.EditControl(TextBox4_0, HScrollBar4_0, iValue, False, False)
                        TextBox4_0.Tag = TextBox4_0.Text
                        TextBox4_0.BackColor = Color.White
                    Case 1
                        Routine.EditControl(TextBox4_1, HScrollBar4_1, iValue, False, False)
                        TextBox4_1.Tag = TextBox4_1.Text
                        TextBox4_1.BackColor = Color.White
                    Case 2
                        Routine.EditControl(TextBox4_2, HScrollBar4_2, iValue, False, False)
                        TextBox4_2.Tag = TextBox4_2.Text
                        TextBox4_2.BackColor = Color.White
                    Case 3
                        Routine.EditControl(TextBox4_3, HScrollBar4_3, iValue, False, False)
                        TextBox4_3.Tag = TextBox4_3.Text
                        TextBox4_3.BackColor = Color.White
                    Case 4
                        Routine.EditControl(TextBox4_4, HScrollBar4_4, iValue, False, False)
                        TextBox4_4.Tag = TextBox4_4.Text
                        TextBox4_4.BackColor = Color.White
                    Case 5
                        Routine.EditControl(TextBox4_5, HScrollBar4_5, iValue, False, False)
                        TextBox4_5.Tag = TextBox4_5.Text
                        TextBox4_5.BackColor = Color.White
                    Case 6
                        Routine.EditControl(TextBox4_6, HScrollBar4_6, iValue, False, False)
                        TextBox4_6.Tag = TextBox4_6.Text
                        TextBox4_6.BackColor = Color.White
                    Case 7
                        Routine.EditControl(TextBox4_7, HScrollBar4_7, iValue, False, False)
                        TextBox4_7.Tag = TextBox4_7.Text
                        TextBox4_7.BackColor = Color.White
                    Case 8
                        Routine.EditControl(TextBox4_8, HScrollBar4_8, iValue, False, False)
                        TextBox4_8.Tag = TextBox4_8.Text
                        TextBox4_8.BackColor = Color.White
                    Case 9
                        Routine.EditControl(TextBox4_9, HScrollBar4_9, iValue, False, False)
                        TextBox4_9.Tag = TextBox4_9.Text
                        TextBox4_9.BackColor = Color.White
                End Select

                ae += 1

            ' Group five of the second block covers 7433-7442.
            Case 7433 To 7442

                ' For example, 7441 - 7393 - 40 = 8 selects TextBox5_8, the field that register
                ' 7241 also reaches.
                Select Case iType - 7393 - 40
                    Case 0
                        Routine.EditControl(TextBox5_0, HScrollBar5_0, iValue, False, False)
                        TextBox5_0.Tag = TextBox5_0.Text
                        TextBox5_0.BackColor = Color.White
                    Case 1
                        Routine.EditControl(TextBox5_1, HScrollBar5_1, iValue, False, False)
                        TextBox5_1.Tag = TextBox5_1.Text
                        TextBox5_1.BackColor = Color.White
                    Case 2
                        Routine.EditControl(TextBox5_2, HScrollBar5_2, iValue, False, False)
                        TextBox5_2.Tag = TextBox5_2.Text
                        TextBox5_2.BackColor = Color.White
                    Case 3
                        Routine.EditControl(TextBox5_3, HScrollBar5_3, iValue, False, False)
                        TextBox5_3.Tag = TextBox5_3.Text
                        TextBox5_3.BackColor = Color.White
                    Case 4
                        Routine.EditControl(TextBox5_4, HScrollBar5_4, iValue, False, False)
                        TextBox5_4.Tag = TextBox5_4.Text
                        TextBox5_4.BackColor = Color.White
                    Case 5
                        Routine.EditControl(TextBox5_5, HScrollBar5_5, iValue, False, False)
                        TextBox5_5.Tag = TextBox5_5.Text
                        TextBox5_5.BackColor = Color.White
                    Case 6
                        Routine.EditControl(TextBox5_6, HScrollBar5_6, iValue, False, False)
                        TextBox5_6.Tag = TextBox5_6.Text
                        TextBox5_6.BackColor = Color.White
                    Case 7
                        Routine.EditControl(TextBox5_7, HScrollBar5_7, iValue, False, False)
                        TextBox5_7.Tag = TextBox5_7.Text
                        TextBox5_7.BackColor = Color.White
                    Case 8
                        Routine.EditControl(TextBox5_8, HScrollBar5_8, iValue, False, False)
                        TextBox5_8.Tag = TextBox5_8.Text
                        TextBox5_8.BackColor = Color.White
                    Case 9
                        Routine.EditControl(TextBox5_9, HScrollBar5_9, iValue, False, False)
                        TextBox5_9.Tag = TextBox5_9.Text
                        TextBox5_9.BackColor = Color.White
                End Select

                ae += 1

            ' Group six of the second block covers 7443-7452.
            Case 7443 To 7452

                ' For example, 7447 - 7393 - 50 = 4, selecting TextBox6_4.
                Select Case iType - 7393 - 50
                    Case 0
                        Routine.EditControl(TextBox6_0, HScrollBar6_0, iValue, False, False)
                        TextBox6_0.Tag = TextBox6_0.Text
                        TextBox6_0.BackColor = Color.White
                    Case 1
                        Routine.EditControl(TextBox6_1, HScrollBar6_1, iValue, False, False)
                        TextBox6_1.Tag = TextBox6_1.Text
                        TextBox6_1.BackColor = Color.White
                    Case 2
                        Routine.EditControl(TextBox6_2, HScrollBar6_2, iValue, False, False)
                        TextBox6_2.Tag = TextBox6_2.Text
                        TextBox6_2.BackColor = Color.White
                    Case 3
                        Routine.EditControl(TextBox6_3, HScrollBar6_3, iValue, False, False)
                        TextBox6_3.Tag = TextBox6_3.Text
                        TextBox6_3.BackColor = Color.White
                    Case 4
                        Routine.EditControl(TextBox6_4, HScrollBar6_4, iValue, False, False)
                        TextBox6_4.Tag = TextBox6_4.Text
                        TextBox6_4.BackColor = Color.White
                    Case 5
                        Routine.EditControl(TextBox6_5, HScrollBar6_5, iValue, False, False)
                        TextBox6_5.Tag = TextBox6_5.Text
                        TextBox6_5.BackColor = Color.White
                    Case 6
                        Routine.EditControl(TextBox6_6, HScrollBar6_6, iValue, False, False)
                        TextBox6_6.Tag = TextBox6_6.Text
                        TextBox6_6.BackColor = Color.White
                    Case 7
                        Routine.EditControl(TextBox6_7, HScrollBar6_7, iValue, False, False)
                        TextBox6_7.Tag = TextBox6_7.Text
                        TextBox6_7.BackColor = Color.White
                    Case 8
                        Routine.EditControl(TextBox6_8, HScrollBar6_8, iValue, False, False)
                        TextBox6_8.Tag = TextBox6_8.Text
                        TextBox6_8.BackColor = Color.White
                    Case 9
                        Routine.EditControl(TextBox6_9, HScrollBar6_9, iValue, False, False)
                        TextBox6_9.Tag = TextBox6_9.Text
                        TextBox6_9.BackColor = Color.White
                End Select

                ae += 1

            ' Group seven of the second block covers 7453-7462. Any number from 7463 upward
            ' matches nothing and is ignored apart from the NoWrite reset.
            Case 7453 To 7462

                ' For example, 7462 - 7393 - 60 = 9 selects TextBox7_9, the same last field that
                ' register 7262 reaches.
                Select Case iType - 7393 - 60
                    Case 0
                        Routine.EditControl(TextBox7_0, HScrollBar7_0, iValue, False, False)
                        TextBox7_0.Tag = TextBox7_0.Text
                        TextBox7_0.BackColor = Color.White
                    Case 1
                        Routine.EditControl(TextBox7_1, HScrollBar7_1, iValue, False, False)
                        TextBox7_1.Tag = TextBox7_1.Text
                        TextBox7_1.BackColor = Color.White
                    Case 2
                        Routine.EditControl(TextBox7_2, HScrollBar7_2, iValue, False, False)
                        TextBox7_2.Tag = TextBox7_2.Text
                        TextBox7_2.BackColor = Color.White
                    Case 3
                        Routine.EditControl(TextBox7_3, HScrollBar7_3, iValue, False, False)
                        TextBox7_3.Tag = TextBox7_3.Text
                        TextBox7_3.BackColor = Color.White
                    Case 4
                        Routine.EditControl(TextBox7_4, HScrollBar7_4, iValue, False, False)
                        TextBox7_4.Tag = TextBox7_4.Text
                        TextBox7_4.BackColor = Color.White
                    Case 5
                        Routine.EditControl(TextBox7_5, HScrollBar7_5, iValue, False, False)
                        TextBox7_5.Tag = TextBox7_5.Text
                        TextBox7_5.BackColor = Color.White
                    Case 6
                        Routine.EditControl(TextBox7_6, HScrollBar7_6, iValue, False, False)
                        TextBox7_6.Tag = TextBox7_6.Text
                        TextBox7_6.BackColor = Color.White
                    Case 7
                        Routine.EditControl(TextBox7_7, HScrollBar7_7, iValue, False, False)
                        TextBox7_7.Tag = TextBox7_7.Text
                        TextBox7_7.BackColor = Color.White
                    Case 8
                        Routine.EditControl(TextBox7_8, HScrollBar7_8, iValue, False, False)
                        TextBox7_8.Tag = TextBox7_8.Text
                        TextBox7_8.BackColor = Color.White
                    Case 9
                        Routine.EditControl(TextBox7_9, HScrollBar7_9, iValue, False, False)
                        TextBox7_9.Tag = TextBox7_9.Text
                        TextBox7_9.BackColor = Color.White
                End Select

                ' This is the last of the fourteen increments. A call that reaches the End Select
                ' without passing through any of them leaves ae as it was, so the unlock check
                ' below cannot succeed on such a call unless ae already held 70.
                ae += 1

        End Select

        ' Reached on every call that passed the Enabled check, whether or not the register matched
        ' a range.
        NoWrite = False

        ' ae counts matched calls, not distinct registers. The screen unlocks after seventy
        ' matches whether or not they covered all seventy fields. The equality test is enough
        ' because ae only rises by one between checks.
        If ae = 70 Then
            ' Resetting makes the next full read count from zero again.
            ae = 0
            ' This is the only place in this handler that enables the group box and the window's
            ' control box.
            GroupBox1.Enabled = True
            ' ControlBox is the form's own property. Setting it True shows the title-bar control
            ' box again, so the window menu and its buttons return together with the enabled group
            ' box. Both are set only when the count is exactly 70, so while fewer matches have
            ' arrived the handler leaves them as they were.
            ControlBox = True
        End If

    End Sub

End Class
